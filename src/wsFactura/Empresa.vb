' Holds company fields (the members ending in Empresa) and station fields (the members ending in
' Estacion) in one flat object, along with zone and station numbers, ClaveSIIC, an IVA Decimal and
' LetraEfectivo. Every property reads or writes its own private field with no checks and no
' derived values. XmlSerializer maps each public property to an element of the same name, in
' declaration order. Integer and Decimal members default to 0 and are always written, while String
' members default to Nothing and are left out until set.
Imports System.Xml.Serialization
Imports MellaLin.wsFactura
Namespace wsFactura

    <System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>
    Public Class Empresa

        Private noEmpresaField As Integer

        Private nombreEmpresaField As String

        Private direccionEmpresaField As String

        Private ciudadEmpresaField As String

        Private cPEmpresaField As String

        Private rFCEmpresaField As String

        ''' <summary>
        ''' IntZona, IntEstacion and NoEstacion are three independent Integers; nothing here ties
        ''' IntEstacion to NoEstacion, so code that needs them consistent must set both.
        ''' </summary>
        Private intZonaField As Integer

        Private intEstacionField As Integer

        Private noEstacionField As Integer

        Private nombreEstacionField As String

        ''' <summary>
        ''' ClaveSIIC is carried as an opaque String; no format or length rule is checked.
        ''' </summary>
        Private claveSIICField As String

        Private direccionEstacionField As String

        Private ciudadEstacionField As String

        Private cPEstacionField As String

        ''' <summary>
        ''' IVA is a Decimal, so a value such as 0.16 is stored exactly, unlike the Double members
        ''' on Cliente and ConfEstaciones. Whatever scale the sender uses is passed through
        ''' unchanged, because nothing here converts it.
        ''' </summary>
        Private iVAField As Decimal

        ''' <summary>
        ''' LetraEfectivo is an unchecked String and is written to the XML only once set, because a
        ''' String member that is Nothing is left out.
        ''' </summary>
        Private letraEfectivoField As String

        Public Property NoEmpresa() As Integer
            Get
                Return Me.noEmpresaField
            End Get
            Set(ByVal value As Integer)
                Me.noEmpresaField = value
            End Set
        End Property

        Public Property NombreEmpresa() As String
            Get
                Return Me.nombreEmpresaField
            End Get
            Set(ByVal value As String)
                Me.nombreEmpresaField = value
            End Set
        End Property

        Public Property DireccionEmpresa() As String
            Get
                Return Me.direccionEmpresaField
            End Get
            Set(ByVal value As String)
                Me.direccionEmpresaField = value
            End Set
        End Property

        Public Property CiudadEmpresa() As String
            Get
                Return Me.ciudadEmpresaField
            End Get
            Set(ByVal value As String)
                Me.ciudadEmpresaField = value
            End Set
        End Property

        Public Property CPEmpresa() As String
            Get
                Return Me.cPEmpresaField
            End Get
            Set(ByVal value As String)
                Me.cPEmpresaField = value
            End Set
        End Property

        Public Property RFCEmpresa() As String
            Get
                Return Me.rFCEmpresaField
            End Get
            Set(ByVal value As String)
                Me.rFCEmpresaField = value
            End Set
        End Property

        ''' <summary>
        ''' Element names keep the property casing, so this serializes as IntZona, while Estacion
        ''' has a property spelled intZona. XML names are case-sensitive, so those two elements do
        ''' not match each other.
        ''' </summary>
        Public Property IntZona() As Integer
            Get
                Return Me.intZonaField
            End Get
            Set(ByVal value As Integer)
                Me.intZonaField = value
            End Set
        End Property

        Public Property IntEstacion() As Integer
            Get
                Return Me.intEstacionField
            End Get
            Set(ByVal value As Integer)
                Me.intEstacionField = value
            End Set
        End Property

        Public Property NoEstacion() As Integer
            Get
                Return Me.noEstacionField
            End Get
            Set(ByVal value As Integer)
                Me.noEstacionField = value
            End Set
        End Property

        Public Property NombreEstacion() As String
            Get
                Return Me.nombreEstacionField
            End Get
            Set(ByVal value As String)
                Me.nombreEstacionField = value
            End Set
        End Property

        Public Property ClaveSIIC() As String
            Get
                Return Me.claveSIICField
            End Get
            Set(ByVal value As String)
                Me.claveSIICField = value
            End Set
        End Property

        Public Property DireccionEstacion() As String
            Get
                Return Me.direccionEstacionField
            End Get
            Set(ByVal value As String)
                Me.direccionEstacionField = value
            End Set
        End Property

        Public Property CiudadEstacion() As String
            Get
                Return Me.ciudadEstacionField
            End Get
            Set(ByVal value As String)
                Me.ciudadEstacionField = value
            End Set
        End Property

        Public Property CPEstacion() As String
            Get
                Return Me.cPEstacionField
            End Get
            Set(ByVal value As String)
                Me.cPEstacionField = value
            End Set
        End Property

        Public Property IVA() As Decimal
            Get
                Return Me.iVAField
            End Get
            Set(ByVal value As Decimal)
                Me.iVAField = value
            End Set
        End Property

        Public Property LetraEfectivo() As String
            Get
                Return Me.letraEfectivoField
            End Get
            Set(ByVal value As String)
                Me.letraEfectivoField = value
            End Set
        End Property
    End Class

End Namespace

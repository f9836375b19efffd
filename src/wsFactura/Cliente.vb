' Holds one client record as twenty public read/write properties. Each property is backed by a
' private field and is read or written without validation, so XmlSerializer can turn the object
' into XML elements named after the properties and back. No member computes anything from another;
' every value comes from whoever fills the object, whether code setting properties or the
' serializer reading a message. Integer, Boolean and Double members start at 0 or False and are
' always written, while String members start as Nothing and are left out of the output until set.
Imports System.Xml.Serialization
Namespace wsFactura

    ''' <summary>
    ''' XmlTypeAttribute places the type in the XML namespace the messages use, and
    ''' SerializableAttribute lets field-based formatters copy the private fields. XmlSerializer
    ''' calls the implicit public parameterless constructor, so adding a constructor with parameters
    ''' means keeping a parameterless one too.
    ''' </summary>
    <System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class Cliente

        ''' <summary>
        ''' ID and ClienteUnico are separate Integers; nothing here keeps them equal or related, and
        ''' both read 0 until set.
        ''' </summary>
        Private idField As Integer

        Private clienteUnicoField As Integer

        Private rFCField As String

        Private nombreFiscalField As String

        Private apellidoPaternoField As String

        Private apellidoMaternoField As String

        ''' <summary>
        ''' The birth date is kept as a String, so no parsing or format check happens here and any
        ''' text, including an empty string, passes through unchanged.
        ''' </summary>
        Private fechaNacimientoField As String

        Private paisNacionalidadField As String

        Private actividadEconomicaField As String

        ''' <summary>
        ''' TipoIdentificacion and Tipo are bare Integer codes; no range is enforced here, so any
        ''' Integer, including a negative one, is accepted.
        ''' </summary>
        Private tipoIdentificacionField As Integer

        Private autoridadIdentificacionField As String

        Private numeroIdentificacionField As String

        Private cURPField As String

        Private telefonoField As String

        Private tipoField As Integer

        ''' <summary>
        ''' Direccion is a single String on this type, unlike the separate Direccion class with its
        ''' own street, colonia and postal-code members; nothing converts between the two.
        ''' </summary>
        Private direccionField As String

        ''' <summary>
        ''' Vales and Extranjero are Booleans that default to False and are always written, so an
        ''' unset flag cannot be told apart from one set to False.
        ''' </summary>
        Private valesField As Boolean

        ''' <summary>
        ''' Comision is a Double, so a value such as 0.1 is held only approximately in binary
        ''' floating point. The Decimal members on the other types hold exact decimal amounts, and
        ''' mixing the two needs an explicit conversion.
        ''' </summary>
        Private comisionField As Double

        Private zonasField As String

        Private extranjeroField As Boolean

        ''' <summary>
        ''' Property names become XML element names, written in declaration order, so renaming or
        ''' moving a property changes the shape of the message the other side expects.
        ''' </summary>
        Public Property ID() As Integer
            Get
                Return Me.idField
            End Get
            Set(ByVal value As Integer)
                Me.idField = value
            End Set
        End Property

        Public Property ClienteUnico() As Integer
            Get
                Return Me.clienteUnicoField
            End Get
            Set(ByVal value As Integer)
                Me.clienteUnicoField = value
            End Set
        End Property

        Public Property RFC() As String
            Get
                Return Me.rFCField
            End Get
            Set(ByVal value As String)
                Me.rFCField = value
            End Set
        End Property

        Public Property NombreFiscal() As String
            Get
                Return Me.nombreFiscalField
            End Get
            Set(ByVal value As String)
                Me.nombreFiscalField = value
            End Set
        End Property

        Public Property ApellidoPaterno() As String
            Get
                Return Me.apellidoPaternoField
            End Get
            Set(ByVal value As String)
                Me.apellidoPaternoField = value
            End Set
        End Property

        Public Property ApellidoMaterno() As String
            Get
                Return Me.apellidoMaternoField
            End Get
            Set(ByVal value As String)
                Me.apellidoMaternoField = value
            End Set
        End Property

        Public Property FechaNacimiento() As String
            Get
                Return Me.fechaNacimientoField
            End Get
            Set(ByVal value As String)
                Me.fechaNacimientoField = value
            End Set
        End Property

        Public Property PaisNacionalidad() As String
            Get
                Return Me.paisNacionalidadField
            End Get
            Set(ByVal value As String)
                Me.paisNacionalidadField = value
            End Set
        End Property

        Public Property ActividadEconomica() As String
            Get
                Return Me.actividadEconomicaField
            End Get
            Set(ByVal value As String)
                Me.actividadEconomicaField = value
            End Set
        End Property

        Public Property TipoIdentificacion() As Integer
            Get
                Return Me.tipoIdentificacionField
            End Get
            Set(ByVal value As Integer)
                Me.tipoIdentificacionField = value
            End Set
        End Property

        Public Property AutoridadIdentificacion() As String
            Get
                Return Me.autoridadIdentificacionField
            End Get
            Set(ByVal value As String)
                Me.autoridadIdentificacionField = value
            End Set
        End Property

        Public Property NumeroIdentificacion() As String
            Get
                Return Me.numeroIdentificacionField
            End Get
            Set(ByVal value As String)
                Me.numeroIdentificacionField = value
            End Set
        End Property

        Public Property CURP() As String
            Get
                Return Me.cURPField
            End Get
            Set(ByVal value As String)
                Me.cURPField = value
            End Set
        End Property

        Public Property Telefono() As String
            Get
                Return Me.telefonoField
            End Get
            Set(ByVal value As String)
                Me.telefonoField = value
            End Set
        End Property

        Public Property Tipo() As Integer
            Get
                Return Me.tipoField
            End Get
            Set(ByVal value As Integer)
                Me.tipoField = value
            End Set
        End Property

        Public Property Direccion() As String
            Get
                Return Me.direccionField
            End Get
            Set(ByVal value As String)
                Me.direccionField = value
            End Set
        End Property

        Public Property Vales() As Boolean
            Get
                Return Me.valesField
            End Get
            Set(ByVal value As Boolean)
                Me.valesField = value
            End Set
        End Property

        Public Property Comision() As Double
            Get
                Return Me.comisionField
            End Get
            Set(ByVal value As Double)
                Me.comisionField = value
            End Set
        End Property

        Public Property Zonas() As String
            Get
                Return Me.zonasField
            End Get
            Set(ByVal value As String)
                Me.zonasField = value
            End Set
        End Property

        Public Property Extranjero() As Boolean
            Get
                Return Me.extranjeroField
            End Get
            Set(ByVal value As Boolean)
                Me.extranjeroField = value
            End Set
        End Property
    End Class

End Namespace

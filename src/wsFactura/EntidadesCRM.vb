' Defines three related records. Correo holds one string under a client number, Direccion holds
' address parts under a client number, and Ciudad pairs a city number with a description. The
' links are only Integer values: Correo.Cliente and Direccion.Cliente carry a client number, and
' Direccion.IdCiudad can match Ciudad.IdCiudad, but nothing here looks up or checks those matches.
' All members are read/write properties over private fields that XmlSerializer maps to same-named
' elements.
Imports System.Xml.Serialization
Imports MellaLin.wsFactura
Namespace wsFactura


    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),
     System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class Correo

        Private idField As Integer

        ''' <summary>
        ''' Cliente here is an Integer key, not an instance of the Cliente class, and it reads 0
        ''' until set.
        ''' </summary>
        Private clienteField As Integer

        Private correo1Field As String

        Public Property ID() As Integer
            Get
                Return Me.idField
            End Get
            Set(ByVal value As Integer)
                Me.idField = value
            End Set
        End Property

        Public Property Cliente() As Integer
            Get
                Return Me.clienteField
            End Get
            Set(ByVal value As Integer)
                Me.clienteField = value
            End Set
        End Property

        ''' <summary>
        ''' The attribute maps the Correo1 property to an element named Correo, so a serialized
        ''' Correo contains a child element also called Correo. Removing the attribute would rename
        ''' the element to Correo1 and stop matching messages that use Correo.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Correo")> _
        Public Property Correo1() As String
            Get
                Return Me.correo1Field
            End Get
            Set(ByVal value As String)
                Me.correo1Field = value
            End Set
        End Property

    End Class

    <System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>
    Public Class Direccion


        Private idField As Integer

        Private clienteField As Integer

        Private calleField As String

        Private coloniaField As String

        ''' <summary>
        ''' The postal code and street numbers are Strings, so leading zeros and letters in an
        ''' interior number survive unchanged; no format is checked.
        ''' </summary>
        Private cpField As String

        Private noExteriorField As String

        Private noInteriorField As String

        ''' <summary>
        ''' IdCiudad and Ciudad sit side by side but are not synchronized; setting one leaves the
        ''' other as it was, so the description may not match the number.
        ''' </summary>
        Private idCiudadField As Integer

        Private ciudadField As String

        Public Property ID() As Integer
            Get
                Return Me.idField
            End Get
            Set(ByVal value As Integer)
                Me.idField = value
            End Set
        End Property

        Public Property Cliente() As Integer
            Get
                Return Me.clienteField
            End Get
            Set(ByVal value As Integer)
                Me.clienteField = value
            End Set
        End Property

        Public Property Calle() As String
            Get
                Return Me.calleField
            End Get
            Set(ByVal value As String)
                Me.calleField = value
            End Set
        End Property

        Public Property Colonia() As String
            Get
                Return Me.coloniaField
            End Get
            Set(ByVal value As String)
                Me.coloniaField = value
            End Set
        End Property

        Public Property CP() As String
            Get
                Return Me.cpField
            End Get
            Set(ByVal value As String)
                Me.cpField = value
            End Set
        End Property

        Public Property NoExterior() As String
            Get
                Return Me.noExteriorField
            End Get
            Set(ByVal value As String)
                Me.noExteriorField = value
            End Set
        End Property

        Public Property NoInterior() As String
            Get
                Return Me.noInteriorField
            End Get
            Set(ByVal value As String)
                Me.noInteriorField = value
            End Set
        End Property

        Public Property IdCiudad() As Integer
            Get
                Return Me.idCiudadField
            End Get
            Set(ByVal value As Integer)
                Me.idCiudadField = value
            End Set
        End Property

        Public Property Ciudad() As String
            Get
                Return Me.ciudadField
            End Get
            Set(ByVal value As String)
                Me.ciudadField = value
            End Set
        End Property

    End Class


    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class Ciudad

        ''' <summary>
        ''' This is the number that Direccion.IdCiudad can refer to; uniqueness is not enforced
        ''' here.
        ''' </summary>
        Private idCiudadField As Integer

        Private descripcionField As String

        Public Property IdCiudad() As Integer
            Get
                Return Me.idCiudadField
            End Get
            Set(ByVal value As Integer)
                Me.idCiudadField = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Return Me.descripcionField
            End Get
            Set(ByVal value As String)
                Me.descripcionField = value
            End Set
        End Property

    End Class


End Namespace

' Holds one station's number and name plus its zone as both an Integer and a String. Each property
' is a plain read/write over a private field, and XmlSerializer maps it to an element of the same
' name.
Imports System.Xml.Serialization
Imports MellaLin.wsFactura
Namespace wsFactura


    <Serializable(),
     DebuggerStepThroughAttribute(),
     ComponentModel.DesignerCategoryAttribute("code"),
     CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),
     XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
    Public Class Estacion

        Private noEstacionField As Integer

        Private nombreEstacionField As String

        Private intZonaField As Integer

        Private strZonaField As String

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

        ''' <summary>
        ''' The lowercase names intZona and strZona become the element names exactly, and XML names
        ''' are case-sensitive, so renaming them to IntZona or StrZona would change the expected
        ''' elements. The two zone values are not kept in step with each other.
        ''' </summary>
        Public Property intZona() As Integer
            Get
                Return Me.intZonaField
            End Get
            Set(ByVal value As Integer)
                Me.intZonaField = value
            End Set
        End Property

        Public Property strZona() As String
            Get
                Return Me.strZonaField
            End Get
            Set(ByVal value As String)
                Me.strZonaField = value
            End Set
        End Property
    End Class

End Namespace

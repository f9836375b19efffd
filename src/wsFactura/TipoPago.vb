Imports System.Xml.Serialization
Namespace wsFactura

    ''' <summary>
    ''' A payment type's id and description. FacturaIMP.TipoPago is a plain String, not this type.
    ''' </summary>
    <Serializable(),
     DebuggerStepThroughAttribute(),
     ComponentModel.DesignerCategoryAttribute("code"),
     CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),
     Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
    Public Class TipoPago

        ''' <summary>
        ''' ID is written even when 0, since an Integer cannot be Nothing, while a Descripcion left
        ''' as Nothing is omitted from the XML.
        ''' </summary>
        Private idField As Integer

        Private descripcionField As String

        ''' <summary>
        ''' Both setters store values as given, so nothing prevents two TipoPago objects with the
        ''' same ID but different Descripcion.
        ''' </summary>
        Public Property ID() As Integer
            Get
                Return Me.idField
            End Get
            Set(ByVal value As Integer)
                Me.idField = value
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

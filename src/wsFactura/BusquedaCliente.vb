' Holds two strings, RFC and NombreFiscal, as read/write properties over private fields. Nothing
' is checked, so either value may be Nothing or empty. XmlSerializer writes each set property as
' an element of the same name, under the namespace given in XmlTypeAttribute, and leaves out a
' value that is Nothing.
Imports System.Xml.Serialization
Namespace wsFactura


    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),
 System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class BusquedaCliente

        Private rFCField As String

        Private nombreFiscalField As String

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

    End Class

End Namespace

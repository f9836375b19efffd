' Holds three values for a station, NoEstacion, ValeActual and MontoMinimo, each a plain
' read/write property over a private field with no checks. XmlSerializer exchanges them as
' elements named after the properties.
Imports System.Xml.Serialization
Namespace wsFactura


    <Serializable(),
     DebuggerStepThroughAttribute(),
     ComponentModel.DesignerCategoryAttribute("code"),
     CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),
     Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
    Public Class ConfEstaciones

        Private noEstacionField As Int32

        Private valeActualField As Int32

        ''' <summary>
        ''' MontoMinimo is a Double, so amounts are held approximately in binary floating point and
        ''' comparing it with Decimal amounts needs a conversion; it reads 0 until set.
        ''' </summary>
        Private montoMinimoField As Double

        Public Property NoEstacion() As Int32
            Get
                Return Me.noEstacionField
            End Get
            Set(ByVal value As Int32)
                Me.noEstacionField = value
            End Set
        End Property

        Public Property ValeActual() As Int32
            Get
                Return Me.valeActualField
            End Get
            Set(ByVal value As Int32)
                Me.valeActualField = value
            End Set
        End Property

        Public Property MontoMinimo() As Double
            Get
                Return Me.montoMinimoField
            End Get
            Set(ByVal value As Double)
                Me.montoMinimoField = value
            End Set
        End Property
    End Class

End Namespace

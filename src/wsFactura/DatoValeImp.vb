Imports System.Xml.Serialization
Imports MellaLin.wsFactura
Namespace wsFactura


    ''' <summary>
    ''' One voucher prepared for printing: station, Folio, customer, date and value.
    ''' </summary>
    <Serializable(),
     DebuggerStepThroughAttribute(),
     ComponentModel.DesignerCategoryAttribute("code"),
     CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),
     XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
    Public Class DatoValeImp

        ''' <summary>
        ''' The backing fields are private, so XmlSerializer ignores them and only the public
        ''' properties below reach the XML; field names can change freely, property names cannot.
        ''' </summary>
        Private noEstacionField As Int32

        Private folioField As Int32

        Private nombreClienteField As String

        ''' <summary>
        ''' Integer and Int32 name the same type, so NoCliente and NoEstacion read and write alike;
        ''' text that is not a whole number within range makes deserialization fail.
        ''' </summary>
        Private noClienteField As Integer

        ''' <summary>
        ''' A missing Fecha leaves Date.MinValue.
        ''' </summary>
        Private fechaField As Date

        ''' <summary>
        ''' Valor is a Double, unlike the Decimal amounts in Ticket. For example, 0.1 + 0.2 yields
        ''' 0.30000000000000004, so round before printing.
        ''' </summary>
        Private valorField As Double

        ''' <summary>
        ''' No setter in this class checks its value, so a zero, negative or repeated station number
        ''' or Folio is stored exactly as given.
        ''' </summary>
        Public Property NoEstacion() As Int32
            Get
                Return Me.noEstacionField
            End Get
            Set(ByVal value As Int32)
                Me.noEstacionField = value
            End Set
        End Property

        Public Property Folio() As Int32
            Get
                Return Me.folioField
            End Get
            Set(ByVal value As Int32)
                Me.folioField = value
            End Set
        End Property

        Public Property NombreCliente() As String
            Get
                Return Me.nombreClienteField
            End Get
            Set(ByVal value As String)
                Me.nombreClienteField = value
            End Set
        End Property

        Public Property NoCliente() As Integer
            Get
                Return Me.noClienteField
            End Get
            Set(ByVal value As Integer)
                Me.noClienteField = value
            End Set
        End Property

        ''' <summary>
        ''' The written form follows the value's Kind: a Local date carries an offset, a UTC date
        ''' ends in Z, and an Unspecified date has neither.
        ''' </summary>
        Public Property Fecha() As Date
            Get
                Return Me.fechaField
            End Get
            Set(ByVal value As Date)
                Me.fechaField = value
            End Set
        End Property

        ''' <summary>
        ''' NaN and the infinities are accepted here and written as NaN and INF.
        ''' </summary>
        Public Property Valor() As Double
            Get
                Return Me.valorField
            End Get
            Set(ByVal value As Double)
                Me.valorField = value
            End Set
        End Property
    End Class

End Namespace

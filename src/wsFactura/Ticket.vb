' Holds one ticket's data as fourteen read/write properties: product id, type and unit, quantity,
' unit price, IVA, IVA amount, subtotal and total, a transaction number, product name, date, a
' message and a Predial string. Every amount is stored as given. Subtotal, MontoIVA and Total are
' separate fields, and nothing here computes one from the others or from Cantidad and
' PrecioUnitario, so a caller that changes one must update the rest. XmlSerializer maps each
' property to an element of the same name.
Imports System.Xml.Serialization
Imports MellaLin.wsFactura
Namespace wsFactura


    <Serializable(),
     DebuggerStepThroughAttribute(),
     ComponentModel.DesignerCategoryAttribute("code"),
     CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),
     XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
    Public Class Ticket

        Private iDProductoField As Integer

        Private tipoProductoField As Integer

        Private unidadField As Integer

        ''' <summary>
        ''' Cantidad and the money members are Decimals, so a quantity of 12.345 and a price of
        ''' 21.99 multiply exactly to 271.46655 with no binary rounding; any rounding to cents is
        ''' left to the caller.
        ''' </summary>
        Private cantidadField As Decimal

        Private precioUnitarioField As Decimal

        Private iVAField As Decimal

        Private montoIVAField As Decimal

        Private subtotalField As Decimal

        Private totalField As Decimal

        ''' <summary>
        ''' Transaccion is an Integer, so it cannot hold the fractional values that the Decimal
        ''' FacturaHistorialDet.Transaccion allows.
        ''' </summary>
        Private transaccionField As Integer

        Private productoField As String

        ''' <summary>
        ''' The field is declared DateTime and the property Date, which are the same type in Visual
        ''' Basic, so no conversion happens between them. It defaults to Date.MinValue and is always
        ''' serialized.
        ''' </summary>
        Private fechaField As DateTime

        Private mensajeField As String

        ''' <summary>
        ''' Predial and Mensaje are unchecked Strings and are omitted from the XML while Nothing.
        ''' </summary>
        Private predialField As String

        Public Property IDProducto() As Integer
            Get
                Return Me.iDProductoField
            End Get
            Set(ByVal value As Integer)
                Me.iDProductoField = value
            End Set
        End Property

        Public Property TipoProducto() As Integer
            Get
                Return Me.tipoProductoField
            End Get
            Set(ByVal value As Integer)
                Me.tipoProductoField = value
            End Set
        End Property

        Public Property Unidad() As Integer
            Get
                Return Me.unidadField
            End Get
            Set(ByVal value As Integer)
                Me.unidadField = value
            End Set
        End Property

        Public Property Cantidad() As Decimal
            Get
                Return Me.cantidadField
            End Get
            Set(ByVal value As Decimal)
                Me.cantidadField = value
            End Set
        End Property

        Public Property PrecioUnitario() As Decimal
            Get
                Return Me.precioUnitarioField
            End Get
            Set(ByVal value As Decimal)
                Me.precioUnitarioField = value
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

        Public Property MontoIVA() As Decimal
            Get
                Return Me.montoIVAField
            End Get
            Set(ByVal value As Decimal)
                Me.montoIVAField = value
            End Set
        End Property

        Public Property Subtotal() As Decimal
            Get
                Return Me.subtotalField
            End Get
            Set(ByVal value As Decimal)
                Me.subtotalField = value
            End Set
        End Property

        Public Property Total() As Decimal
            Get
                Return Me.totalField
            End Get
            Set(ByVal value As Decimal)
                Me.totalField = value
            End Set
        End Property

        Public Property Transaccion() As Integer
            Get
                Return Me.transaccionField
            End Get
            Set(ByVal value As Integer)
                Me.transaccionField = value
            End Set
        End Property

        Public Property Producto() As String
            Get
                Return Me.productoField
            End Get
            Set(ByVal value As String)
                Me.productoField = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Return Me.fechaField
            End Get
            Set(ByVal value As Date)
                Me.fechaField = value
            End Set
        End Property

        Public Property Mensaje() As String
            Get
                Return Me.mensajeField
            End Get
            Set(ByVal value As String)
                Me.mensajeField = value
            End Set
        End Property

        Public Property Predial() As String
            Get
                Return Me.predialField
            End Get
            Set(ByVal value As String)
                Me.predialField = value
            End Set
        End Property

    End Class

End Namespace

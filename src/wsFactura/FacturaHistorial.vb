' Defines a header type and a detail type for past invoices. FacturaHistorial holds the number and
' folio letter, the issuing RFCEmpresa and station, the client's RFC, name, address, city and
' postal code, plus Total, Fecha, Estatus and Correo. FacturaHistorialDet holds one line with
' Total, Transaccion and Descripcion. No field of FacturaHistorialDet names an invoice, so pairing
' details with a header depends on how they are delivered together. Both are plain property bags
' that XmlSerializer maps to same-named elements.
Imports System.Xml.Serialization
Imports MellaLin.wsFactura
Namespace wsFactura

    <System.SerializableAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>
    Public Class FacturaHistorialDet

        ''' <summary>
        ''' A detail Total is stored as given; nothing here sums detail totals or checks them
        ''' against the header Total.
        ''' </summary>
        Private totalField As Decimal

        ''' <summary>
        ''' Transaccion is a Decimal here but an Integer on Ticket, so copying it needs a
        ''' conversion. CInt rounds half to even, so 2.5 becomes 2 and 3.5 becomes 4.
        ''' </summary>
        Private transaccionField As Decimal

        Private descripcionField As String

        Public Property Total() As Decimal
            Get
                Return Me.totalField
            End Get
            Set(ByVal value As Decimal)
                Me.totalField = value
            End Set
        End Property

        Public Property Transaccion() As Decimal
            Get
                Return Me.transaccionField
            End Get
            Set(ByVal value As Decimal)
                Me.transaccionField = value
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

    <System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>
    Public Class FacturaHistorial

        ''' <summary>
        ''' NoFactura and LetraFolio are stored separately, and nothing here joins or validates
        ''' them.
        ''' </summary>
        Private noFacturaField As Integer

        Private letraFolioField As String

        Private rFCEmpresaField As String

        Private noEstacionField As Integer

        Private nombreEstacionField As String

        Private rFCField As String

        Private nombreFiscalField As String

        Private direccionField As String

        Private ciudadClienteField As String

        Private cPClienteField As String

        ''' <summary>
        ''' The header Total is a Decimal, so cents are kept exactly; it is independent of any
        ''' FacturaHistorialDet.Total values.
        ''' </summary>
        Private totalField As Decimal

        ''' <summary>
        ''' Fecha is a Date and defaults to Date.MinValue until set. Because it is a value type it
        ''' is always serialized, so an unset date goes out as that minimum value instead of being
        ''' omitted.
        ''' </summary>
        Private fechaField As Date

        ''' <summary>
        ''' Estatus is a free String; allowed values are not checked here.
        ''' </summary>
        Private estatusField As String

        ''' <summary>
        ''' Correo is a single String here, unlike the separate Correo class with its ID and client
        ''' number; nothing converts between them.
        ''' </summary>
        Private correoField As String

        Public Property NoFactura() As Integer
            Get
                Return Me.noFacturaField
            End Get
            Set(ByVal value As Integer)
                Me.noFacturaField = value
            End Set
        End Property

        Public Property LetraFolio() As String
            Get
                Return Me.letraFolioField
            End Get
            Set(ByVal value As String)
                Me.letraFolioField = value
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

        Public Property Direccion() As String
            Get
                Return Me.direccionField
            End Get
            Set(ByVal value As String)
                Me.direccionField = value
            End Set
        End Property

        Public Property CiudadCliente() As String
            Get
                Return Me.ciudadClienteField
            End Get
            Set(ByVal value As String)
                Me.ciudadClienteField = value
            End Set
        End Property

        Public Property CPCliente() As String
            Get
                Return Me.cPClienteField
            End Get
            Set(ByVal value As String)
                Me.cPClienteField = value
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

        Public Property Fecha() As Date
            Get
                Return Me.fechaField
            End Get
            Set(ByVal value As Date)
                Me.fechaField = value
            End Set
        End Property

        Public Property Estatus() As String
            Get
                Return Me.estatusField
            End Get
            Set(ByVal value As String)
                Me.estatusField = value
            End Set
        End Property

        Public Property Correo() As String
            Get
                Return Me.correoField
            End Get
            Set(ByVal value As String)
                Me.correoField = value
            End Set
        End Property

    End Class

End Namespace

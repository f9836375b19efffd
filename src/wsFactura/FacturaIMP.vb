Imports System.Xml.Serialization
Imports MellaLin.wsFactura
Namespace wsFactura


    ''' <summary>
    ''' Invoice data prepared for printing: company, station, customer, totals, seal data and one
    ''' set of line fields (Partida through DetTotal). Nearly every member is String, so amounts and
    ''' dates arrive already formatted. Parse them with a fixed culture before doing arithmetic.
    ''' </summary>
    <System.SerializableAttribute(), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"), DebuggerStepThrough(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class FacturaIMP

        ''' <summary>
        ''' NoFactura is text here but Integer in FacturaHistorial. Convert explicitly when relating
        ''' the two.
        ''' </summary>
        Private noFacturaField As String

        ''' <summary>
        ''' lngCliente is kept as text, so any string, including an empty one or one with letters,
        ''' is stored and sent unchanged; code that needs a numeric customer key must parse it and
        ''' handle failure.
        ''' </summary>
        Private lngClienteField As String

        ''' <summary>
        ''' An Integer member is always written, even when 0, because it can never be Nothing; on
        ''' reading, text that is not a whole number within Int32 range makes deserialization fail
        ''' instead of leaving 0.
        ''' </summary>
        Private tipoField As Integer

        ''' <summary>
        ''' LetraFolio and NoFactura are separate elements and nothing here joins them, so any
        ''' combined folio is built outside this class from both values.
        ''' </summary>
        Private letraFolioField As String

        ''' <summary>
        ''' The members run in three blocks, the company from NoEmpresa to RFCEmpresa, the station
        ''' from NoEstacion to CPEstacion and the customer from RFC to CPCliente, and each block is
        ''' filled field by field with no check that its parts belong together.
        ''' </summary>
        Private noEmpresaField As String

        Private nombreEmpresaField As String

        Private direccionEmpresaField As String

        Private ciudadEmpresaField As String

        ''' <summary>
        ''' As strings, CPEmpresa, CPEstacion and CPCliente keep leading zeros through a round trip;
        ''' a value such as "01234" comes back as "01234", where an Integer member would turn it
        ''' into 1234.
        ''' </summary>
        Private cPEmpresaField As String

        Private rFCEmpresaField As String

        ''' <summary>
        ''' NoEstacion here is text while DatoValeImp.NoEstacion is Int32, so matching a voucher to
        ''' an invoice means converting one side; "007" and 7 only match after parsing.
        ''' </summary>
        Private noEstacionField As String

        Private nombreEstacionField As String

        Private claveSIICField As String

        Private direccionEstacionField As String

        Private ciudadEstacionField As String

        Private cPEstacionField As String

        Private rFCField As String

        Private nombreFiscalField As String

        Private direccionField As String

        Private ciudadClienteField As String

        Private cPClienteField As String

        ''' <summary>
        ''' Each amount string is stored in whatever format it was given, so two objects can carry
        ''' the same figure as "16" and "16.00"; compare amounts only after parsing them.
        ''' </summary>
        Private iVAField As String

        Private montoIVAField As String

        Private subtotalField As String

        ''' <summary>
        ''' For example, "1,234.50" reads as 1234.5 under the invariant culture but is not read that
        ''' way under a culture that uses the comma as its decimal separator.
        ''' </summary>
        Private totalField As String

        ''' <summary>
        ''' Characters such as &lt; and &amp; in Observaciones are escaped on writing and restored
        ''' on reading, but a CR LF line break may come back as LF after XML line-end normalization.
        ''' </summary>
        Private observacionesField As String

        Private tipoPagoField As String

        Private cuentaPagoField As String

        Private totalLetraField As String

        ''' <summary>
        ''' YearAprobacion is text, so sorting or comparing it goes character by character; that
        ''' matches numeric order only while every value has the same number of digits.
        ''' </summary>
        Private yearAprobacionField As String

        Private noAprobacionField As String

        ''' <summary>
        ''' Certificado is held as a plain string of any length; nothing here limits or checks it.
        ''' </summary>
        Private certificadoField As String

        ''' <summary>
        ''' Because the date members are text, comparing two of them as strings compares characters,
        ''' not moments in time; parse both with the same format first.
        ''' </summary>
        Private fechaEmisionField As String

        Private selloField As String

        Private cadenaField As String

        ''' <summary>
        ''' Only one set of line members exists, from Partida to DetTotal plus Descripcion, so a
        ''' single object carries one line's values and nothing here groups several lines.
        ''' </summary>
        Private partidaField As String

        Private unidadField As String

        ''' <summary>
        ''' Cantidad and PrecioU are text too, so a line amount needs both parsed first; "2" and
        ''' "10.50" give 21.00, and nothing checks that DetSubtotal holds that product.
        ''' </summary>
        Private cantidadField As String

        Private precioUField As String

        Private detMontoIVAField As String

        ''' <summary>
        ''' DetSubtotal, DetMontoIVA and DetTotal are separate strings, so setting "100.00" and
        ''' "16.00" for the first two leaves DetTotal as it was until "116.00" is assigned.
        ''' </summary>
        Private detSubtotalField As String

        Private detTotalField As String

        Private descripcionField As String

        ''' <summary>
        ''' The SAT members are stored apart from Certificado, Sello and FechaEmision, so filling
        ''' the SAT set leaves the others as they were, and both sets can be present at once.
        ''' </summary>
        Private folioFiscalSATField As String

        Private certificadoSATField As String

        Private fechaCertificadoSATField As String

        Private fechaEmisionSATField As String

        Private selloSATField As String

        Private cFDIField As Integer

        ''' <summary>
        ''' Arrays are reference types and neither accessor copies, so after CodigoQR is set,
        ''' changing the bytes in the caller's array, or in the one the getter returns, changes what
        ''' this object will serialize.
        ''' </summary>
        Private codigoQRField() As Byte

        ''' <summary>
        ''' Predial is the last member declared, so its element closes the written XML for this
        ''' type.
        ''' </summary>
        Private predialField As String

        ''' <summary>
        ''' Every property in this class is a plain pass-through: the getter returns its field and
        ''' the setter stores the value unchanged, with no trimming, null check or format check, so
        ''' any validation has to happen before assignment.
        ''' </summary>
        Public Property NoFactura() As String
            Get
                Return Me.noFacturaField
            End Get
            Set(ByVal value As String)
                Me.noFacturaField = value
            End Set
        End Property

        ''' <summary>
        ''' Element names match property names exactly and XML is case-sensitive. The lowercase
        ''' lngCliente must keep its casing or it will not bind.
        ''' </summary>
        Public Property lngCliente() As String
            Get
                Return Me.lngClienteField
            End Get
            Set(ByVal value As String)
                Me.lngClienteField = value
            End Set
        End Property

        ''' <summary>
        ''' Tipo and CFDI are the only Integer members. A missing element leaves them at 0.
        ''' </summary>
        Public Property Tipo() As Integer
            Get
                Return Me.tipoField
            End Get
            Set(ByVal value As Integer)
                Me.tipoField = value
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

        ''' <summary>
        ''' NoEmpresa and NoEstacion are strings here but Integer in Empresa. Convert them when
        ''' copying between the two classes.
        ''' </summary>
        Public Property NoEmpresa() As String
            Get
                Return Me.noEmpresaField
            End Get
            Set(ByVal value As String)
                Me.noEmpresaField = value
            End Set
        End Property

        ''' <summary>
        ''' String members left as Nothing are omitted from the XML, while an empty string is
        ''' written as an empty element, so a receiver can tell the two apart.
        ''' </summary>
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

        Public Property NoEstacion() As String
            Get
                Return Me.noEstacionField
            End Get
            Set(ByVal value As String)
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

        ''' <summary>
        ''' RFC and RFCEmpresa are distinct elements; RFC sits among the customer members, so
        ''' renaming or swapping the two properties would send each value under the other's element.
        ''' </summary>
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

        ''' <summary>
        ''' IVA, MontoIVA, Subtotal and Total are the header figures, and the Det members are the
        ''' line figures. No code here derives one from another, so a changed amount stays out of
        ''' step until the others are set too.
        ''' </summary>
        Public Property IVA() As String
            Get
                Return Me.iVAField
            End Get
            Set(ByVal value As String)
                Me.iVAField = value
            End Set
        End Property

        Public Property MontoIVA() As String
            Get
                Return Me.montoIVAField
            End Get
            Set(ByVal value As String)
                Me.montoIVAField = value
            End Set
        End Property

        Public Property Subtotal() As String
            Get
                Return Me.subtotalField
            End Get
            Set(ByVal value As String)
                Me.subtotalField = value
            End Set
        End Property

        Public Property Total() As String
            Get
                Return Me.totalField
            End Get
            Set(ByVal value As String)
                Me.totalField = value
            End Set
        End Property

        Public Property Observaciones() As String
            Get
                Return Me.observacionesField
            End Get
            Set(ByVal value As String)
                Me.observacionesField = value
            End Set
        End Property

        ''' <summary>
        ''' TipoPago here is a String and not the TipoPago class, so filling it from that class
        ''' means choosing one of its members and turning it into text; the two share only the name.
        ''' </summary>
        Public Property TipoPago() As String
            Get
                Return Me.tipoPagoField
            End Get
            Set(ByVal value As String)
                Me.tipoPagoField = value
            End Set
        End Property

        Public Property CuentaPago() As String
            Get
                Return Me.cuentaPagoField
            End Get
            Set(ByVal value As String)
                Me.cuentaPagoField = value
            End Set
        End Property

        ''' <summary>
        ''' Nothing in this class ties TotalLetra to Total. Changing one leaves the other as it was.
        ''' </summary>
        Public Property TotalLetra() As String
            Get
                Return Me.totalLetraField
            End Get
            Set(ByVal value As String)
                Me.totalLetraField = value
            End Set
        End Property

        Public Property YearAprobacion() As String
            Get
                Return Me.yearAprobacionField
            End Get
            Set(ByVal value As String)
                Me.yearAprobacionField = value
            End Set
        End Property

        Public Property NoAprobacion() As String
            Get
                Return Me.noAprobacionField
            End Get
            Set(ByVal value As String)
                Me.noAprobacionField = value
            End Set
        End Property

        Public Property Certificado() As String
            Get
                Return Me.certificadoField
            End Get
            Set(ByVal value As String)
                Me.certificadoField = value
            End Set
        End Property

        ''' <summary>
        ''' FechaEmision is a string, unlike the Date in FacturaHistorial. Its format is whatever
        ''' the sender wrote, and nothing here converts or checks it.
        ''' </summary>
        Public Property FechaEmision() As String
            Get
                Return Me.fechaEmisionField
            End Get
            Set(ByVal value As String)
                Me.fechaEmisionField = value
            End Set
        End Property

        ''' <summary>
        ''' Sello and Cadena are held exactly as assigned. This class neither trims nor re-encodes
        ''' them.
        ''' </summary>
        Public Property Sello() As String
            Get
                Return Me.selloField
            End Get
            Set(ByVal value As String)
                Me.selloField = value
            End Set
        End Property

        Public Property Cadena() As String
            Get
                Return Me.cadenaField
            End Get
            Set(ByVal value As String)
                Me.cadenaField = value
            End Set
        End Property

        ''' <summary>
        ''' Partida is text, so a line number such as "10" sorts before "9" in a string comparison;
        ''' parse it when lines must be ordered.
        ''' </summary>
        Public Property Partida() As String
            Get
                Return Me.partidaField
            End Get
            Set(ByVal value As String)
                Me.partidaField = value
            End Set
        End Property

        Public Property Unidad() As String
            Get
                Return Me.unidadField
            End Get
            Set(ByVal value As String)
                Me.unidadField = value
            End Set
        End Property

        Public Property Cantidad() As String
            Get
                Return Me.cantidadField
            End Get
            Set(ByVal value As String)
                Me.cantidadField = value
            End Set
        End Property

        Public Property PrecioU() As String
            Get
                Return Me.precioUField
            End Get
            Set(ByVal value As String)
                Me.precioUField = value
            End Set
        End Property

        Public Property DetMontoIVA() As String
            Get
                Return Me.detMontoIVAField
            End Get
            Set(ByVal value As String)
                Me.detMontoIVAField = value
            End Set
        End Property

        Public Property DetSubtotal() As String
            Get
                Return Me.detSubtotalField
            End Get
            Set(ByVal value As String)
                Me.detSubtotalField = value
            End Set
        End Property

        Public Property DetTotal() As String
            Get
                Return Me.detTotalField
            End Get
            Set(ByVal value As String)
                Me.detTotalField = value
            End Set
        End Property

        ''' <summary>
        ''' Descripcion is declared after DetTotal, so its element is written after DetTotal rather
        ''' than beside the other line members; moving the property changes where it appears in the
        ''' output.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Return Me.descripcionField
            End Get
            Set(ByVal value As String)
                Me.descripcionField = value
            End Set
        End Property

        ''' <summary>
        ''' FolioFiscalSAT through SelloSAT are plain strings. They stay Nothing until assigned, and
        ''' each Nothing value is left out of the XML.
        ''' </summary>
        Public Property FolioFiscalSAT() As String
            Get
                Return Me.folioFiscalSATField
            End Get
            Set(ByVal value As String)
                Me.folioFiscalSATField = value
            End Set
        End Property

        Public Property CertificadoSAT() As String
            Get
                Return Me.certificadoSATField
            End Get
            Set(ByVal value As String)
                Me.certificadoSATField = value
            End Set
        End Property

        ''' <summary>
        ''' FechaCertificadoSAT and FechaEmisionSAT are kept as received, like FechaEmision, so two
        ''' date strings in different formats can sit side by side.
        ''' </summary>
        Public Property FechaCertificadoSAT() As String
            Get
                Return Me.fechaCertificadoSATField
            End Get
            Set(ByVal value As String)
                Me.fechaCertificadoSATField = value
            End Set
        End Property

        Public Property FechaEmisionSAT() As String
            Get
                Return Me.fechaEmisionSATField
            End Get
            Set(ByVal value As String)
                Me.fechaEmisionSATField = value
            End Set
        End Property

        Public Property SelloSAT() As String
            Get
                Return Me.selloSATField
            End Get
            Set(ByVal value As String)
                Me.selloSATField = value
            End Set
        End Property

        ''' <summary>
        ''' A missing CFDI element reads as 0, the same as an explicit zero.
        ''' </summary>
        Public Property CFDI() As Integer
            Get
                Return Me.cFDIField
            End Get
            Set(ByVal value As Integer)
                Me.cFDIField = value
            End Set
        End Property

        ''' <summary>
        ''' Sent as base64 text, which takes 4 characters for every 3 bytes. For example, a
        ''' 3,000-byte image becomes 4,000 characters. Nothing omits the element, and an empty array
        ''' writes an empty one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>
        Public Property CodigoQR() As Byte()
            Get
                ' The getter hands back the stored array itself, which is Nothing until set; check
                ' for Nothing before reading its Length.
                Return Me.codigoQRField
            End Get
            Set(ByVal value As Byte())
                Me.codigoQRField = value
            End Set
        End Property

        ''' <summary>
        ''' Predial also exists on Ticket with the same String type, so it can be copied across
        ''' unchanged.
        ''' </summary>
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

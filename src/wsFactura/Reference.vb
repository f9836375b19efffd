' Declares the XML-serializable data classes and the per-operation completion argument classes
' used by a web service client. Each data class is a plain holder: every public property reads and
' writes one private backing field, and XmlSerializer maps those properties to and from message
' elements under the namespace set in XmlType. Each CompletedEventArgs class receives the object
' array produced when an asynchronous call finishes, along with any error, the cancelled flag and
' the caller's state. Its Result property rethrows that error or cancellation before casting the
' first array element to the operation's return type. No member validates or derives anything, so
' each value is exactly what was last assigned or deserialized; the Catalogos enum, with Bancos at
' 0 and TiposPago at 1, is written as its member name.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsFactura
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Banco
        
        ''' <summary>
        ''' Banco is one element of the array that ObtenerBancosCompletedEventArgs.Result returns.
        ''' Integer fields start at 0 and stay 0 when XmlSerializer finds no matching element, so a
        ''' missing NoBanco cannot be told apart from a bank numbered 0.
        ''' </summary>
        Private noBancoField As Integer
        
        ''' <summary>
        ''' String fields start as Nothing and stay Nothing when the element is absent, while an
        ''' empty element such as &lt;NombreCorto/&gt; deserializes to an empty string, so code
        ''' reading these names may see either.
        ''' </summary>
        Private nombreCortoField As String
        
        Private nombreField As String
        
        '''<remarks/>
        Public Property NoBanco() As Integer
            Get
                ' The accessors hold no logic. XmlSerializer needs a public getter and setter for
                ' each property it maps, and this pair is the whole contract for that.
                Return Me.noBancoField
            End Get
            Set
                ' There is no range check, so a negative value such as -5 is stored and serialized
                ' unchanged.
                Me.noBancoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NombreCorto() As String
            Get
                Return Me.nombreCortoField
            End Get
            Set
                Me.nombreCortoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Nombre() As String
            Get
                ' Returns the stored reference as is; a Nothing value here is simply left out of
                ' the XML on the way out.
                Return Me.nombreField
            End Get
            Set
                Me.nombreField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class DatoVale
        
        ''' <summary>
        ''' DatoVale is the element type of the array that
        ''' ObtenerValesXEstacionCompletedEventArgs.Result returns. Producto is only an integer
        ''' code, and nothing here links it to Descripcion or to the Producto fields of Vale and
        ''' FacturaDet.
        ''' </summary>
        Private productoField As Integer
        
        Private descripcionField As String
        
        ''' <summary>
        ''' Precio is a Double while IEPS below is a Decimal. In VB an expression such as Precio +
        ''' IEPS has type Double, so the Decimal is widened and the sum can carry binary rounding
        ''' error: 0.1 held as a Double is not exactly one tenth.
        ''' </summary>
        Private precioField As Double
        
        ''' <summary>
        ''' A Decimal keeps base-ten digits exactly, so 0.1D + 0.2D is exactly 0.3D, whereas the
        ''' Double sum 0.1 + 0.2 compares unequal to 0.3.
        ''' </summary>
        Private iEPSField As Decimal
        
        '''<remarks/>
        Public Property Producto() As Integer
            Get
                Return Me.productoField
            End Get
            Set
                Me.productoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Descripcion() As String
            Get
                Return Me.descripcionField
            End Get
            Set
                Me.descripcionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Precio() As Double
            Get
                Return Me.precioField
            End Get
            Set
                ' The setter takes any Double, including NaN or infinity, and XmlSerializer writes
                ' such values as the text NaN or INF.
                Me.precioField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IEPS() As Decimal
            Get
                Return Me.iEPSField
            End Get
            Set
                Me.iEPSField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Vale
        
        ''' <summary>
        ''' Vale carries one item of a request, and Vales wraps an array of them. RFCEmpresa,
        ''' LetraFolio and NoFactura share names with fields in Resultado and FacturaEnc, but no
        ''' code here connects those objects.
        ''' </summary>
        Private rFCEmpresaField As String
        
        Private letraFolioField As String
        
        Private noFacturaField As Integer
        
        Private noEstacionField As Integer
        
        Private productoField As Integer
        
        ''' <summary>
        ''' Cantidad is an Integer here but a Decimal in FacturaDet. If a file compiled with Option
        ''' Strict Off assigns a FacturaDet quantity of 2.5 to it, VB rounds to even and stores 2,
        ''' so fractional parts do not survive.
        ''' </summary>
        Private cantidadField As Integer
        
        ''' <summary>
        ''' Nothing ties FolioI to FolioF: a pair such as 50 and 10 is stored and sent as given,
        ''' with no ordering check.
        ''' </summary>
        Private folioIField As Integer
        
        Private folioFField As Integer
        
        ''' <summary>
        ''' Gasolina is a plain Integer with no enum or constant behind it in this file, so any
        ''' value, including 0 for an unset field, goes out as a number.
        ''' </summary>
        Private gasolinaField As Integer
        
        '''<remarks/>
        Public Property RFCEmpresa() As String
            Get
                Return Me.rFCEmpresaField
            End Get
            Set
                Me.rFCEmpresaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LetraFolio() As String
            Get
                Return Me.letraFolioField
            End Get
            Set
                Me.letraFolioField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NoFactura() As Integer
            Get
                Return Me.noFacturaField
            End Get
            Set
                Me.noFacturaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NoEstacion() As Integer
            Get
                Return Me.noEstacionField
            End Get
            Set
                Me.noEstacionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Producto() As Integer
            Get
                Return Me.productoField
            End Get
            Set
                Me.productoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Cantidad() As Integer
            Get
                Return Me.cantidadField
            End Get
            Set
                Me.cantidadField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FolioI() As Integer
            Get
                Return Me.folioIField
            End Get
            Set
                Me.folioIField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FolioF() As Integer
            Get
                Return Me.folioFField
            End Get
            Set
                Me.folioFField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Gasolina() As Integer
            Get
                Return Me.gasolinaField
            End Get
            Set
                Me.gasolinaField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Vales
        
        ''' <summary>
        ''' Vales holds its whole list in this single array field. After deserialization the array
        ''' is Nothing when the element is absent and empty when the element is present with no
        ''' items, and a For Each over Nothing throws NullReferenceException.
        ''' </summary>
        Private listaValesField() As Vale
        
        '''<remarks/>
        Public Property ListaVales() As Vale()
            Get
                ' Returns the very array instance that was stored, so changing an element through
                ' the returned reference also changes this object.
                Return Me.listaValesField
            End Get
            Set
                ' Stores the caller's array reference without copying it, so later edits to that
                ' array by the caller show up here as well.
                Me.listaValesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class CatalogoGenerico
        
        ''' <summary>
        ''' CatalogoGenerico is a key/value pair of two strings, returned in arrays by
        ''' ObtenerCatalogoCompletedEventArgs.Result. Nothing enforces unique Clave values, so a
        ''' returned list may hold duplicate keys.
        ''' </summary>
        Private claveField As String
        
        Private valorField As String
        
        '''<remarks/>
        Public Property Clave() As String
            Get
                Return Me.claveField
            End Get
            Set
                Me.claveField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Valor() As String
            Get
                Return Me.valorField
            End Get
            Set
                Me.valorField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Resultado
        
        ''' <summary>
        ''' Resultado is the return type of GuardaFacturaOtrosCompletedEventArgs.Result. Codigo is a
        ''' plain Integer with no enum or constant in this file to give its values meaning, and it
        ''' reads as 0 when the element is absent.
        ''' </summary>
        Private codigoField As Integer
        
        Private mensajeField As String
        
        ''' <summary>
        ''' Excepcion is text, not an Exception object. Reading Result never throws because of it,
        ''' since RaiseExceptionIfNecessary looks only at the error and cancelled flag passed to the
        ''' event args constructor.
        ''' </summary>
        Private excepcionField As String
        
        ''' <summary>
        ''' NoFactura, LetraFolio and RfcEmpresa echo identifier fields of Vale and FacturaEnc. The
        ''' property here is spelled RfcEmpresa, not RFCEmpresa, and XmlSerializer uses the property
        ''' name as the case-sensitive element name, so the two spellings are different elements.
        ''' </summary>
        Private noFacturaField As Integer
        
        Private letraFolioField As String
        
        Private rfcEmpresaField As String
        
        '''<remarks/>
        Public Property Codigo() As Integer
            Get
                Return Me.codigoField
            End Get
            Set
                Me.codigoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Mensaje() As String
            Get
                Return Me.mensajeField
            End Get
            Set
                Me.mensajeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Excepcion() As String
            Get
                Return Me.excepcionField
            End Get
            Set
                Me.excepcionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NoFactura() As Integer
            Get
                Return Me.noFacturaField
            End Get
            Set
                Me.noFacturaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LetraFolio() As String
            Get
                Return Me.letraFolioField
            End Get
            Set
                Me.letraFolioField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RfcEmpresa() As String
            Get
                Return Me.rfcEmpresaField
            End Get
            Set
                Me.rfcEmpresaField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class FacturaDet
        
        ''' <summary>
        ''' FacturaDet is one detail line. ID, Factura, LetraFolio and RFCEmpresa are independent
        ''' integer and string fields; no property holds a FacturaEnc reference, so no object link
        ''' joins a line to a header.
        ''' </summary>
        Private idField As Integer
        
        Private facturaField As Integer
        
        Private letraFolioField As String
        
        Private rFCEmpresaField As String
        
        ''' <summary>
        ''' Partida is a plain Integer; nothing here numbers lines or prevents two lines from
        ''' sharing the same value.
        ''' </summary>
        Private partidaField As Integer
        
        Private tipoProdField As Integer
        
        Private productoField As Integer
        
        Private unidadField As Integer
        
        ''' <summary>
        ''' Unlike Vale.Cantidad, this quantity is a Decimal, so a value such as 2.5 keeps its
        ''' fraction here.
        ''' </summary>
        Private cantidadField As Decimal
        
        ''' <summary>
        ''' PrecioU, IVA, MontoIVA, Subtotal and Total are stored independently and none is
        ''' recomputed when another changes. For example, setting Cantidad to 3 and PrecioU to 10
        ''' leaves Subtotal at whatever it held before, which is 0 for a new object.
        ''' </summary>
        Private precioUField As Decimal
        
        Private iVAField As Decimal
        
        Private montoIVAField As Decimal
        
        Private subtotalField As Decimal
        
        Private totalField As Decimal
        
        ''' <summary>
        ''' Transaccion is a Decimal even though the other identifier-like fields of this class are
        ''' Integers, so a value such as 1234 reads back as 1234D, and an implicit conversion to
        ''' Integer would round any fraction.
        ''' </summary>
        Private transaccionField As Decimal
        
        Private descripcionField As String
        
        ''' <summary>
        ''' ValesIni and ValesFin are stored separately with no ordering check, the same as FolioI
        ''' and FolioF in Vale.
        ''' </summary>
        Private valesIniField As Integer
        
        Private valesFinField As Integer
        
        '''<remarks/>
        Public Property ID() As Integer
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Factura() As Integer
            Get
                Return Me.facturaField
            End Get
            Set
                Me.facturaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LetraFolio() As String
            Get
                Return Me.letraFolioField
            End Get
            Set
                Me.letraFolioField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RFCEmpresa() As String
            Get
                Return Me.rFCEmpresaField
            End Get
            Set
                Me.rFCEmpresaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Partida() As Integer
            Get
                Return Me.partidaField
            End Get
            Set
                Me.partidaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TipoProd() As Integer
            Get
                Return Me.tipoProdField
            End Get
            Set
                Me.tipoProdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Producto() As Integer
            Get
                Return Me.productoField
            End Get
            Set
                Me.productoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Unidad() As Integer
            Get
                Return Me.unidadField
            End Get
            Set
                Me.unidadField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Cantidad() As Decimal
            Get
                Return Me.cantidadField
            End Get
            Set
                Me.cantidadField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PrecioU() As Decimal
            Get
                Return Me.precioUField
            End Get
            Set
                Me.precioUField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IVA() As Decimal
            Get
                Return Me.iVAField
            End Get
            Set
                Me.iVAField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MontoIVA() As Decimal
            Get
                Return Me.montoIVAField
            End Get
            Set
                Me.montoIVAField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Subtotal() As Decimal
            Get
                Return Me.subtotalField
            End Get
            Set
                Me.subtotalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Total() As Decimal
            Get
                Return Me.totalField
            End Get
            Set
                Me.totalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Transaccion() As Decimal
            Get
                Return Me.transaccionField
            End Get
            Set
                Me.transaccionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Descripcion() As String
            Get
                Return Me.descripcionField
            End Get
            Set
                Me.descripcionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ValesIni() As Integer
            Get
                Return Me.valesIniField
            End Get
            Set
                Me.valesIniField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ValesFin() As Integer
            Get
                Return Me.valesFinField
            End Get
            Set
                Me.valesFinField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class FacturaEnc
        
        ''' <summary>
        ''' FacturaEnc is a wide, flat record. Issuer, station and customer data sit side by side as
        ''' separate fields rather than nested objects, so one instance carries three sets of
        ''' address text, marked by the Empresa suffix, the Estacion suffix and the plain or Cliente
        ''' suffix. ListaFacturaCreditosCompletedEventArgs.Result returns an array of these.
        ''' </summary>
        Private idField As Integer
        
        Private noFacturaField As Integer
        
        Private letraFolioField As String
        
        Private noEmpresaField As Integer
        
        Private nombreEmpresaField As String
        
        Private direccionEmpresaField As String
        
        Private ciudadEmpresaField As String
        
        ''' <summary>
        ''' CPEmpresa, CPEstacion and CPCliente are strings, so text such as 01234 keeps its leading
        ''' zero, which an Integer field would turn into 1234.
        ''' </summary>
        Private cPEmpresaField As String
        
        Private rFCEmpresaField As String
        
        Private noEstacionField As Integer
        
        Private nombreEstacionField As String
        
        ''' <summary>
        ''' ClaveSIIC is stored and sent as raw text with no format check.
        ''' </summary>
        Private claveSIICField As String
        
        Private direccionEstacionField As String
        
        Private ciudadEstacionField As String
        
        Private cPEstacionField As String
        
        ''' <summary>
        ''' ClienteUnico is an Integer, so it reads as 0 when the element is absent, while RFC and
        ''' the other customer text fields read as Nothing.
        ''' </summary>
        Private clienteUnicoField As Integer
        
        Private rFCField As String
        
        Private nombreFiscalField As String
        
        Private direccionField As String
        
        Private ciudadClienteField As String
        
        Private cPClienteField As String
        
        ''' <summary>
        ''' The header amounts are separate Decimal fields, not sums over FacturaDet lines. Nothing
        ''' here checks that Total equals Subtotal plus MontoIVA, so with Subtotal 100 and MontoIVA
        ''' 16 a Total of 0 is still accepted and sent.
        ''' </summary>
        Private iVAField As Decimal
        
        Private montoIVAField As Decimal
        
        Private subtotalField As Decimal
        
        Private totalField As Decimal
        
        Private observacionesField As String
        
        ''' <summary>
        ''' TipoPago is free text here, even though the Catalogos enum has a TiposPago member; no
        ''' code links this field to that catalog.
        ''' </summary>
        Private tipoPagoField As String
        
        Private cuentaPagoField As String
        
        ''' <summary>
        ''' Estatus and Tipo below are plain Integers with no enum in this file, so their values
        ''' pass through as numbers only.
        ''' </summary>
        Private estatusField As Integer
        
        Private usuarioAltaField As String
        
        Private maquinaAltaField As String
        
        ''' <summary>
        ''' TotalLetra is kept apart from Total, and no code here derives one from the other.
        ''' </summary>
        Private totalLetraField As String
        
        ''' <summary>
        ''' YearAprobacion is a String rather than an Integer, so it is compared and stored as text.
        ''' </summary>
        Private yearAprobacionField As String
        
        Private noAprobacionField As String
        
        Private certificadoField As String
        
        ''' <summary>
        ''' FechaEmision is text, not a Date, so it is neither parsed nor validated here, and
        ''' whatever format it has is sent unchanged.
        ''' </summary>
        Private fechaEmisionField As String
        
        ''' <summary>
        ''' Sello and Cadena are held as opaque strings; this class never builds or checks them.
        ''' </summary>
        Private selloField As String
        
        Private cadenaField As String
        
        ''' <summary>
        ''' XML and ADDENDA hold markup as ordinary strings. When XmlSerializer writes them, it
        ''' escapes characters such as &lt; and &amp; so the content travels as element text rather
        ''' than as nested elements.
        ''' </summary>
        Private xMLField As String
        
        Private aDDENDAField As String
        
        Private tipoField As Integer
        
        ''' <summary>
        ''' Predial is the last field declared and, like the other strings, is left out of the
        ''' output when it is Nothing.
        ''' </summary>
        Private predialField As String
        
        '''<remarks/>
        Public Property ID() As Integer
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NoFactura() As Integer
            Get
                Return Me.noFacturaField
            End Get
            Set
                Me.noFacturaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LetraFolio() As String
            Get
                Return Me.letraFolioField
            End Get
            Set
                Me.letraFolioField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NoEmpresa() As Integer
            Get
                Return Me.noEmpresaField
            End Get
            Set
                Me.noEmpresaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NombreEmpresa() As String
            Get
                Return Me.nombreEmpresaField
            End Get
            Set
                Me.nombreEmpresaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DireccionEmpresa() As String
            Get
                Return Me.direccionEmpresaField
            End Get
            Set
                Me.direccionEmpresaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CiudadEmpresa() As String
            Get
                Return Me.ciudadEmpresaField
            End Get
            Set
                Me.ciudadEmpresaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CPEmpresa() As String
            Get
                Return Me.cPEmpresaField
            End Get
            Set
                Me.cPEmpresaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RFCEmpresa() As String
            Get
                Return Me.rFCEmpresaField
            End Get
            Set
                Me.rFCEmpresaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NoEstacion() As Integer
            Get
                Return Me.noEstacionField
            End Get
            Set
                Me.noEstacionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NombreEstacion() As String
            Get
                Return Me.nombreEstacionField
            End Get
            Set
                Me.nombreEstacionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ClaveSIIC() As String
            Get
                Return Me.claveSIICField
            End Get
            Set
                Me.claveSIICField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DireccionEstacion() As String
            Get
                Return Me.direccionEstacionField
            End Get
            Set
                Me.direccionEstacionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CiudadEstacion() As String
            Get
                Return Me.ciudadEstacionField
            End Get
            Set
                Me.ciudadEstacionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CPEstacion() As String
            Get
                Return Me.cPEstacionField
            End Get
            Set
                Me.cPEstacionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ClienteUnico() As Integer
            Get
                Return Me.clienteUnicoField
            End Get
            Set
                Me.clienteUnicoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RFC() As String
            Get
                Return Me.rFCField
            End Get
            Set
                Me.rFCField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NombreFiscal() As String
            Get
                Return Me.nombreFiscalField
            End Get
            Set
                Me.nombreFiscalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Direccion() As String
            Get
                Return Me.direccionField
            End Get
            Set
                Me.direccionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CiudadCliente() As String
            Get
                Return Me.ciudadClienteField
            End Get
            Set
                Me.ciudadClienteField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CPCliente() As String
            Get
                Return Me.cPClienteField
            End Get
            Set
                Me.cPClienteField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IVA() As Decimal
            Get
                Return Me.iVAField
            End Get
            Set
                Me.iVAField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MontoIVA() As Decimal
            Get
                Return Me.montoIVAField
            End Get
            Set
                Me.montoIVAField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Subtotal() As Decimal
            Get
                Return Me.subtotalField
            End Get
            Set
                Me.subtotalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Total() As Decimal
            Get
                Return Me.totalField
            End Get
            Set
                Me.totalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Observaciones() As String
            Get
                Return Me.observacionesField
            End Get
            Set
                Me.observacionesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TipoPago() As String
            Get
                Return Me.tipoPagoField
            End Get
            Set
                Me.tipoPagoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CuentaPago() As String
            Get
                Return Me.cuentaPagoField
            End Get
            Set
                Me.cuentaPagoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Estatus() As Integer
            Get
                Return Me.estatusField
            End Get
            Set
                Me.estatusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property UsuarioAlta() As String
            Get
                Return Me.usuarioAltaField
            End Get
            Set
                Me.usuarioAltaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MaquinaAlta() As String
            Get
                Return Me.maquinaAltaField
            End Get
            Set
                Me.maquinaAltaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalLetra() As String
            Get
                Return Me.totalLetraField
            End Get
            Set
                Me.totalLetraField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property YearAprobacion() As String
            Get
                Return Me.yearAprobacionField
            End Get
            Set
                Me.yearAprobacionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NoAprobacion() As String
            Get
                Return Me.noAprobacionField
            End Get
            Set
                Me.noAprobacionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Certificado() As String
            Get
                Return Me.certificadoField
            End Get
            Set
                Me.certificadoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FechaEmision() As String
            Get
                Return Me.fechaEmisionField
            End Get
            Set
                Me.fechaEmisionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Sello() As String
            Get
                Return Me.selloField
            End Get
            Set
                Me.selloField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Cadena() As String
            Get
                Return Me.cadenaField
            End Get
            Set
                Me.cadenaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property XML() As String
            Get
                Return Me.xMLField
            End Get
            Set
                Me.xMLField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ADDENDA() As String
            Get
                Return Me.aDDENDAField
            End Get
            Set
                Me.aDDENDAField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Tipo() As Integer
            Get
                Return Me.tipoField
            End Get
            Set
                Me.tipoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Predial() As String
            Get
                Return Me.predialField
            End Get
            Set
                Me.predialField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ObtieneDatosFacturaImpECNCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the values array handed to the constructor; Result reads only index 0 and ignores
        ''' any further entries.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend restricts construction to this assembly. The base constructor stores the error,
        ''' cancelled flag and user state that RaiseExceptionIfNecessary checks later.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Keeps a reference to the caller's array without copying it.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As FacturaIMPECN()
            Get
                ' RaiseExceptionIfNecessary throws a TargetInvocationException wrapping the stored
                ' error when one exists, and otherwise an InvalidOperationException when the call
                ' was cancelled. A failed or cancelled call therefore never reaches the cast
                ' below, and when both are set the error wins.
                Me.RaiseExceptionIfNecessary
                ' The cast to FacturaIMPECN() throws InvalidCastException if index 0 holds another
                ' type and returns Nothing if it is Nothing, while an empty results array would
                ' make the indexing throw IndexOutOfRangeException.
                Return CType(Me.results(0),FacturaIMPECN())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GuardaFacturaOtrosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Same construction pattern as the other event args: the base class records the outcome
        ''' and this class adds only the results array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Resultado
            Get
                ' Reading Result on a failed call throws here, so check Error or Cancelled first
                ' to avoid the exception.
                Me.RaiseExceptionIfNecessary
                ' The returned Resultado can still describe a problem through Codigo or Excepcion
                ' even though this getter did not throw, because those are ordinary data fields.
                Return CType(Me.results(0),Resultado)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class EstaActivoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The completed EstaActivo call's return value sits at index 0 of this array.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Cancellation and errors surface here before any Boolean is produced.
                Me.RaiseExceptionIfNecessary
                ' Converting a Nothing element to Boolean yields False rather than throwing, so an
                ' empty index 0 reads the same as a real False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ConsultaRazonSocialCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only the first element is used; it is expected to be a String array.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String()
            Get
                ' Throws on error or cancellation before the cast, the same as every Result in
                ' this file.
                Me.RaiseExceptionIfNecessary
                ' An absent array comes back as Nothing, not as an empty array, so a loop over the
                ' result needs a Nothing check first.
                Return CType(Me.results(0),String())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ObtenerCatalogoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the values of a completed ObtenerCatalogo call.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CatalogoGenerico()
            Get
                ' Error and cancellation are checked first; afterwards the cast cannot throw
                ' because of them.
                Me.RaiseExceptionIfNecessary
                ' The returned CatalogoGenerico array is the same instance stored in results, so
                ' it is not copied per read.
                Return CType(Me.results(0),CatalogoGenerico())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ObtieneVersionMinimaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Index 0 of this array is cast to String by Result.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Rethrows a stored error or cancellation before reading the array.
                Me.RaiseExceptionIfNecessary
                ' Converting Nothing to String returns Nothing. The text comes back as is, and
                ' ordinal comparison of two such strings ranks "10" before "9".
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ObtenerAvisoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the values of a completed ObtenerAviso call; only the first is read.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws TargetInvocationException or InvalidOperationException when the call did
                ' not complete normally.
                Me.RaiseExceptionIfNecessary
                ' A Nothing element comes back as Nothing, so a caller showing this text should
                ' allow for that.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ObtieneServicio1CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The same single-String result shape as ObtieneServicio2CompletedEventArgs; the two
        ''' classes differ only in name.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Rethrows the stored error or cancellation first.
                Me.RaiseExceptionIfNecessary
                ' No trimming or parsing is applied; the string is returned exactly as stored.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ObtieneServicio2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the values array of a completed ObtieneServicio2 call.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Raises before the cast when the base class holds an error or the cancelled flag.
                Me.RaiseExceptionIfNecessary
                ' Returns Nothing when index 0 is Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class PrecioUnitarioCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Index 0 is expected to hold a boxed Decimal.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Decimal
            Get
                ' Errors and cancellation are raised here instead of yielding a default value.
                Me.RaiseExceptionIfNecessary
                ' Converting a Nothing element to Decimal yields 0 rather than throwing, so an
                ' empty index 0 reads as 0D, the same as a real zero.
                Return CType(Me.results(0),Decimal)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class PrecioProductoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The same Decimal result shape as PrecioUnitarioCompletedEventArgs, kept as a separate
        ''' class for the PrecioProducto operation.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Decimal
            Get
                ' Throws on a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' As with PrecioUnitario, a Nothing element reads as 0 here.
                Return CType(Me.results(0),Decimal)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ObtenerValesXEstacionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the values of a completed ObtenerValesXEstacion call.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As DatoVale()
            Get
                ' Rethrows a failure before the array is touched.
                Me.RaiseExceptionIfNecessary
                ' Returns the DatoVale array as stored; each element keeps Precio as a Double and
                ' IEPS as a Decimal.
                Return CType(Me.results(0),DatoVale())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ObtenerBancosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the values of a completed ObtenerBancos call.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Banco()
            Get
                ' Rethrows a stored error or cancellation first.
                Me.RaiseExceptionIfNecessary
                ' Returns the Banco array as stored. Its elements read NoBanco as 0 and the names
                ' as Nothing wherever the reply left them out.
                Return CType(Me.results(0),Banco())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ObtieneValesDatosImpCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Index 0 is cast to a DatoValeImp array by Result.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As DatoValeImp()
            Get
                ' Raises before the cast so that a failed call does not return Nothing silently.
                Me.RaiseExceptionIfNecessary
                ' A mismatched element type throws InvalidCastException here.
                Return CType(Me.results(0),DatoValeImp())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ListaEstacionesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Shares its result type, an Estacion array, with
        ''' ListaEstaciones_DesktopCompletedEventArgs.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Estacion()
            Get
                ' Throws for errors and cancellation before the cast.
                Me.RaiseExceptionIfNecessary
                ' Returns Nothing when index 0 is Nothing.
                Return CType(Me.results(0),Estacion())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ListaEstaciones_DesktopCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the values of a completed ListaEstaciones_Desktop call.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Estacion()
            Get
                ' Rethrows the base class's stored failure.
                Me.RaiseExceptionIfNecessary
                ' The same cast as ListaEstacionesCompletedEventArgs.Result, to an Estacion array.
                Return CType(Me.results(0),Estacion())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ListaClientesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Shares its result type, a BusquedaCliente array, with BuscaClientesCompletedEventArgs.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BusquedaCliente()
            Get
                ' Rethrows an error or cancellation before the cast.
                Me.RaiseExceptionIfNecessary
                ' Returns the stored array without copying it.
                Return CType(Me.results(0),BusquedaCliente())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ListaFacturaCreditosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the values of a completed ListaFacturaCreditos call.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As FacturaEnc()
            Get
                ' Throws when the call failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Each returned FacturaEnc carries its amounts and its XML text exactly as they
                ' were deserialized.
                Return CType(Me.results(0),FacturaEnc())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class BuscaClientesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the values of a completed BuscaClientes call.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BusquedaCliente()
            Get
                ' Rethrows a stored failure.
                Me.RaiseExceptionIfNecessary
                ' An absent result reads as Nothing, not as an empty array.
                Return CType(Me.results(0),BusquedaCliente())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ListaCiudadesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Index 0 is cast to a Ciudad array.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Ciudad()
            Get
                ' Raises before the cast.
                Me.RaiseExceptionIfNecessary
                ' Throws InvalidCastException if index 0 holds something other than a Ciudad array
                ' or Nothing.
                Return CType(Me.results(0),Ciudad())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ObtieneDireccionesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the values of a completed ObtieneDirecciones call.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Direccion()
            Get
                ' Rethrows an error or cancellation first.
                Me.RaiseExceptionIfNecessary
                ' Returns Nothing when index 0 is Nothing.
                Return CType(Me.results(0),Direccion())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ObtieneAddendaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Index 0 is expected to hold the addenda text as a String.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws before the cast on failure.
                Me.RaiseExceptionIfNecessary
                ' The string is returned unchanged, so any markup inside it stays as plain text.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ReemiteFacturaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the values of a completed ReemiteFactura call.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Rethrows a stored failure.
                Me.RaiseExceptionIfNecessary
                ' Converting Nothing to String returns Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ValidarUsuarioWSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Shares its result type, a Boolean, with EstaActivoCompletedEventArgs.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Raises on error or cancellation, so a failed call throws here instead of reading
                ' as False.
                Me.RaiseExceptionIfNecessary
                ' A Nothing element converts to False without throwing, which reads the same as an
                ' explicit False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CancelaCFDICompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the values of a completed CancelaCFDI call.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Rethrows a stored error or cancellation.
                Me.RaiseExceptionIfNecessary
                ' Returns Nothing when index 0 is Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CancelarCFDICreditoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the values of a completed CancelarCFDICredito call, whose result is left untyped.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Object
            Get
                ' Throws before returning on a failed or cancelled call, as in the other classes.
                Me.RaiseExceptionIfNecessary
                ' The cast to Object changes nothing, so the caller receives index 0 as stored and
                ' must cast it to a concrete type itself.
                Return CType(Me.results(0),Object)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Enum Catalogos
        
        '''<remarks/>
        Bancos
        
        '''<remarks/>
        TiposPago
    End Enum
End Namespace

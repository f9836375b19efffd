' Defines the data records and completion arguments that a client uses to call a web service
' asynchronously and read its replies. XmlSerializer carries three record classes, clsBajaVales,
' Depositos and clsProductosNotas, to and from the service. It reads and writes each public
' read/write property as an element named after that property. Each of the remaining classes
' derives from AsyncCompletedEventArgs. Code in the same assembly builds one when a call finishes,
' passing the reply values as an Object array. Their Result property first rethrows any stored
' failure or cancellation, then converts element 0 of that array to the reply type, so a handler
' should test Error and Cancelled before reading Result.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsCreditos
    
    ''' <summary>
    ''' Record that the Consulta_BajaValesCompletedEventArgs, BajadeVales_claseCompletedEventArgs
    ''' and BajadeVales_clase_V2CompletedEventArgs replies below return in arrays.
    ''' DebuggerStepThrough makes the debugger step over its accessors. The XmlType attribute puts
    ''' the type in the service's XML namespace, so XmlSerializer only matches elements from that
    ''' namespace. The class has only the implicit parameterless constructor, which XmlSerializer
    ''' needs to create instances while reading a reply. If a constructor with parameters is added,
    ''' keep a parameterless one as well.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class clsBajaVales
        
        ''' <summary>
        ''' Each private field backs exactly one public property below. XmlSerializer ignores
        ''' private fields, so element names come from the property names, not from these field
        ''' names.
        ''' </summary>
        Private estacionField As String
        
        Private estacionOrigenField As String
        
        ''' <summary>
        ''' An Integer defaults to 0, so a reply that omits this element leaves 0, which cannot be
        ''' told apart from an explicit zero.
        ''' </summary>
        Private intValorField As Integer
        
        ''' <summary>
        ''' Declared as String despite its prefix. The value travels as text, and a missing element
        ''' leaves Nothing rather than 0, so numeric comparisons need an explicit conversion first.
        ''' </summary>
        Private intEstatusField As String
        
        ''' <summary>
        ''' Plain text; nothing in this class checks it against any list of users.
        ''' </summary>
        Private strUsuarioAltaField As String
        
        ''' <summary>
        ''' Date is a value type. If the element is absent, the field stays at its default, midnight
        ''' on 1 January of year 1, and is never Nothing.
        ''' </summary>
        Private datFechaAltaField As Date
        
        ''' <summary>
        ''' Integer despite its prefix, so it holds only whole numbers from -2147483648 to
        ''' 2147483647. A reply whose element holds a fraction or a larger number fails to
        ''' deserialize.
        ''' </summary>
        Private dblFolioField As Integer
        
        ''' <summary>
        ''' Stored as a String like the fields below it. Nothing here limits its length or content.
        ''' </summary>
        Private formatoValeEscaneadoField As String
        
        Private ventaField As String
        
        Private nombreVendedorField As String
        
        Private celularField As String
        
        ''' <summary>
        ''' The date-like fields from here on are Strings, passed through without parsing. Their
        ''' format is whatever the sender wrote, and comparing them as text can order them wrongly
        ''' unless that format sorts correctly.
        ''' </summary>
        Private fechaVentaField As String
        
        Private polizaField As String
        
        Private nIVField As String
        
        Private noClienteField As String
        
        ''' <summary>
        ''' Fecha_Inicio and Fecha_Final are separate strings. No code here requires the start to
        ''' come before the end.
        ''' </summary>
        Private fecha_InicioField As String
        
        Private fecha_FinalField As String
        
        Private versionField As String
        
        Private tPVField As String
        
        Private maquinaCanceloField As String
        
        ''' <summary>
        ''' Another date held as text, unlike datFechaAlta, which XmlSerializer writes in the
        ''' standard XML dateTime form.
        ''' </summary>
        Private fechaCancelacionField As String
        
        ''' <summary>
        ''' Integer flag-like value. Its default of 0 applies whenever the element is missing from a
        ''' reply.
        ''' </summary>
        Private captura_ManualField As Integer
        
        ''' <summary>
        ''' Every property in these record classes is a pass-through with no validation or change
        ''' notification. Any value, including Nothing for the String ones, is stored exactly as
        ''' given.
        ''' </summary>
        Public Property Estacion() As String
            Get
                Return Me.estacionField
            End Get
            Set
                Me.estacionField = value
            End Set
        End Property
        
        Public Property EstacionOrigen() As String
            Get
                Return Me.estacionOrigenField
            End Get
            Set
                Me.estacionOrigenField = value
            End Set
        End Property
        
        Public Property intValor() As Integer
            Get
                Return Me.intValorField
            End Get
            Set
                Me.intValorField = value
            End Set
        End Property
        
        Public Property intEstatus() As String
            Get
                Return Me.intEstatusField
            End Get
            Set
                Me.intEstatusField = value
            End Set
        End Property
        
        Public Property strUsuarioAlta() As String
            Get
                Return Me.strUsuarioAltaField
            End Get
            Set
                Me.strUsuarioAltaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer reads and writes this in XML dateTime format. Because the type is Date, a
        ''' malformed date string in a reply fails the whole deserialization rather than leaving
        ''' this property empty.
        ''' </summary>
        Public Property datFechaAlta() As Date
            Get
                Return Me.datFechaAltaField
            End Get
            Set
                Me.datFechaAltaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading this property never fails. Range problems show up only while a reply is
        ''' deserialized, before the setter runs.
        ''' </summary>
        Public Property dblFolio() As Integer
            Get
                Return Me.dblFolioField
            End Get
            Set
                Me.dblFolioField = value
            End Set
        End Property
        
        Public Property FormatoValeEscaneado() As String
            Get
                Return Me.formatoValeEscaneadoField
            End Get
            Set
                Me.formatoValeEscaneadoField = value
            End Set
        End Property
        
        Public Property Venta() As String
            Get
                Return Me.ventaField
            End Get
            Set
                Me.ventaField = value
            End Set
        End Property
        
        Public Property NombreVendedor() As String
            Get
                Return Me.nombreVendedorField
            End Get
            Set
                Me.nombreVendedorField = value
            End Set
        End Property
        
        Public Property Celular() As String
            Get
                Return Me.celularField
            End Get
            Set
                Me.celularField = value
            End Set
        End Property
        
        Public Property FechaVenta() As String
            Get
                Return Me.fechaVentaField
            End Get
            Set
                Me.fechaVentaField = value
            End Set
        End Property
        
        Public Property Poliza() As String
            Get
                Return Me.polizaField
            End Get
            Set
                Me.polizaField = value
            End Set
        End Property
        
        Public Property NIV() As String
            Get
                Return Me.nIVField
            End Get
            Set
                Me.nIVField = value
            End Set
        End Property
        
        Public Property NoCliente() As String
            Get
                Return Me.noClienteField
            End Get
            Set
                Me.noClienteField = value
            End Set
        End Property
        
        Public Property Fecha_Inicio() As String
            Get
                Return Me.fecha_InicioField
            End Get
            Set
                Me.fecha_InicioField = value
            End Set
        End Property
        
        Public Property Fecha_Final() As String
            Get
                Return Me.fecha_FinalField
            End Get
            Set
                Me.fecha_FinalField = value
            End Set
        End Property
        
        Public Property Version() As String
            Get
                Return Me.versionField
            End Get
            Set
                Me.versionField = value
            End Set
        End Property
        
        Public Property TPV() As String
            Get
                Return Me.tPVField
            End Get
            Set
                Me.tPVField = value
            End Set
        End Property
        
        Public Property MaquinaCancelo() As String
            Get
                Return Me.maquinaCanceloField
            End Get
            Set
                Me.maquinaCanceloField = value
            End Set
        End Property
        
        Public Property FechaCancelacion() As String
            Get
                Return Me.fechaCancelacionField
            End Get
            Set
                Me.fechaCancelacionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting any integer is accepted. The class does not restrict this value to 0 and 1.
        ''' </summary>
        Public Property Captura_Manual() As Integer
            Get
                Return Me.captura_ManualField
            End Get
            Set
                Me.captura_ManualField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Record returned in arrays by the Captura_Depositos, Detalle_Depositos,
    ''' Detalle_Depositos_2Fechas, Detalle_Depositos_2Fechas_V2 and Suma_FacturaVales replies. It
    ''' mixes a single deposit's own fields with a group of suma_ totals and report labels. The
    ''' class computes none of those totals; it only carries what the service filled in. Like
    ''' clsBajaVales, it relies on its implicit parameterless constructor for XmlSerializer.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Depositos
        
        ''' <summary>
        ''' Integer key of the deposit. It defaults to 0 when absent, so 0 cannot mark "no deposit"
        ''' reliably.
        ''' </summary>
        Private intDepositoField As Integer
        
        Private strtipoDepositoField As String
        
        Private strEstacionField As String
        
        ''' <summary>
        ''' Date value type. A missing element leaves midnight on 1 January of year 1.
        ''' </summary>
        Private datFechaField As Date
        
        Private strconceptoField As String
        
        ''' <summary>
        ''' Decimal despite its prefix. Amounts are kept in base 10, so 0.10 plus 0.20 gives exactly
        ''' 0.30, where Double arithmetic would give 0.30000000000000004. Changing the type to
        ''' Double would lose cents in sums.
        ''' </summary>
        Private dblImporteField As Decimal
        
        Private strObservacionField As String
        
        Private strFoliotransferenciaField As String
        
        Private strCuentaOrigenField As String
        
        Private strBancoOCuentaOrsanField As String
        
        ''' <summary>
        ''' Holds a transfer or application date as text, unparsed. Its format depends on the
        ''' sender.
        ''' </summary>
        Private strFechaTransferOAplicacionField As String
        
        ''' <summary>
        ''' The suma_ fields are independent Decimals. The class does not enforce any relation
        ''' between them; for example, suma_cheques is not required to equal suma_cheq_bte plus
        ''' suma_cheq_otros. Any check of that kind belongs to the caller.
        ''' </summary>
        Private suma_chequesField As Decimal
        
        Private suma_transferenciaField As Decimal
        
        Private suma_valesField As Decimal
        
        Private nombre_estacionField As String
        
        ''' <summary>
        ''' Report range bounds kept as Strings. Unlike datFecha, they are never parsed here.
        ''' </summary>
        Private fecha_inicialField As String
        
        Private fecha_finalField As String
        
        ''' <summary>
        ''' Label text that travels alongside the totals. It is not tied to strEstacion by any code
        ''' in this class.
        ''' </summary>
        Private nombre_zonaField As String
        
        Private suma_cheq_bteField As Decimal
        
        Private suma_cheq_otrosField As Decimal
        
        Private suma_efectivoField As Decimal
        
        Private suma_transfField As Decimal
        
        Private suma_tarjcreditoField As Decimal
        
        Private suma_clientecreditoField As Decimal
        
        ''' <summary>
        ''' Decimal, so it can hold a negative adjustment. No code in the class restricts the sign.
        ''' </summary>
        Private suma_ajusteField As Decimal
        
        ''' <summary>
        ''' Key property. It is serialized as an XML int, so values beyond the 32-bit signed range
        ''' cannot arrive.
        ''' </summary>
        Public Property intDeposito() As Integer
            Get
                Return Me.intDepositoField
            End Get
            Set
                Me.intDepositoField = value
            End Set
        End Property
        
        Public Property strtipoDeposito() As String
            Get
                Return Me.strtipoDepositoField
            End Get
            Set
                Me.strtipoDepositoField = value
            End Set
        End Property
        
        Public Property strEstacion() As String
            Get
                Return Me.strEstacionField
            End Get
            Set
                Me.strEstacionField = value
            End Set
        End Property
        
        Public Property datFecha() As Date
            Get
                Return Me.datFechaField
            End Get
            Set
                Me.datFechaField = value
            End Set
        End Property
        
        Public Property strconcepto() As String
            Get
                Return Me.strconceptoField
            End Get
            Set
                Me.strconceptoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A reply that omits this element leaves 0D. A row with a zero amount and a row with no
        ''' amount look the same.
        ''' </summary>
        Public Property dblImporte() As Decimal
            Get
                Return Me.dblImporteField
            End Get
            Set
                Me.dblImporteField = value
            End Set
        End Property
        
        Public Property strObservacion() As String
            Get
                Return Me.strObservacionField
            End Get
            Set
                Me.strObservacionField = value
            End Set
        End Property
        
        Public Property strFoliotransferencia() As String
            Get
                Return Me.strFoliotransferenciaField
            End Get
            Set
                Me.strFoliotransferenciaField = value
            End Set
        End Property
        
        Public Property strCuentaOrigen() As String
            Get
                Return Me.strCuentaOrigenField
            End Get
            Set
                Me.strCuentaOrigenField = value
            End Set
        End Property
        
        Public Property strBancoOCuentaOrsan() As String
            Get
                Return Me.strBancoOCuentaOrsanField
            End Get
            Set
                Me.strBancoOCuentaOrsanField = value
            End Set
        End Property
        
        Public Property strFechaTransferOAplicacion() As String
            Get
                Return Me.strFechaTransferOAplicacionField
            End Get
            Set
                Me.strFechaTransferOAplicacionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Decimal total properties from here down each serialize as an XML decimal. Decimal
        ''' keeps up to 28 or 29 significant digits, enough for currency totals without rounding
        ''' drift.
        ''' </summary>
        Public Property suma_cheques() As Decimal
            Get
                Return Me.suma_chequesField
            End Get
            Set
                Me.suma_chequesField = value
            End Set
        End Property
        
        Public Property suma_transferencia() As Decimal
            Get
                Return Me.suma_transferenciaField
            End Get
            Set
                Me.suma_transferenciaField = value
            End Set
        End Property
        
        Public Property suma_vales() As Decimal
            Get
                Return Me.suma_valesField
            End Get
            Set
                Me.suma_valesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Descriptive text for reports. Nothing checks that it matches the station code in
        ''' strEstacion.
        ''' </summary>
        Public Property nombre_estacion() As String
            Get
                Return Me.nombre_estacionField
            End Get
            Set
                Me.nombre_estacionField = value
            End Set
        End Property
        
        Public Property fecha_inicial() As String
            Get
                Return Me.fecha_inicialField
            End Get
            Set
                Me.fecha_inicialField = value
            End Set
        End Property
        
        Public Property fecha_final() As String
            Get
                Return Me.fecha_finalField
            End Get
            Set
                Me.fecha_finalField = value
            End Set
        End Property
        
        Public Property nombre_zona() As String
            Get
                Return Me.nombre_zonaField
            End Get
            Set
                Me.nombre_zonaField = value
            End Set
        End Property
        
        Public Property suma_cheq_bte() As Decimal
            Get
                Return Me.suma_cheq_bteField
            End Get
            Set
                Me.suma_cheq_bteField = value
            End Set
        End Property
        
        Public Property suma_cheq_otros() As Decimal
            Get
                Return Me.suma_cheq_otrosField
            End Get
            Set
                Me.suma_cheq_otrosField = value
            End Set
        End Property
        
        Public Property suma_efectivo() As Decimal
            Get
                Return Me.suma_efectivoField
            End Get
            Set
                Me.suma_efectivoField = value
            End Set
        End Property
        
        Public Property suma_transf() As Decimal
            Get
                Return Me.suma_transfField
            End Get
            Set
                Me.suma_transfField = value
            End Set
        End Property
        
        Public Property suma_tarjcredito() As Decimal
            Get
                Return Me.suma_tarjcreditoField
            End Get
            Set
                Me.suma_tarjcreditoField = value
            End Set
        End Property
        
        Public Property suma_clientecredito() As Decimal
            Get
                Return Me.suma_clientecreditoField
            End Get
            Set
                Me.suma_clientecreditoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like the other sums, it accepts any Decimal, including negatives and zero.
        ''' </summary>
        Public Property suma_ajuste() As Decimal
            Get
                Return Me.suma_ajusteField
            End Get
            Set
                Me.suma_ajusteField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Item of the array in a Consulta_ProductosPrecios reply. It holds an Integer product key, a
    ''' name and a Decimal price. It follows the same serialization rules as the two records above:
    ''' public properties become elements, and the implicit parameterless constructor lets
    ''' XmlSerializer build items.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class clsProductosNotas
        
        Private intProductoField As Integer
        
        Private nombreField As String
        
        ''' <summary>
        ''' Decimal price, so prices such as 19.99 are stored exactly. An omitted price reads as 0.
        ''' </summary>
        Private dblPrecioField As Decimal
        
        Public Property intProducto() As Integer
            Get
                Return Me.intProductoField
            End Get
            Set
                Me.intProductoField = value
            End Set
        End Property
        
        Public Property Nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set
                Me.nombreField = value
            End Set
        End Property
        
        Public Property dblPrecio() As Decimal
            Get
                Return Me.dblPrecioField
            End Get
            Set
                Me.dblPrecioField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for an asynchronous call whose reply is a single Boolean. The base
    ''' AsyncCompletedEventArgs supplies Error, Cancelled and UserState. This class adds only the
    ''' typed Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EstaActivoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply values in the order the service returned them. Only element 0 is ever read. The
        ''' reference passed to the constructor is kept as is, so the array must hold at least one
        ''' element when Result is read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code inside this assembly can build these arguments. The exception
        ''' becomes the base Error property, cancelled becomes Cancelled, and userState is the token
        ''' the caller supplied when starting the call.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                ' When the call failed, RaiseExceptionIfNecessary throws a
                ' TargetInvocationException with Error as its inner exception. When the call was
                ' cancelled, it throws an InvalidOperationException. Only a successful call
                ' reaches the next line.
                Me.RaiseExceptionIfNecessary
                ' Converting Object to Boolean follows Visual Basic rules. Nothing gives False, a
                ' numeric 0 gives False, 1 gives True, and the string "True" parses to True. A
                ' value that fits none of these throws InvalidCastException.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data whose Result is typed Object. The first reply value is handed back
    ''' unconverted, and the handler must cast it to whatever type the service sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class qrySIO8_VentasA30_APP_ActCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Still calls RaiseExceptionIfNecessary first. Reading Result after a failed or cancelled
        ''' call therefore throws instead of returning Nothing.
        ''' </summary>
        Public ReadOnly Property Result() As Object
            Get
                Me.RaiseExceptionIfNecessary
                Return Me.results(0)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same Object-typed pattern as qrySIO8_VentasA30_APP_ActCompletedEventArgs. The raw element 0
    ''' is returned after the failure and cancellation checks.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class qrySIO8_App_CapturaNotas_EliminarCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Object
            Get
                Me.RaiseExceptionIfNecessary
                Return Me.results(0)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Object-typed completion data. No conversion is applied, so a reply of Nothing reaches the
    ''' handler as Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class qrySIO8_App_CapturaNotasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Object
            Get
                Me.RaiseExceptionIfNecessary
                Return Me.results(0)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Another Object-typed completion. The handler decides how to interpret the single returned
    ''' value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class qrySIO8_VentasA30_APPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Object
            Get
                Me.RaiseExceptionIfNecessary
                Return Me.results(0)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data whose Result is an array of clsProductosNotas.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Consulta_ProductosPreciosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As clsProductosNotas()
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast is a reference conversion. The array returned is the same instance
                ' stored in results, so repeated reads share it and edits to its items are visible
                ' to later reads. A Nothing element yields Nothing, not an empty array, so loops
                ' should check for it first.
                Return CType(Me.results(0),clsProductosNotas())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data that returns Depositos records.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Captura_DepositosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Depositos()
            Get
                Me.RaiseExceptionIfNecessary
                ' An element of a different array type throws InvalidCastException here, after the
                ' failure check has already passed.
                Return CType(Me.results(0),Depositos())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data whose Result is a Depositos array. It is converted the same way as
    ''' Captura_DepositosCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Detalle_DepositosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Depositos()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Depositos())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Depositos array reply for another query. Failure and cancellation still surface only when
    ''' Result is read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Detalle_Depositos_2FechasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Depositos()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Depositos())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Depositos array reply. It has the same conversion and the same rule that element 0 must
    ''' exist.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Detalle_Depositos_2Fechas_V2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Depositos()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Depositos())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Depositos array reply. Totals arrive in the suma_ fields of each element and are not summed
    ''' again here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Suma_FacturaValesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Depositos()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Depositos())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data whose Result is an array of clsBajaVales records.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Consulta_BajaValesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As clsBajaVales()
            Get
                Me.RaiseExceptionIfNecessary
                ' Casting returns the stored array itself, so callers that sort or modify it
                ' change what other readers of this Result see.
                Return CType(Me.results(0),clsBajaVales())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' clsBajaVales array reply. It follows the same order: first the error and cancellation check,
    ''' then the reference cast of element 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class BajadeVales_claseCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As clsBajaVales()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsBajaVales())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' clsBajaVales array reply. Nothing in the cast merges its records with those from the other
    ''' clsBajaVales replies.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class BajadeVales_clase_V2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As clsBajaVales()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsBajaVales())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data whose Result is an array of clsPolizasCapturadas.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Consulta_PolizasCapturadasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As clsPolizasCapturadas()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsPolizasCapturadas())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' clsPolizasCapturadas array reply. A Nothing element gives Nothing rather than an empty
    ''' array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Consulta_PolizasCapturadas_ConciliacionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As clsPolizasCapturadas()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsPolizasCapturadas())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' clsPolizasCapturadas array reply, using the same check-then-cast sequence.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Consulta_PolizasCapturadas_Conciliacion_V2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As clsPolizasCapturadas()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsPolizasCapturadas())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' clsPolizasCapturadas array reply. The cast throws InvalidCastException if element 0 holds
    ''' another type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Consulta_PolizaVales_MicrosipCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As clsPolizasCapturadas()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsPolizasCapturadas())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data whose Result is an array of clsTransacciones.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Consulta_Transaccion_SDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As clsTransacciones()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsTransacciones())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data whose Result is an array of clsTicketDatos.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TicketConsumoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As clsTicketDatos()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsTicketDatos())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data whose Result is a single String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class sp_InsertaTransaccJob_UGSQL_APPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Converting Object to String keeps Nothing as Nothing and returns a String
                ' unchanged. Other simple values, such as numbers, become their text form. This
                ' runs only after the failure and cancellation checks.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' String reply, converted the same way as sp_InsertaTransaccJob_UGSQL_APPCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class sp_InsertaTransaccJob_APP_UGSQLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data whose Result is an array of clsTransaccion, a different type from the
    ''' clsTransacciones array above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Busca_TransaccionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As clsTransaccion()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsTransaccion())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' String reply. Reading Result on a cancelled call throws InvalidOperationException rather
    ''' than returning an empty string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class sp_InsertaTransaccionesPerdidas_APPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' String reply. The text is returned exactly as the service sent it, without trimming or
    ''' parsing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class sp_TransaccionesPendientes_UPDATECompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' String reply. It follows the same conversion rules as the other String results.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class sp_Envio_Pendientes_1CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' String reply. Element 0 must exist, or reading Result throws IndexOutOfRangeException.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class sp_Transacciones_que_no_han_viajadoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' String reply, with the same check-then-convert order as its neighbours.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class sp_Envio_Pendientes_2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' String reply. A failed call surfaces as a TargetInvocationException when Result is read, so
    ''' handlers should inspect Error first.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Transaccion_bitTransmitido_a_ceroCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
End Namespace

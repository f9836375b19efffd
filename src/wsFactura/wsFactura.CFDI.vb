' Calls a remote invoicing SOAP service and defines the data records it exchanges. Each remote
' operation has a blocking method that passes the operation name and an argument array to Invoke.
' It also has a pair of Async overloads that call InvokeAsync with a cached completion delegate,
' and that delegate's handler raises the operation's Completed event carrying the results, error,
' cancellation flag and user state. Each argument array must keep the count and order of its
' method's parameters, because the base class maps array elements onto the wrapped literal request
' by position. The user state object links an Async call to its Completed event and to
' CancelAsync. The classes after the proxy are property bags that XmlSerializer reads and writes;
' they hold no logic and check no ranges.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsFactura
    
    Partial Public Class wsFactura
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Runs once the base class finishes an asynchronous ObtieneClienteCredito request, whether
        ''' it succeeded, failed or was cancelled. It is the last step of the Async path and turns
        ''' the base class's generic completion data into the operation's own event arguments.
        ''' </summary>
        Private Sub OnObtieneClienteCreditoOperationCompleted(ByVal arg As Object)
            ' In VB, an event named X has an implicit backing delegate field named XEvent. Testing
            ' it for Nothing skips the cast and the event-argument allocation when no handler is
            ' attached. RaiseEvent with no handlers would do nothing anyway, so this test only
            ' saves work.
            If (Not (Me.ObtieneClienteCreditoCompletedEvent) Is Nothing) Then
                ' The base class passes an InvokeCompletedEventArgs as the single Object argument
                ' to a callback registered through InvokeAsync, so this cast holds on that path.
                ' Calling this handler directly with anything else would throw
                ' InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event fires for failures and cancellations as well as successes. Handlers
                ' should test Error and Cancelled before reading a result, because Results comes
                ' from the response only when the call went through.
                RaiseEvent ObtieneClienteCreditoCompleted(Me, New ObtieneClienteCreditoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtieneAddenda", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtieneAddenda(ByVal strRFCCliente As String, ByVal strnovale As String, ByVal strMonto As String) As String
            ' Invoke finds the method description by this name string and uses the SOAP attribute
            ' above to build a wrapped literal request from the three strings. If the method is
            ' renamed without changing the string, or the array is reordered, the request no
            ' longer matches. The call blocks until the response arrives, and a server fault
            ' surfaces as a SoapException here.
            Dim results() As Object = Me.Invoke("ObtieneAddenda", New Object() {strRFCCliente, strnovale, strMonto})
            ' Element 0 of the results array holds the operation's return value; any ByRef
            ' parameters would follow it, and this operation has none. With Option Strict Off, the
            ' conversion to String runs through the runtime conversion helpers, so a Nothing
            ' result stays Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ObtieneAddendaAsync(ByVal strRFCCliente As String, ByVal strnovale As String, ByVal strMonto As String)
            ' Passes Nothing as the user state. Calls started through this overload all carry the
            ' same Nothing token, so their Completed events cannot be told apart by UserState.
            Me.ObtieneAddendaAsync(strRFCCliente, strnovale, strMonto, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ObtieneAddendaAsync(ByVal strRFCCliente As String, ByVal strnovale As String, ByVal strMonto As String, ByVal userState As Object)
            ' The completion delegate is created on the first asynchronous call and stored. Later
            ' calls on the same proxy instance reuse that one delegate instead of allocating a new
            ' one each time.
            If (Me.ObtieneAddendaOperationCompleted Is Nothing) Then
                ' AddressOf binds the private handler below to this instance. The delegate
                ' therefore keeps the proxy alive while a request is pending.
                Me.ObtieneAddendaOperationCompleted = AddressOf Me.OnObtieneAddendaOperationCompleted
            End If
            ' InvokeAsync returns at once and runs the request in the background. It posts the
            ' callback through the synchronization context captured at call time, so in a UI
            ' application the Completed event runs on the thread that started the call. The
            ' userState is handed back unchanged in the event arguments.
            Me.InvokeAsync("ObtieneAddenda", New Object() {strRFCCliente, strnovale, strMonto}, Me.ObtieneAddendaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for ObtieneAddenda, with the same shape as the ObtieneClienteCredito
        ''' handler. It is reached only through the delegate cached in ObtieneAddendaAsync.
        ''' </summary>
        Private Sub OnObtieneAddendaOperationCompleted(ByVal arg As Object)
            ' Without a subscriber to ObtieneAddendaCompleted, the completion is dropped silently,
            ' including any exception from the request. A caller that needs to see failures must
            ' attach a handler before calling ObtieneAddendaAsync.
            If (Not (Me.ObtieneAddendaCompletedEvent) Is Nothing) Then
                ' The Object argument is the base class's completion record, which carries the
                ' response array, the exception, the cancel flag and the caller's token.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The four values are copied into ObtieneAddendaCompletedEventArgs in the order
                ' Results, Error, Cancelled, UserState. That order must match the event-argument
                ' constructor's parameters.
                RaiseEvent ObtieneAddendaCompleted(Me, New ObtieneAddendaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CancelaCFDI", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CancelaCFDI(ByVal RFC As String, ByVal LetraFolio As String, ByVal Factura As Integer) As String
            ' The array mixes two strings with the Integer Factura, which is boxed here and
            ' serialized as an integer element. The order RFC, LetraFolio, Factura must match the
            ' parameter list exactly, because Invoke maps elements by position.
            Dim results() As Object = Me.Invoke("CancelaCFDI", New Object() {RFC, LetraFolio, Factura})
            ' Returns the first result element as a String. With Option Strict Off, a Nothing
            ' response element yields Nothing rather than an exception.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CancelaCFDIAsync(ByVal RFC As String, ByVal LetraFolio As String, ByVal Factura As Integer)
            ' Overload without a user state, which forwards Nothing. Use the four-argument form
            ' when several cancellations may be pending and each must be matched to its event.
            Me.CancelaCFDIAsync(RFC, LetraFolio, Factura, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CancelaCFDIAsync(ByVal RFC As String, ByVal LetraFolio As String, ByVal Factura As Integer, ByVal userState As Object)
            ' Lazily creates and stores the CancelaCFDI completion delegate. Each operation has
            ' its own stored delegate, so one operation's callback never handles another
            ' operation's results.
            If (Me.CancelaCFDIOperationCompleted Is Nothing) Then
                ' Binds OnCancelaCFDIOperationCompleted to this proxy instance.
                Me.CancelaCFDIOperationCompleted = AddressOf Me.OnCancelaCFDIOperationCompleted
            End If
            ' Starts the request without blocking. Factura is boxed into the Object array just as
            ' in the blocking call, so both paths send the same request body.
            Me.InvokeAsync("CancelaCFDI", New Object() {RFC, LetraFolio, Factura}, Me.CancelaCFDIOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for CancelaCFDI. It runs on the synchronization context captured when
        ''' CancelaCFDIAsync was called.
        ''' </summary>
        Private Sub OnCancelaCFDIOperationCompleted(ByVal arg As Object)
            ' Skips all work when nobody listens to CancelaCFDICompleted. An error from the
            ' request is then never observed.
            If (Not (Me.CancelaCFDICompletedEvent) Is Nothing) Then
                ' Narrows the callback argument to the base class's completion record; the cast
                ' holds only for callbacks that InvokeAsync delivers.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the completion data in CancelaCFDICompletedEventArgs and raises the event
                ' with this proxy as the sender.
                RaiseEvent CancelaCFDICompleted(Me, New CancelaCFDICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CancelarCFDICredito", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CancelarCFDICredito(ByVal UUID As String, ByVal RFC As String, ByVal FechaEmision As String) As Object
            ' CancelarCFDICredito is declared as returning Object, unlike the String-returning
            ' operations. Whatever XmlSerializer builds from the response element is passed
            ' through without conversion.
            Dim results() As Object = Me.Invoke("CancelarCFDICredito", New Object() {UUID, RFC, FechaEmision})
            ' Casting to Object performs no conversion, so callers must check the runtime type of
            ' the returned value before using it.
            Return CType(results(0),Object)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CancelarCFDICreditoAsync(ByVal UUID As String, ByVal RFC As String, ByVal FechaEmision As String)
            ' Forwards to the four-argument overload with Nothing as the user state.
            Me.CancelarCFDICreditoAsync(UUID, RFC, FechaEmision, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CancelarCFDICreditoAsync(ByVal UUID As String, ByVal RFC As String, ByVal FechaEmision As String, ByVal userState As Object)
            ' Creates the CancelarCFDICredito completion delegate only once per proxy instance.
            If (Me.CancelarCFDICreditoOperationCompleted Is Nothing) Then
                ' Points the cached delegate at this instance's CancelarCFDICredito handler.
                Me.CancelarCFDICreditoOperationCompleted = AddressOf Me.OnCancelarCFDICreditoOperationCompleted
            End If
            ' The three string arguments go in the order UUID, RFC, FechaEmision. FechaEmision is
            ' sent as text, so its format is whatever the caller supplies; the proxy does not
            ' parse or normalize it.
            Me.InvokeAsync("CancelarCFDICredito", New Object() {UUID, RFC, FechaEmision}, Me.CancelarCFDICreditoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for CancelarCFDICredito. As with the blocking call, the eventual
        ''' result is untyped.
        ''' </summary>
        Private Sub OnCancelarCFDICreditoOperationCompleted(ByVal arg As Object)
            ' Returns without doing anything when CancelarCFDICreditoCompleted has no subscribers.
            If (Not (Me.CancelarCFDICreditoCompletedEvent) Is Nothing) Then
                ' The cast succeeds for the completion record that InvokeAsync passes to its
                ' callback.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises CancelarCFDICreditoCompleted with the response array, any error, the
                ' cancel flag and the caller's token.
                RaiseEvent CancelarCFDICreditoCompleted(Me, New CancelarCFDICreditoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReemiteFactura", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReemiteFactura(ByVal Factura As Integer, ByVal LetraFolio As String, ByVal RFCEmpresa As String) As String
            ' ReemiteFactura puts the Integer Factura first, whereas CancelaCFDI puts it last.
            ' Each array follows its own method's parameter order, so take care when copying one
            ' call to build another.
            Dim results() As Object = Me.Invoke("ReemiteFactura", New Object() {Factura, LetraFolio, RFCEmpresa})
            ' The first response element converted to String. A Nothing element gives Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReemiteFacturaAsync(ByVal Factura As Integer, ByVal LetraFolio As String, ByVal RFCEmpresa As String)
            ' Overload that starts ReemiteFactura with no user state.
            Me.ReemiteFacturaAsync(Factura, LetraFolio, RFCEmpresa, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReemiteFacturaAsync(ByVal Factura As Integer, ByVal LetraFolio As String, ByVal RFCEmpresa As String, ByVal userState As Object)
            ' Stores the ReemiteFactura completion delegate the first time an asynchronous reissue
            ' is requested.
            If (Me.ReemiteFacturaOperationCompleted Is Nothing) Then
                ' Binds the cached delegate to OnReemiteFacturaOperationCompleted on this proxy.
                Me.ReemiteFacturaOperationCompleted = AddressOf Me.OnReemiteFacturaOperationCompleted
            End If
            ' Same argument order as the blocking ReemiteFactura: Factura, LetraFolio, RFCEmpresa.
            ' The Integer is boxed into the Object array.
            Me.InvokeAsync("ReemiteFactura", New Object() {Factura, LetraFolio, RFCEmpresa}, Me.ReemiteFacturaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for ReemiteFactura, reached through the cached delegate once the
        ''' background request ends.
        ''' </summary>
        Private Sub OnReemiteFacturaOperationCompleted(ByVal arg As Object)
            ' With no handler attached to ReemiteFacturaCompleted, the result and any error are
            ' discarded.
            If (Not (Me.ReemiteFacturaCompletedEvent) Is Nothing) Then
                ' Converts the generic callback argument to the base class's completion record so
                ' its four values can be read.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises ReemiteFacturaCompleted with this proxy as the sender and the completion
                ' data wrapped in the operation's own event arguments.
                RaiseEvent ReemiteFacturaCompleted(Me, New ReemiteFacturaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ValidarUsuarioWS", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ValidarUsuarioWS(ByVal Usuario As String, ByVal Pass As String, ByVal Metodo As String) As Boolean
            ' Sends the three strings Usuario, Pass and Metodo in the wrapped request and expects
            ' a single boolean element in the response.
            Dim results() As Object = Me.Invoke("ValidarUsuarioWS", New Object() {Usuario, Pass, Metodo})
            ' With Option Strict Off, this conversion goes through the runtime Boolean conversion,
            ' so a Nothing result becomes False instead of throwing. A False return therefore does
            ' not show whether the service answered False or returned nothing.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ValidarUsuarioWSAsync(ByVal Usuario As String, ByVal Pass As String, ByVal Metodo As String)
            ' Starts ValidarUsuarioWS asynchronously with Nothing as the user state.
            Me.ValidarUsuarioWSAsync(Usuario, Pass, Metodo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ValidarUsuarioWSAsync(ByVal Usuario As String, ByVal Pass As String, ByVal Metodo As String, ByVal userState As Object)
            ' Creates the ValidarUsuarioWS completion delegate only on first use.
            If (Me.ValidarUsuarioWSOperationCompleted Is Nothing) Then
                ' Binds the stored delegate to this instance's ValidarUsuarioWS handler.
                Me.ValidarUsuarioWSOperationCompleted = AddressOf Me.OnValidarUsuarioWSOperationCompleted
            End If
            ' Starts the check without blocking. The same three strings as the blocking call are
            ' sent in the same order.
            Me.InvokeAsync("ValidarUsuarioWS", New Object() {Usuario, Pass, Metodo}, Me.ValidarUsuarioWSOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for ValidarUsuarioWS. This is where the asynchronous check's outcome
        ''' reaches callers.
        ''' </summary>
        Private Sub OnValidarUsuarioWSOperationCompleted(ByVal arg As Object)
            ' If no handler is attached to ValidarUsuarioWSCompleted, the outcome of the check is
            ' lost.
            If (Not (Me.ValidarUsuarioWSCompletedEvent) Is Nothing) Then
                ' Narrows the callback argument to the completion record delivered by InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises ValidarUsuarioWSCompleted. Handlers should test Error and Cancelled
                ' before treating the result as a boolean answer.
                RaiseEvent ValidarUsuarioWSCompleted(Me, New ValidarUsuarioWSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Shadows replaces the base CancelAsync with a public wrapper that only forwards the
            ' call. It cancels the pending asynchronous call that was started with the same
            ' userState object, and that call's Completed event then reports Cancelled.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Returns True only when the URL's host equals localHost, ignoring case, and its port is
        ''' 1024 or higher. For example, localhost on port 8080 gives True, localhost with no port
        ''' (80 for http) gives False, and another host name on 8080 gives False. A loopback IP
        ''' address written as digits also gives False, because only the host text is compared.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Returns False for Nothing before any Uri is built, because the Uri constructor
            ' throws when given Nothing.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' The Uri constructor throws UriFormatException for relative or malformed text, so bad
            ' input is reported as an exception here rather than as False. When the URL has no
            ' explicit port, Port reports the scheme's default port.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' The port test comes first, and AndAlso skips the host comparison when the port is
            ' below 1024. The ordinal case-insensitive comparison avoids culture-dependent casing
            ' rules.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            ' Any other host, or any port below 1024, falls through to False.
            Return false
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class FacturaIMPECN
        
        ''' <summary>
        ''' Holds one invoice as a flat record of issuer, station, customer, totals, stamping data
        ''' and detail fields. XmlSerializer maps each public property to a child element with the
        ''' same name. Nearly every value, including amounts and dates, is a String, so the client
        ''' does no numeric or date validation and passes through whatever format the service sends.
        ''' Partida, Cantidad, PrecioU and the Det fields are single values, so each instance
        ''' carries one detail row.
        ''' </summary>
        Private lngClienteField As String
        
        Private noFacturaField As String
        
        Private letraFolioField As String
        
        Private noEmpresaField As String
        
        Private nombreEmpresaField As String
        
        Private direccionEmpresaField As String
        
        Private ciudadEmpresaField As String
        
        Private cPEmpresaField As String
        
        Private rFCEmpresaField As String
        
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
        ''' IVA and MontoIVA are both text. Any arithmetic on them requires parsing first, and that
        ''' parsing depends on the number format the service uses.
        ''' </summary>
        Private iVAField As String
        
        Private montoIVAField As String
        
        Private subtotalField As String
        
        ''' <summary>
        ''' Total is held as a String next to TotalLetra. The class does not check that Total equals
        ''' Subtotal plus MontoIVA.
        ''' </summary>
        Private totalField As String
        
        Private observacionesField As String
        
        Private tipoPagoField As String
        
        Private cuentaPagoField As String
        
        Private totalLetraField As String
        
        Private yearAprobacionField As String
        
        Private noAprobacionField As String
        
        Private certificadoField As String
        
        Private fechaEmisionField As String
        
        Private selloField As String
        
        Private cadenaField As String
        
        ''' <summary>
        ''' The detail-row fields start here. Because they are single values, an invoice with
        ''' several rows cannot be held in one instance.
        ''' </summary>
        Private partidaField As String
        
        Private unidadField As String
        
        Private cantidadField As String
        
        Private precioUField As String
        
        Private detMontoIVAField As String
        
        Private detSubtotalField As String
        
        Private detTotalField As String
        
        Private descripcionField As String
        
        Private folioFiscalSATField As String
        
        Private certificadoSATField As String
        
        Private fechaCertificadoSATField As String
        
        Private fechaEmisionSATField As String
        
        Private selloSATField As String
        
        ''' <summary>
        ''' The only Integer among the invoice's scalar fields besides Retencion's Decimal. When the
        ''' element is absent, it keeps the default value 0, which cannot be told apart from a sent
        ''' zero.
        ''' </summary>
        Private cFDIField As Integer
        
        ''' <summary>
        ''' Raw bytes that travel as base64 text, as set by the XmlElement attribute on CodigoQR.
        ''' </summary>
        Private codigoQRField() As Byte
        
        ''' <summary>
        ''' Decimal, so when the element is absent it defaults to 0. A zero therefore does not show
        ''' whether a retention was sent.
        ''' </summary>
        Private retencionField As Decimal
        
        Private noOperadorField As String
        
        Private unidadECNField As String
        
        Private sellosField As String
        
        Private entregaField As String
        
        Private pagareField As String
        
        '''<remarks/>
        Public Property lngCliente() As String
            Get
                Return Me.lngClienteField
            End Get
            Set
                Me.lngClienteField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NoFactura() As String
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
        Public Property NoEmpresa() As String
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
        Public Property NoEstacion() As String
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
        Public Property IVA() As String
            Get
                Return Me.iVAField
            End Get
            Set
                Me.iVAField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MontoIVA() As String
            Get
                Return Me.montoIVAField
            End Get
            Set
                Me.montoIVAField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Subtotal() As String
            Get
                Return Me.subtotalField
            End Get
            Set
                Me.subtotalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Total() As String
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
        Public Property Partida() As String
            Get
                Return Me.partidaField
            End Get
            Set
                Me.partidaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Unidad() As String
            Get
                Return Me.unidadField
            End Get
            Set
                Me.unidadField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Cantidad() As String
            Get
                Return Me.cantidadField
            End Get
            Set
                Me.cantidadField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PrecioU() As String
            Get
                Return Me.precioUField
            End Get
            Set
                Me.precioUField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DetMontoIVA() As String
            Get
                Return Me.detMontoIVAField
            End Get
            Set
                Me.detMontoIVAField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DetSubtotal() As String
            Get
                Return Me.detSubtotalField
            End Get
            Set
                Me.detSubtotalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DetTotal() As String
            Get
                Return Me.detTotalField
            End Get
            Set
                Me.detTotalField = value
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
        Public Property FolioFiscalSAT() As String
            Get
                Return Me.folioFiscalSATField
            End Get
            Set
                Me.folioFiscalSATField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CertificadoSAT() As String
            Get
                Return Me.certificadoSATField
            End Get
            Set
                Me.certificadoSATField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FechaCertificadoSAT() As String
            Get
                Return Me.fechaCertificadoSATField
            End Get
            Set
                Me.fechaCertificadoSATField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FechaEmisionSAT() As String
            Get
                Return Me.fechaEmisionSATField
            End Get
            Set
                Me.fechaEmisionSATField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SelloSAT() As String
            Get
                Return Me.selloSATField
            End Get
            Set
                Me.selloSATField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CFDI() As Integer
            Get
                ' CFDI is an Integer while the rest of the header is text. The XML element must
                ' contain a valid integer, or deserialization of the whole FacturaIMPECN fails.
                Return Me.cFDIField
            End Get
            Set
                Me.cFDIField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Property CodigoQR() As Byte()
            Get
                ' Returns the stored array itself, not a copy, so changes a caller makes to the
                ' returned bytes alter this record.
                Return Me.codigoQRField
            End Get
            Set
                ' Stores the caller's array by reference. Later changes the caller makes to that
                ' array show up here and in any later serialization.
                Me.codigoQRField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Retencion() As Decimal
            Get
                ' A Decimal property, so the XML value must parse as a decimal number or
                ' deserialization of the record fails.
                Return Me.retencionField
            End Get
            Set
                Me.retencionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NoOperador() As String
            Get
                Return Me.noOperadorField
            End Get
            Set
                Me.noOperadorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property UnidadECN() As String
            Get
                Return Me.unidadECNField
            End Get
            Set
                Me.unidadECNField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Sellos() As String
            Get
                Return Me.sellosField
            End Get
            Set
                Me.sellosField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Entrega() As String
            Get
                Return Me.entregaField
            End Get
            Set
                Me.entregaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Pagare() As String
            Get
                Return Me.pagareField
            End Get
            Set
                Me.pagareField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ClienteCredito
        
        ''' <summary>
        ''' Customer record with contact, address and payment fields. XmlSerializer matches element
        ''' names case-sensitively to property names, so the lowercase names email, noext, noint and
        ''' colonia must keep their exact spelling to keep matching the service. Porcentaje,
        ''' ClienteWelridor and DiasDeCredito are Integers that default to 0 when absent.
        ''' </summary>
        Private rFCField As String
        
        Private nombreFiscalField As String
        
        Private direccionField As String
        
        Private codigoField As String
        
        Private telefonoField As String
        
        Private emailField As String
        
        Private ciudadField As String
        
        Private estadoField As String
        
        Private paisField As String
        
        Private noextField As String
        
        Private nointField As String
        
        Private coloniaField As String
        
        Private cuentaPagoField As String
        
        Private tipoPagoField As String
        
        ''' <summary>
        ''' Held as a whole-number Integer, so the XML value must be an integer; a value with
        ''' decimals would make deserialization fail.
        ''' </summary>
        Private porcentajeField As Integer
        
        Private clienteWelridorField As Integer
        
        ''' <summary>
        ''' DiasDeCredito defaults to 0 when the element is missing, which reads the same as an
        ''' explicit zero.
        ''' </summary>
        Private diasDeCreditoField As Integer
        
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
        Public Property Codigo() As String
            Get
                Return Me.codigoField
            End Get
            Set
                Me.codigoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Telefono() As String
            Get
                Return Me.telefonoField
            End Get
            Set
                Me.telefonoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property email() As String
            Get
                ' The lowercase name is the XML element name on the wire. Renaming the property to
                ' match the others would stop it from binding to the service's data.
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Ciudad() As String
            Get
                Return Me.ciudadField
            End Get
            Set
                Me.ciudadField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Estado() As String
            Get
                Return Me.estadoField
            End Get
            Set
                Me.estadoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Pais() As String
            Get
                Return Me.paisField
            End Get
            Set
                Me.paisField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property noext() As String
            Get
                ' noext and noint are kept in lowercase for the same reason as email: they must
                ' match the service's element names exactly.
                Return Me.noextField
            End Get
            Set
                Me.noextField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property noint() As String
            Get
                Return Me.nointField
            End Get
            Set
                Me.nointField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property colonia() As String
            Get
                Return Me.coloniaField
            End Get
            Set
                Me.coloniaField = value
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
        Public Property TipoPago() As String
            Get
                Return Me.tipoPagoField
            End Get
            Set
                Me.tipoPagoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Porcentaje() As Integer
            Get
                Return Me.porcentajeField
            End Get
            Set
                Me.porcentajeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ClienteWelridor() As Integer
            Get
                Return Me.clienteWelridorField
            End Get
            Set
                Me.clienteWelridorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DiasDeCredito() As Integer
            Get
                Return Me.diasDeCreditoField
            End Get
            Set
                Me.diasDeCreditoField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class RVales
        
        ''' <summary>
        ''' One row of a report keyed by RFC and Nombre, with two Decimal amounts, Mes1 and Total6.
        ''' Decimal fields default to 0 when their elements are missing.
        ''' </summary>
        Private rFCField As String
        
        Private nombreField As String
        
        Private mes1Field As Decimal
        
        Private total6Field As Decimal
        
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
        Public Property Nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set
                Me.nombreField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Mes1() As Decimal
            Get
                ' A non-numeric Mes1 value in the response makes deserialization of the row fail
                ' rather than giving 0.
                Return Me.mes1Field
            End Get
            Set
                Me.mes1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Total6() As Decimal
            Get
                Return Me.total6Field
            End Get
            Set
                Me.total6Field = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ReportVales
        
        ''' <summary>
        ''' Holds the rows of a ReportVales response. An absent Reporte element leaves this as
        ''' Nothing, while an empty one gives a zero-length array, so callers should check for both
        ''' before looping.
        ''' </summary>
        Private reporteField() As RVales
        
        '''<remarks/>
        Public Property Reporte() As RVales()
            Get
                ' Returns the stored array itself; changing its elements changes this report.
                Return Me.reporteField
            End Get
            Set
                Me.reporteField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class CodigoBarra
        
        ''' <summary>
        ''' Barcode-style record tied to a customer through the Integer IDCliente, the same name and
        ''' type used in ClienteAnexo and Apoderado. Unlike Direccion elsewhere in this namespace,
        ''' Direccion and Correo here are Integers, so their XML values must be whole numbers.
        ''' </summary>
        Private iDClienteField As Integer
        
        Private codigoField As String
        
        ''' <summary>
        ''' Boolean that defaults to False when absent, so a missing Activo element reads as
        ''' inactive.
        ''' </summary>
        Private activoField As Boolean
        
        Private direccionField As Integer
        
        Private correoField As Integer
        
        '''<remarks/>
        Public Property IDCliente() As Integer
            Get
                Return Me.iDClienteField
            End Get
            Set
                Me.iDClienteField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Codigo() As String
            Get
                Return Me.codigoField
            End Get
            Set
                Me.codigoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Activo() As Boolean
            Get
                Return Me.activoField
            End Get
            Set
                Me.activoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Direccion() As Integer
            Get
                ' Direccion is an Integer in this class but a String in FacturaIMPECN and
                ' ClienteCredito. Values cannot be copied between these classes without
                ' conversion.
                Return Me.direccionField
            End Get
            Set
                Me.direccionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Correo() As Integer
            Get
                Return Me.correoField
            End Get
            Set
                Me.correoField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ClienteAnexo
        
        ''' <summary>
        ''' Additional customer data with its own ID plus IDCliente. FecNacCon is a Date and
        ''' ResidenteTemp a Boolean. Absent elements leave Date.MinValue and False respectively, and
        ''' both are indistinguishable from values that were sent.
        ''' </summary>
        Private idField As Integer
        
        Private iDClienteField As Integer
        
        Private tipoPersonaField As String
        
        ''' <summary>
        ''' Exchanged as XML date-time text. A value the serializer cannot parse as a date-time
        ''' makes the whole record fail to deserialize.
        ''' </summary>
        Private fecNacConField As Date
        
        Private paisNacField As String
        
        Private nacionalidadField As String
        
        ''' <summary>
        ''' Defaults to False when the element is missing.
        ''' </summary>
        Private residenteTempField As Boolean
        
        Private actividadField As String
        
        Private nombreIdentField As String
        
        Private numeroIdentField As String
        
        Private autEmiteField As String
        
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
        Public Property IDCliente() As Integer
            Get
                Return Me.iDClienteField
            End Get
            Set
                Me.iDClienteField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TipoPersona() As String
            Get
                Return Me.tipoPersonaField
            End Get
            Set
                Me.tipoPersonaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FecNacCon() As Date
            Get
                ' Returns the stored Date by value, so changing the returned Date does not alter
                ' the record.
                Return Me.fecNacConField
            End Get
            Set
                Me.fecNacConField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PaisNac() As String
            Get
                Return Me.paisNacField
            End Get
            Set
                Me.paisNacField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Nacionalidad() As String
            Get
                Return Me.nacionalidadField
            End Get
            Set
                Me.nacionalidadField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ResidenteTemp() As Boolean
            Get
                Return Me.residenteTempField
            End Get
            Set
                Me.residenteTempField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Actividad() As String
            Get
                Return Me.actividadField
            End Get
            Set
                Me.actividadField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NombreIdent() As String
            Get
                Return Me.nombreIdentField
            End Get
            Set
                Me.nombreIdentField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NumeroIdent() As String
            Get
                Return Me.numeroIdentField
            End Get
            Set
                Me.numeroIdentField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AutEmite() As String
            Get
                Return Me.autEmiteField
            End Get
            Set
                Me.autEmiteField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Apoderado
        
        ''' <summary>
        ''' Person record linked to a customer through IDCliente, with its own ID, name parts,
        ''' FechaNac as a Date, and RFC and CURP as text. No format or length is checked on RFC or
        ''' CURP before sending.
        ''' </summary>
        Private idField As Integer
        
        Private iDClienteField As Integer
        
        Private nombreField As String
        
        Private apellidoPField As String
        
        Private apellidoMField As String
        
        ''' <summary>
        ''' Date field that defaults to Date.MinValue when the element is absent, so an unset birth
        ''' date shows up as that minimum value.
        ''' </summary>
        Private fechaNacField As Date
        
        Private rFCField As String
        
        Private cURPField As String
        
        Private nombreIdentField As String
        
        Private numeroIdentField As String
        
        Private autEmiteField As String
        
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
        Public Property IDCliente() As Integer
            Get
                Return Me.iDClienteField
            End Get
            Set
                Me.iDClienteField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set
                Me.nombreField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ApellidoP() As String
            Get
                Return Me.apellidoPField
            End Get
            Set
                Me.apellidoPField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ApellidoM() As String
            Get
                Return Me.apellidoMField
            End Get
            Set
                Me.apellidoMField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FechaNac() As Date
            Get
                ' Returns the stored Date. Because Date is a value type, the caller gets an
                ' independent copy.
                Return Me.fechaNacField
            End Get
            Set
                Me.fechaNacField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RFC() As String
            Get
                ' RFC here has the same name and type as in FacturaIMPECN, ClienteCredito and
                ' RVales, so the value can be copied between these records directly.
                Return Me.rFCField
            End Get
            Set
                Me.rFCField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CURP() As String
            Get
                Return Me.cURPField
            End Get
            Set
                Me.cURPField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NombreIdent() As String
            Get
                Return Me.nombreIdentField
            End Get
            Set
                Me.nombreIdentField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NumeroIdent() As String
            Get
                Return Me.numeroIdentField
            End Get
            Set
                Me.numeroIdentField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AutEmite() As String
            Get
                Return Me.autEmiteField
            End Get
            Set
                Me.autEmiteField = value
            End Set
        End Property
    End Class
End Namespace

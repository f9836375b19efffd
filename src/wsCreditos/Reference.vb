' Wraps a remote SOAP web service so callers can run voucher and accounting-entry operations on it
' as ordinary method calls, and defines the serializable row types the service exchanges. For each
' operation, Service1 offers a blocking call that packs its arguments into an object array for
' Invoke and returns the first result as a String. A pair of Async overloads sends the same array
' through InvokeAsync and later raises that operation's Completed event from a private callback.
' Each callback delegate is kept in an instance field, created on first use and reused afterwards.
' CancelAsync cancels a pending call by the userState it was started with. Option Strict Off
' permits the implicit narrowing conversions the CType casts from Object rely on.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsCreditos
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event Registro_VentaCombustibleCompleted As Registro_VentaCombustibleCompletedEventHandler
        
        '''<remarks/>
        Public Event qrySIO8_Upd_ValesxDevengarCompleted As qrySIO8_Upd_ValesxDevengarCompletedEventHandler
        
        '''<remarks/>
        Public Event qrySIO8_App_ConsumosValesCompleted As qrySIO8_App_ConsumosValesCompletedEventHandler
        
        '''<remarks/>
        Public Event Eliminar_PolizaCompleted As Eliminar_PolizaCompletedEventHandler
        
        '''<remarks/>
        Public Event Registro_Encabezado_PolizaCompleted As Registro_Encabezado_PolizaCompletedEventHandler
        
        '''<remarks/>
        Public Event Registro_Detalle_PolizaCompleted As Registro_Detalle_PolizaCompletedEventHandler
        
        '''<remarks/>
        Public Event Registro_Enlace_PolizaCompleted As Registro_Enlace_PolizaCompletedEventHandler
        
        ''' <summary>
        ''' Completion callback for Registro_VentaCombustible. The base class calls it with the
        ''' finished call's InvokeCompletedEventArgs, and it turns them into the operation-specific
        ''' event args.
        ''' </summary>
        Private Sub OnRegistro_VentaCombustibleOperationCompleted(ByVal arg As Object)
            ' The event's backing field, named with the Event suffix by Visual Basic, is Nothing
            ' while no handler is attached. In that case no event args are built and nothing is
            ' raised.
            If (Not (Me.Registro_VentaCombustibleCompletedEvent) Is Nothing) Then
                ' The base class always passes an InvokeCompletedEventArgs here. Any other object
                ' would make this cast throw InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded unchanged. A handler must
                ' check Error and Cancelled before reading the result, because Results carries no
                ' usable value when the call failed.
                RaiseEvent Registro_VentaCombustibleCompleted(Me, New Registro_VentaCombustibleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qrySIO8_Upd_ValesxDevengar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qrySIO8_Upd_ValesxDevengar(ByVal strEstacion As String, ByVal Baja_Vale As Date, ByVal Vale_Estacion As String, ByVal Vale_Valor As String, ByVal Vale_Folio As String, ByVal intzonavale As Integer) As String
            ' Invoke finds this method by the name string to read its SOAP attribute, so the
            ' string must match the method name exactly. The array order must match the parameter
            ' list, because each value is serialized as the element of the parameter in the same
            ' position. Baja_Vale goes out as an XML date-time and intzonavale as an integer.
            Dim results() As Object = Me.Invoke("qrySIO8_Upd_ValesxDevengar", New Object() {strEstacion, Baja_Vale, Vale_Estacion, Vale_Valor, Vale_Folio, intzonavale})
            ' Index 0 holds the operation's return value. A SOAP fault or transport error throws
            ' from Invoke before this line, so the cast runs only on a completed response.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub qrySIO8_Upd_ValesxDevengarAsync(ByVal strEstacion As String, ByVal Baja_Vale As Date, ByVal Vale_Estacion As String, ByVal Vale_Valor As String, ByVal Vale_Folio As String, ByVal intzonavale As Integer)
            ' Passes Nothing as userState. That leaves this call without its own token to identify
            ' it in the Completed event or to target with CancelAsync.
            Me.qrySIO8_Upd_ValesxDevengarAsync(strEstacion, Baja_Vale, Vale_Estacion, Vale_Valor, Vale_Folio, intzonavale, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub qrySIO8_Upd_ValesxDevengarAsync(ByVal strEstacion As String, ByVal Baja_Vale As Date, ByVal Vale_Estacion As String, ByVal Vale_Valor As String, ByVal Vale_Folio As String, ByVal intzonavale As Integer, ByVal userState As Object)
            ' The callback delegate is built only on the first async call on this instance. Every
            ' later call reuses the same delegate object.
            If (Me.qrySIO8_Upd_ValesxDevengarOperationCompleted Is Nothing) Then
                Me.qrySIO8_Upd_ValesxDevengarOperationCompleted = AddressOf Me.OnqrySIO8_Upd_ValesxDevengarOperationCompleted
            End If
            ' Returns without waiting for the response. The same six values, in the same order as
            ' the blocking call, go through InvokeAsync, and the callback above fires when the
            ' response, an error or a cancellation arrives.
            Me.InvokeAsync("qrySIO8_Upd_ValesxDevengar", New Object() {strEstacion, Baja_Vale, Vale_Estacion, Vale_Valor, Vale_Folio, intzonavale}, Me.qrySIO8_Upd_ValesxDevengarOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises qrySIO8_Upd_ValesxDevengarCompleted with the outcome of an async call started by
        ''' the overloads above.
        ''' </summary>
        Private Sub OnqrySIO8_Upd_ValesxDevengarOperationCompleted(ByVal arg As Object)
            ' Skips building event args when no handler is subscribed.
            If (Not (Me.qrySIO8_Upd_ValesxDevengarCompletedEvent) Is Nothing) Then
                ' Cast valid only for the InvokeCompletedEventArgs the base class supplies.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The userState given to the async overload comes back here, so a handler can tell
                ' concurrent calls apart.
                RaiseEvent qrySIO8_Upd_ValesxDevengarCompleted(Me, New qrySIO8_Upd_ValesxDevengarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qrySIO8_App_ConsumosVales", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qrySIO8_App_ConsumosVales(ByVal strEstacion As String, ByVal dblTransaccion As String, ByVal Vale_Estacion As String, ByVal Vale_Valor As String, ByVal Vale_Folio As String, ByVal datFechaHora As Date, ByVal strUsuario As String, ByVal strmaquina As String) As String
            ' dblTransaccion is declared as String, so it travels as text and is not formatted as
            ' a number. datFechaHora is the only Date argument. The eight values must keep this
            ' order to line up with the parameters.
            Dim results() As Object = Me.Invoke("qrySIO8_App_ConsumosVales", New Object() {strEstacion, dblTransaccion, Vale_Estacion, Vale_Valor, Vale_Folio, datFechaHora, strUsuario, strmaquina})
            ' Returns the first result as a String. Faults surface earlier as exceptions from
            ' Invoke.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub qrySIO8_App_ConsumosValesAsync(ByVal strEstacion As String, ByVal dblTransaccion As String, ByVal Vale_Estacion As String, ByVal Vale_Valor As String, ByVal Vale_Folio As String, ByVal datFechaHora As Date, ByVal strUsuario As String, ByVal strmaquina As String)
            ' Convenience overload that starts the call with no userState.
            Me.qrySIO8_App_ConsumosValesAsync(strEstacion, dblTransaccion, Vale_Estacion, Vale_Valor, Vale_Folio, datFechaHora, strUsuario, strmaquina, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub qrySIO8_App_ConsumosValesAsync(ByVal strEstacion As String, ByVal dblTransaccion As String, ByVal Vale_Estacion As String, ByVal Vale_Valor As String, ByVal Vale_Folio As String, ByVal datFechaHora As Date, ByVal strUsuario As String, ByVal strmaquina As String, ByVal userState As Object)
            ' Lazily creates the shared completion delegate for this operation.
            If (Me.qrySIO8_App_ConsumosValesOperationCompleted Is Nothing) Then
                Me.qrySIO8_App_ConsumosValesOperationCompleted = AddressOf Me.OnqrySIO8_App_ConsumosValesOperationCompleted
            End If
            ' Sends the same eight values asynchronously. The result reaches the caller only
            ' through qrySIO8_App_ConsumosValesCompleted.
            Me.InvokeAsync("qrySIO8_App_ConsumosVales", New Object() {strEstacion, dblTransaccion, Vale_Estacion, Vale_Valor, Vale_Folio, datFechaHora, strUsuario, strmaquina}, Me.qrySIO8_App_ConsumosValesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for qrySIO8_App_ConsumosVales.
        ''' </summary>
        Private Sub OnqrySIO8_App_ConsumosValesOperationCompleted(ByVal arg As Object)
            ' No handler attached means nothing to raise.
            If (Not (Me.qrySIO8_App_ConsumosValesCompletedEvent) Is Nothing) Then
                ' The argument is the completion data from the base class.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards results, error, cancellation flag and user state to subscribers.
                RaiseEvent qrySIO8_App_ConsumosValesCompleted(Me, New qrySIO8_App_ConsumosValesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Eliminar_Poliza", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Eliminar_Poliza(ByVal Estacion As String, ByVal intPeriodo As Integer, ByVal strPoliza As String) As String
            ' Three arguments are sent: the station text, intPeriodo as an integer and the
            ' strPoliza identifier. Their order in the array fixes which parameter element each
            ' fills.
            Dim results() As Object = Me.Invoke("Eliminar_Poliza", New Object() {Estacion, intPeriodo, strPoliza})
            ' The String returned by the service is passed straight back without inspection.
            ' Interpreting it is left to the caller.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Eliminar_PolizaAsync(ByVal Estacion As String, ByVal intPeriodo As Integer, ByVal strPoliza As String)
            ' Starts Eliminar_Poliza asynchronously with Nothing as userState.
            Me.Eliminar_PolizaAsync(Estacion, intPeriodo, strPoliza, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Eliminar_PolizaAsync(ByVal Estacion As String, ByVal intPeriodo As Integer, ByVal strPoliza As String, ByVal userState As Object)
            ' Creates the completion delegate once per instance.
            If (Me.Eliminar_PolizaOperationCompleted Is Nothing) Then
                Me.Eliminar_PolizaOperationCompleted = AddressOf Me.OnEliminar_PolizaOperationCompleted
            End If
            ' Queues the call and returns at once. Eliminar_PolizaCompleted reports the outcome.
            Me.InvokeAsync("Eliminar_Poliza", New Object() {Estacion, intPeriodo, strPoliza}, Me.Eliminar_PolizaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for Eliminar_Poliza.
        ''' </summary>
        Private Sub OnEliminar_PolizaOperationCompleted(ByVal arg As Object)
            ' Raises only when at least one handler is attached.
            If (Not (Me.Eliminar_PolizaCompletedEvent) Is Nothing) Then
                ' Cast of the base class completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds Eliminar_PolizaCompletedEventArgs from the four completion values and
                ' raises the event.
                RaiseEvent Eliminar_PolizaCompleted(Me, New Eliminar_PolizaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Registro_Encabezado_Poliza", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Registro_Encabezado_Poliza(ByVal strEstacion As String, ByVal fecha As Date, ByVal strPoliza As String, ByVal strTipoPoliza As String, ByVal strFolioPoliza As String, ByVal strDescripcion As String, ByVal Cargos As Decimal, ByVal Abonos As Decimal, ByVal strUsuario As String) As String
            ' Cargos and Abonos are Decimal, so the amounts are sent as exact decimal values
            ' without binary floating-point rounding. The nine values follow the declared
            ' parameter order, so fecha must stay second and strUsuario last.
            Dim results() As Object = Me.Invoke("Registro_Encabezado_Poliza", New Object() {strEstacion, fecha, strPoliza, strTipoPoliza, strFolioPoliza, strDescripcion, Cargos, Abonos, strUsuario})
            ' Returns the service's String reply for the header registration.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Registro_Encabezado_PolizaAsync(ByVal strEstacion As String, ByVal fecha As Date, ByVal strPoliza As String, ByVal strTipoPoliza As String, ByVal strFolioPoliza As String, ByVal strDescripcion As String, ByVal Cargos As Decimal, ByVal Abonos As Decimal, ByVal strUsuario As String)
            ' Overload without userState that forwards to the full async version.
            Me.Registro_Encabezado_PolizaAsync(strEstacion, fecha, strPoliza, strTipoPoliza, strFolioPoliza, strDescripcion, Cargos, Abonos, strUsuario, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Registro_Encabezado_PolizaAsync(ByVal strEstacion As String, ByVal fecha As Date, ByVal strPoliza As String, ByVal strTipoPoliza As String, ByVal strFolioPoliza As String, ByVal strDescripcion As String, ByVal Cargos As Decimal, ByVal Abonos As Decimal, ByVal strUsuario As String, ByVal userState As Object)
            ' Lazily creates and caches the callback delegate.
            If (Me.Registro_Encabezado_PolizaOperationCompleted Is Nothing) Then
                Me.Registro_Encabezado_PolizaOperationCompleted = AddressOf Me.OnRegistro_Encabezado_PolizaOperationCompleted
            End If
            ' Sends the same nine values as the blocking call. Completion arrives through
            ' Registro_Encabezado_PolizaCompleted.
            Me.InvokeAsync("Registro_Encabezado_Poliza", New Object() {strEstacion, fecha, strPoliza, strTipoPoliza, strFolioPoliza, strDescripcion, Cargos, Abonos, strUsuario}, Me.Registro_Encabezado_PolizaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for Registro_Encabezado_Poliza.
        ''' </summary>
        Private Sub OnRegistro_Encabezado_PolizaOperationCompleted(ByVal arg As Object)
            ' Nothing is raised while the event has no subscribers.
            If (Not (Me.Registro_Encabezado_PolizaCompletedEvent) Is Nothing) Then
                ' Cast of the base class completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes results, error, cancellation and user state to the event handlers.
                RaiseEvent Registro_Encabezado_PolizaCompleted(Me, New Registro_Encabezado_PolizaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Registro_Detalle_Poliza", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Registro_Detalle_Poliza(ByVal strEstacion As String, ByVal fecha As Date, ByVal strPoliza As String, ByVal strTipoPoliza As String, ByVal strFolioPoliza As String, ByVal strcuenta As String, ByVal intPartida As Integer, ByVal strDescripcion As String, ByVal strReferencia As String, ByVal intCargo As Integer, ByVal dblImporte As Decimal, ByVal strTipoCodifi As String) As String
            ' Twelve values are sent positionally. intCargo is an Integer and dblImporte a
            ' Decimal, so swapping their places in the array would change which element each value
            ' is written to. strTipoCodifi must remain last.
            Dim results() As Object = Me.Invoke("Registro_Detalle_Poliza", New Object() {strEstacion, fecha, strPoliza, strTipoPoliza, strFolioPoliza, strcuenta, intPartida, strDescripcion, strReferencia, intCargo, dblImporte, strTipoCodifi})
            ' Returns the first result as a String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Registro_Detalle_PolizaAsync(ByVal strEstacion As String, ByVal fecha As Date, ByVal strPoliza As String, ByVal strTipoPoliza As String, ByVal strFolioPoliza As String, ByVal strcuenta As String, ByVal intPartida As Integer, ByVal strDescripcion As String, ByVal strReferencia As String, ByVal intCargo As Integer, ByVal dblImporte As Decimal, ByVal strTipoCodifi As String)
            ' Starts Registro_Detalle_Poliza asynchronously with no userState.
            Me.Registro_Detalle_PolizaAsync(strEstacion, fecha, strPoliza, strTipoPoliza, strFolioPoliza, strcuenta, intPartida, strDescripcion, strReferencia, intCargo, dblImporte, strTipoCodifi, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Registro_Detalle_PolizaAsync(ByVal strEstacion As String, ByVal fecha As Date, ByVal strPoliza As String, ByVal strTipoPoliza As String, ByVal strFolioPoliza As String, ByVal strcuenta As String, ByVal intPartida As Integer, ByVal strDescripcion As String, ByVal strReferencia As String, ByVal intCargo As Integer, ByVal dblImporte As Decimal, ByVal strTipoCodifi As String, ByVal userState As Object)
            ' Creates the completion delegate only once for this operation.
            If (Me.Registro_Detalle_PolizaOperationCompleted Is Nothing) Then
                Me.Registro_Detalle_PolizaOperationCompleted = AddressOf Me.OnRegistro_Detalle_PolizaOperationCompleted
            End If
            ' Queues the twelve values in the same order as the blocking call. The outcome arrives
            ' through Registro_Detalle_PolizaCompleted.
            Me.InvokeAsync("Registro_Detalle_Poliza", New Object() {strEstacion, fecha, strPoliza, strTipoPoliza, strFolioPoliza, strcuenta, intPartida, strDescripcion, strReferencia, intCargo, dblImporte, strTipoCodifi}, Me.Registro_Detalle_PolizaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for Registro_Detalle_Poliza.
        ''' </summary>
        Private Sub OnRegistro_Detalle_PolizaOperationCompleted(ByVal arg As Object)
            ' Skipped when no handler listens.
            If (Not (Me.Registro_Detalle_PolizaCompletedEvent) Is Nothing) Then
                ' Cast of the base class completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the operation's Completed event with the call's outcome.
                RaiseEvent Registro_Detalle_PolizaCompleted(Me, New Registro_Detalle_PolizaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Registro_Enlace_Poliza", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Registro_Enlace_Poliza(ByVal strEstacion As String, ByVal fecha As Date, ByVal strPoliza As String, ByVal strTipoPoliza As String) As String
            ' Sends four values: station, date, poliza and poliza type, in the order of the
            ' parameter list.
            Dim results() As Object = Me.Invoke("Registro_Enlace_Poliza", New Object() {strEstacion, fecha, strPoliza, strTipoPoliza})
            ' Returns the first result as a String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Registro_Enlace_PolizaAsync(ByVal strEstacion As String, ByVal fecha As Date, ByVal strPoliza As String, ByVal strTipoPoliza As String)
            ' Forwards to the full overload with Nothing as userState.
            Me.Registro_Enlace_PolizaAsync(strEstacion, fecha, strPoliza, strTipoPoliza, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Registro_Enlace_PolizaAsync(ByVal strEstacion As String, ByVal fecha As Date, ByVal strPoliza As String, ByVal strTipoPoliza As String, ByVal userState As Object)
            ' Lazily sets up the shared callback delegate.
            If (Me.Registro_Enlace_PolizaOperationCompleted Is Nothing) Then
                Me.Registro_Enlace_PolizaOperationCompleted = AddressOf Me.OnRegistro_Enlace_PolizaOperationCompleted
            End If
            ' Starts the call without blocking. Registro_Enlace_PolizaCompleted carries the
            ' outcome.
            Me.InvokeAsync("Registro_Enlace_Poliza", New Object() {strEstacion, fecha, strPoliza, strTipoPoliza}, Me.Registro_Enlace_PolizaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for Registro_Enlace_Poliza.
        ''' </summary>
        Private Sub OnRegistro_Enlace_PolizaOperationCompleted(ByVal arg As Object)
            ' Raises only when handlers exist.
            If (Not (Me.Registro_Enlace_PolizaCompletedEvent) Is Nothing) Then
                ' Cast of the base class completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds the event args from the completion data and raises the event.
                RaiseEvent Registro_Enlace_PolizaCompleted(Me, New Registro_Enlace_PolizaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Hands userState to the base class, which cancels the pending async call started with
            ' that same state object. Calls started through the overloads without a state pass
            ' Nothing.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Returns True only when the URL names the host localhost, compared without regard to
        ''' case, on a port of 1024 or higher. Every other URL returns False.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A Nothing reference, or the very String.Empty instance (Is compares references),
            ' returns False before any Uri is built.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' The Uri constructor throws UriFormatException for relative or malformed text, and
            ' that exception propagates to the caller.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' For example, localhost on port 8080 gives 8080 >= 1024 and a matching host, so True.
            ' Localhost on the default HTTP port 80 fails the port test and gives False. A host
            ' other than localhost on any port also gives False.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            ' Reached for every URL that fails either the port or the host test.
            Return false
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class clsqryEXVT4120_Sel_Rep_Facturas03
        
        ''' <summary>
        ''' Holds one row of invoice report data. XmlSerializer reads and writes each public
        ''' property as an XML element named exactly like the property, in the namespace set by
        ''' XmlTypeAttribute. The private fields are only storage, so renaming a property changes
        ''' the element name and stops it matching the service's XML.
        ''' </summary>
        Private intEmpresaField As Integer
        
        Private strEmpresaField As String
        
        Private strFechaField As String
        
        Private intTipoConsumoField As Integer
        
        Private strTipoConsumoField As String
        
        Private letraFolioField As String
        
        Private facturaField As String
        
        Private clienteField As String
        
        Private subtotalField As Decimal
        
        Private montoIVaField As Decimal
        
        Private totalField As Decimal
        
        Private saldoPendienteField As Decimal
        
        Private intEstatusField As String
        
        Private nombre_ReporteField As String
        
        Private nombre_EmpresaField As String
        
        Private nombre_EstacionField As String
        
        Private fecha_GeneracionField As String
        
        '''<remarks/>
        Public Property intEmpresa() As Integer
            Get
                ' Integer field. When its element is absent from the XML it stays at 0.
                Return Me.intEmpresaField
            End Get
            Set
                Me.intEmpresaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property strEmpresa() As String
            Get
                Return Me.strEmpresaField
            End Get
            Set
                Me.strEmpresaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property strFecha() As String
            Get
                ' strFecha is a String, so the date text passes through exactly as the service
                ' sends it and is never parsed.
                Return Me.strFechaField
            End Get
            Set
                Me.strFechaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property intTipoConsumo() As Integer
            Get
                Return Me.intTipoConsumoField
            End Get
            Set
                Me.intTipoConsumoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property strTipoConsumo() As String
            Get
                Return Me.strTipoConsumoField
            End Get
            Set
                Me.strTipoConsumoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LetraFolio() As String
            Get
                ' The XML element is named LetraFolio after the property, not after the lowercase
                ' backing field.
                Return Me.letraFolioField
            End Get
            Set
                Me.letraFolioField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Factura() As String
            Get
                Return Me.facturaField
            End Get
            Set
                Me.facturaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Cliente() As String
            Get
                Return Me.clienteField
            End Get
            Set
                Me.clienteField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Subtotal() As Decimal
            Get
                ' Subtotal, MontoIVa, Total and SaldoPendiente are Decimal, so amounts keep exact
                ' decimal digits.
                Return Me.subtotalField
            End Get
            Set
                Me.subtotalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MontoIVa() As Decimal
            Get
                Return Me.montoIVaField
            End Get
            Set
                Me.montoIVaField = value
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
        Public Property SaldoPendiente() As Decimal
            Get
                Return Me.saldoPendienteField
            End Get
            Set
                Me.saldoPendienteField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property intEstatus() As String
            Get
                ' Although prefixed int, intEstatus is declared as String, so it is written and
                ' read as text.
                Return Me.intEstatusField
            End Get
            Set
                Me.intEstatusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Nombre_Reporte() As String
            Get
                ' Plain text. It is Nothing when the element is missing.
                Return Me.nombre_ReporteField
            End Get
            Set
                Me.nombre_ReporteField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Nombre_Empresa() As String
            Get
                Return Me.nombre_EmpresaField
            End Get
            Set
                Me.nombre_EmpresaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Nombre_Estacion() As String
            Get
                Return Me.nombre_EstacionField
            End Get
            Set
                Me.nombre_EstacionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Fecha_Generacion() As String
            Get
                ' Fecha_Generacion is a String, like strFecha, so no date conversion happens on
                ' either side.
                Return Me.fecha_GeneracionField
            End Get
            Set
                Me.fecha_GeneracionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class clsqrySIO8_Rep_ListadoNotasCondensado
        
        ''' <summary>
        ''' Holds one row of a condensed notes report, serialized the same way, with one XML element
        ''' per public property. It mixes Integer identifiers, Decimal amounts and two Date values.
        ''' </summary>
        Private intempresaField As Integer
        
        Private strNomEmpField As String
        
        Private intEstacionField As Integer
        
        Private strNomEstField As String
        
        Private lngClienteField As Integer
        
        Private strnombreField As String
        
        Private dblTotalField As Decimal
        
        Private intTipoConsumoField As Integer
        
        Private strtipoNotaField As String
        
        Private intAreaField As Integer
        
        Private intDeptoField As Integer
        
        Private tipoNotaField As String
        
        Private consumosField As Decimal
        
        Private fuelomatField As Decimal
        
        Private ultragasField As Decimal
        
        Private fecha_inicialField As Date
        
        Private fecha_finalField As Date
        
        '''<remarks/>
        Public Property intempresa() As Integer
            Get
                ' Integer. It defaults to 0 when the element is missing.
                Return Me.intempresaField
            End Get
            Set
                Me.intempresaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property strNomEmp() As String
            Get
                Return Me.strNomEmpField
            End Get
            Set
                Me.strNomEmpField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property intEstacion() As Integer
            Get
                Return Me.intEstacionField
            End Get
            Set
                Me.intEstacionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property strNomEst() As String
            Get
                Return Me.strNomEstField
            End Get
            Set
                Me.strNomEstField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property lngCliente() As Integer
            Get
                ' Despite the lng prefix, lngCliente is a 32-bit Integer, so values outside the
                ' Integer range cannot be carried.
                Return Me.lngClienteField
            End Get
            Set
                Me.lngClienteField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property strnombre() As String
            Get
                Return Me.strnombreField
            End Get
            Set
                Me.strnombreField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property dblTotal() As Decimal
            Get
                ' dblTotal is Decimal despite its prefix, so totals are exact decimal values
                ' rather than Double.
                Return Me.dblTotalField
            End Get
            Set
                Me.dblTotalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property intTipoConsumo() As Integer
            Get
                Return Me.intTipoConsumoField
            End Get
            Set
                Me.intTipoConsumoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property strtipoNota() As String
            Get
                Return Me.strtipoNotaField
            End Get
            Set
                Me.strtipoNotaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property intArea() As Integer
            Get
                Return Me.intAreaField
            End Get
            Set
                Me.intAreaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property intDepto() As Integer
            Get
                Return Me.intDeptoField
            End Get
            Set
                Me.intDeptoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TipoNota() As String
            Get
                Return Me.tipoNotaField
            End Get
            Set
                Me.tipoNotaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Consumos() As Decimal
            Get
                ' Consumos, Fuelomat and Ultragas are Decimal amounts, each serialized as its own
                ' element.
                Return Me.consumosField
            End Get
            Set
                Me.consumosField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Fuelomat() As Decimal
            Get
                Return Me.fuelomatField
            End Get
            Set
                Me.fuelomatField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Ultragas() As Decimal
            Get
                Return Me.ultragasField
            End Get
            Set
                Me.ultragasField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Fecha_inicial() As Date
            Get
                ' Fecha_inicial is a Date value type. If the element is absent it stays at
                ' Date.MinValue rather than Nothing.
                Return Me.fecha_inicialField
            End Get
            Set
                Me.fecha_inicialField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Fecha_final() As Date
            Get
                ' Fecha_final behaves the same way and is Date.MinValue when not supplied.
                Return Me.fecha_finalField
            End Get
            Set
                Me.fecha_finalField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class clsReportePoliza
        
        ''' <summary>
        ''' Holds one line of a poliza report, serialized with one XML element per public property.
        ''' Unlike the Decimal amounts passed to Registro_Encabezado_Poliza and
        ''' Registro_Detalle_Poliza, the cargo and abono amounts here are Double.
        ''' </summary>
        Private intPeriodoField As Integer
        
        Private strPolizaField As String
        
        Private dtmFechaField As Date
        
        Private intPartidaField As Integer
        
        Private strCuentaField As String
        
        Private intTipoCuentaField As Integer
        
        Private strDescripcionField As String
        
        Private strReferenciaField As String
        
        Private dblCargoField As Double
        
        Private dblAbonoField As Double
        
        Private nombreReporteField As String
        
        Private estacionField As String
        
        '''<remarks/>
        Public Property intPeriodo() As Integer
            Get
                ' Integer period. It is 0 when the element is missing.
                Return Me.intPeriodoField
            End Get
            Set
                Me.intPeriodoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property strPoliza() As String
            Get
                Return Me.strPolizaField
            End Get
            Set
                Me.strPolizaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property dtmFecha() As Date
            Get
                ' Date value type, so it is Date.MinValue when the XML omits it.
                Return Me.dtmFechaField
            End Get
            Set
                Me.dtmFechaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property intPartida() As Integer
            Get
                Return Me.intPartidaField
            End Get
            Set
                Me.intPartidaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property strCuenta() As String
            Get
                Return Me.strCuentaField
            End Get
            Set
                Me.strCuentaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property intTipoCuenta() As Integer
            Get
                Return Me.intTipoCuentaField
            End Get
            Set
                Me.intTipoCuentaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property strDescripcion() As String
            Get
                Return Me.strDescripcionField
            End Get
            Set
                Me.strDescripcionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property strReferencia() As String
            Get
                Return Me.strReferenciaField
            End Get
            Set
                Me.strReferenciaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property dblCargo() As Double
            Get
                ' dblCargo is Double, so decimal fractions are binary approximations. For example,
                ' 0.1 + 0.2 yields 0.30000000000000004, which matters when summing cargos against
                ' abonos.
                Return Me.dblCargoField
            End Get
            Set
                Me.dblCargoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property dblAbono() As Double
            Get
                ' dblAbono is also Double, with the same rounding behaviour as dblCargo.
                Return Me.dblAbonoField
            End Get
            Set
                Me.dblAbonoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NombreReporte() As String
            Get
                Return Me.nombreReporteField
            End Get
            Set
                Me.nombreReporteField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Estacion() As String
            Get
                ' Estacion is plain text and Nothing when absent.
                Return Me.estacionField
            End Get
            Set
                Me.estacionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class clsTiposCuentas
        
        ''' <summary>
        ''' Holds one account-type record, serialized with one XML element per public property.
        ''' </summary>
        Private intTipoCuentaField As Integer
        
        Private strNombreField As String
        
        Private strCuentaField As String
        
        Private intTipoCuentaIVAField As Integer
        
        Private strEditablePolizaField As String
        
        '''<remarks/>
        Public Property intTipoCuenta() As Integer
            Get
                ' Integer. It defaults to 0 when the element is missing.
                Return Me.intTipoCuentaField
            End Get
            Set
                Me.intTipoCuentaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property strNombre() As String
            Get
                Return Me.strNombreField
            End Get
            Set
                Me.strNombreField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property strCuenta() As String
            Get
                Return Me.strCuentaField
            End Get
            Set
                Me.strCuentaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property intTipoCuentaIVA() As Integer
            Get
                ' intTipoCuentaIVA is a separate Integer from intTipoCuenta. Both are 0 when their
                ' elements are absent.
                Return Me.intTipoCuentaIVAField
            End Get
            Set
                Me.intTipoCuentaIVAField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property strEditablePoliza() As String
            Get
                ' strEditablePoliza is declared as String, so whatever the service sends arrives
                ' as text, with no Boolean conversion.
                Return Me.strEditablePolizaField
            End Get
            Set
                Me.strEditablePolizaField = value
            End Set
        End Property
    End Class
    
End Namespace

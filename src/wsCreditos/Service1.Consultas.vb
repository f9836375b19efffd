' Exposes a set of remote SOAP operations as client methods on the partial proxy class. Each
' operation comes in three forms: a blocking call, an async start (with or without user state),
' and a private completion callback. A blocking call packs its arguments into an object array in
' declared order, sends it through Invoke, and casts the first returned element to the declared
' type. The async form passes the same array to InvokeAsync with a delegate created on first use.
' When the request ends, that delegate repackages the outcome and raises the matching Completed
' event.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsCreditos
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/sp_Envio_Pendientes_2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function sp_Envio_Pendientes_2(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal Fecha As Date) As String
            ' The string must match this method's own name, because the base class uses it to find
            ' the SOAP metadata in the attribute above. Element n of the array is written as the
            ' nth child of the request wrapper, so it must follow the parameter list. Invoke
            ' blocks until the reply arrives and throws on a SOAP fault or transport failure, so
            ' no value reaches the next line in those cases.
            Dim results() As Object = Me.Invoke("sp_Envio_Pendientes_2", New Object() {Ip, Contraseña, usuario, Fecha})
            ' results(0) holds the operation's return value. A missing or nil response element
            ' arrives as Nothing, and CType passes that on to the caller unchanged.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub sp_Envio_Pendientes_2Async(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal Fecha As Date)
            ' Forwards with Nothing as userState, so handlers of the Completed event cannot tell
            ' calls made through this overload apart by UserState.
            Me.sp_Envio_Pendientes_2Async(Ip, Contraseña, usuario, Fecha, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub sp_Envio_Pendientes_2Async(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal Fecha As Date, ByVal userState As Object)
            ' The callback delegate is created once per proxy instance and then reused, so every
            ' later async call of this operation completes through the same method.
            If (Me.sp_Envio_Pendientes_2OperationCompleted Is Nothing) Then
                ' Without this assignment InvokeAsync would receive Nothing as its callback, and
                ' the Completed event would never fire.
                Me.sp_Envio_Pendientes_2OperationCompleted = AddressOf Me.Onsp_Envio_Pendientes_2OperationCompleted
            End If
            ' Returns immediately while the request runs in the background. userState is not sent
            ' to the server; it travels unchanged into the completion arguments.
            Me.InvokeAsync("sp_Envio_Pendientes_2", New Object() {Ip, Contraseña, usuario, Fecha}, Me.sp_Envio_Pendientes_2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The base class calls this when the request finishes, passing InvokeCompletedEventArgs
        ''' typed as Object.
        ''' </summary>
        Private Sub Onsp_Envio_Pendientes_2OperationCompleted(ByVal arg As Object)
            ' VB keeps the event's handler list in this hidden Event-suffixed field. When nothing
            ' has subscribed, the outcome, including any error, is discarded without notice.
            If (Not (Me.sp_Envio_Pendientes_2CompletedEvent) Is Nothing) Then
                ' Casts arg back so that its Results, Error, Cancelled and UserState can be read.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is the same array the blocking call gets from Invoke. Subscribers should
                ' check Error and Cancelled before using the result, because a failed call still
                ' arrives here.
                RaiseEvent sp_Envio_Pendientes_2Completed(Me, New sp_Envio_Pendientes_2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Transaccion_bitTransmitido_a_cero", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Transaccion_bitTransmitido_a_cero(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal ticket As Integer) As String
            ' Four values go out in the order Ip, Contraseña, usuario, ticket. The Integer ticket
            ' is serialized as a plain number element.
            Dim results() As Object = Me.Invoke("Transaccion_bitTransmitido_a_cero", New Object() {Ip, Contraseña, usuario, ticket})
            ' Only the String return value is read. Server-side failures surface as exceptions
            ' from Invoke, not as a special string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Transaccion_bitTransmitido_a_ceroAsync(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal ticket As Integer)
            ' Supplies Nothing for userState and otherwise passes every argument through
            ' unchanged.
            Me.Transaccion_bitTransmitido_a_ceroAsync(Ip, Contraseña, usuario, ticket, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Transaccion_bitTransmitido_a_ceroAsync(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal ticket As Integer, ByVal userState As Object)
            ' Lazy setup, so repeated async calls of this operation do not build a new delegate
            ' each time.
            If (Me.Transaccion_bitTransmitido_a_ceroOperationCompleted Is Nothing) Then
                ' Binds the delegate to this instance's handler, which raises the event on this
                ' same proxy.
                Me.Transaccion_bitTransmitido_a_ceroOperationCompleted = AddressOf Me.OnTransaccion_bitTransmitido_a_ceroOperationCompleted
            End If
            ' The argument array must list the same values in the same order as the blocking
            ' version, or the server receives them in the wrong elements.
            Me.InvokeAsync("Transaccion_bitTransmitido_a_cero", New Object() {Ip, Contraseña, usuario, ticket}, Me.Transaccion_bitTransmitido_a_ceroOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished Transaccion_bitTransmitido_a_ceroAsync call, whether the call
        ''' succeeded, failed or was cancelled.
        ''' </summary>
        Private Sub OnTransaccion_bitTransmitido_a_ceroOperationCompleted(ByVal arg As Object)
            ' Skips all work when no handler is attached, so errors from unobserved calls are
            ' never seen.
            If (Not (Me.Transaccion_bitTransmitido_a_ceroCompletedEvent) Is Nothing) Then
                ' The boxed argument is converted so that the completion details can be copied.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The sender is this proxy. The typed args wrap the raw results array, plus the
                ' error, the cancellation flag and the caller's userState.
                RaiseEvent Transaccion_bitTransmitido_a_ceroCompleted(Me, New Transaccion_bitTransmitido_a_ceroCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Transaccion_Acualiza_Datos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Transaccion_Acualiza_Datos(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal ticket As Integer, ByVal NoCliente As Integer, ByVal Clave As Integer, ByVal NoTarjeta As Integer) As String
            ' Seven values are sent in parameter order. The last four are Integers, so swapping
            ' two of them still compiles but sends wrong data.
            Dim results() As Object = Me.Invoke("Transaccion_Acualiza_Datos", New Object() {Ip, Contraseña, usuario, ticket, NoCliente, Clave, NoTarjeta})
            ' The String reply is returned as is; a nil reply becomes Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Transaccion_Acualiza_DatosAsync(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal ticket As Integer, ByVal NoCliente As Integer, ByVal Clave As Integer, ByVal NoTarjeta As Integer)
            ' Delegates to the eight-argument overload with no user state.
            Me.Transaccion_Acualiza_DatosAsync(Ip, Contraseña, usuario, ticket, NoCliente, Clave, NoTarjeta, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Transaccion_Acualiza_DatosAsync(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal ticket As Integer, ByVal NoCliente As Integer, ByVal Clave As Integer, ByVal NoTarjeta As Integer, ByVal userState As Object)
            ' Creates the completion delegate only on the first async call of this operation.
            If (Me.Transaccion_Acualiza_DatosOperationCompleted Is Nothing) Then
                ' Points the delegate at the private handler below.
                Me.Transaccion_Acualiza_DatosOperationCompleted = AddressOf Me.OnTransaccion_Acualiza_DatosOperationCompleted
            End If
            ' Carries the same seven-element array as the blocking call, plus the callback and
            ' userState.
            Me.InvokeAsync("Transaccion_Acualiza_Datos", New Object() {Ip, Contraseña, usuario, ticket, NoCliente, Clave, NoTarjeta}, Me.Transaccion_Acualiza_DatosOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for Transaccion_Acualiza_DatosAsync.
        ''' </summary>
        Private Sub OnTransaccion_Acualiza_DatosOperationCompleted(ByVal arg As Object)
            ' No subscriber means the reply, or the exception that ended the call, is dropped.
            If (Not (Me.Transaccion_Acualiza_DatosCompletedEvent) Is Nothing) Then
                ' Unboxes the base class's completion details.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event with the results array, error, cancellation flag and the
                ' userState the caller passed in.
                RaiseEvent Transaccion_Acualiza_DatosCompleted(Me, New Transaccion_Acualiza_DatosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_SucursalesClientes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Consulta_SucursalesClientes(ByVal strEstacion As String, ByVal lngCliente As Integer) As clsSucursalesClientes()
            ' strEstacion and lngCliente are the only request elements. The Integer goes out as a
            ' number, the String as text.
            Dim results() As Object = Me.Invoke("Consulta_SucursalesClientes", New Object() {strEstacion, lngCliente})
            ' The first result is cast to an array of clsSucursalesClientes. The deserializer may
            ' yield Nothing or an empty array when no items come back, so callers should handle
            ' both before indexing.
            Return CType(results(0),clsSucursalesClientes())
        End Function
        
        '''<remarks/>
        Public Overloads Sub Consulta_SucursalesClientesAsync(ByVal strEstacion As String, ByVal lngCliente As Integer)
            ' Same request with no user state attached.
            Me.Consulta_SucursalesClientesAsync(strEstacion, lngCliente, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Consulta_SucursalesClientesAsync(ByVal strEstacion As String, ByVal lngCliente As Integer, ByVal userState As Object)
            ' Delegate setup happens at most once per proxy instance.
            If (Me.Consulta_SucursalesClientesOperationCompleted Is Nothing) Then
                ' Assigned before InvokeAsync so the completion has a target.
                Me.Consulta_SucursalesClientesOperationCompleted = AddressOf Me.OnConsulta_SucursalesClientesOperationCompleted
            End If
            ' Returns before any data arrives; the array reaches subscribers later, through
            ' Consulta_SucursalesClientesCompleted.
            Me.InvokeAsync("Consulta_SucursalesClientes", New Object() {strEstacion, lngCliente}, Me.Consulta_SucursalesClientesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Invoked by the base class after the background request ends.
        ''' </summary>
        Private Sub OnConsulta_SucursalesClientesOperationCompleted(ByVal arg As Object)
            ' Without a subscriber the array is never read.
            If (Not (Me.Consulta_SucursalesClientesCompletedEvent) Is Nothing) Then
                ' The cast gives typed access to the completion details.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers receive the deserialized array inside the results, and must read
                ' Error first because a fault leaves no usable array.
                RaiseEvent Consulta_SucursalesClientesCompleted(Me, New Consulta_SucursalesClientesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_Clientes_Nombre", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Consulta_Clientes_Nombre(ByVal strEstacion As String, ByVal Nombre As String) As clsClientesNotas()
            ' Nombre is sent as text exactly as given; any matching rules live on the server.
            Dim results() As Object = Me.Invoke("Consulta_Clientes_Nombre", New Object() {strEstacion, Nombre})
            ' The reply is cast to clsClientesNotas(), the same element type that
            ' Consulta_ClienteNotas returns.
            Return CType(results(0),clsClientesNotas())
        End Function
        
        '''<remarks/>
        Public Overloads Sub Consulta_Clientes_NombreAsync(ByVal strEstacion As String, ByVal Nombre As String)
            ' Overload without userState; it forwards Nothing.
            Me.Consulta_Clientes_NombreAsync(strEstacion, Nombre, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Consulta_Clientes_NombreAsync(ByVal strEstacion As String, ByVal Nombre As String, ByVal userState As Object)
            ' The delegate field is Nothing until the first async call of this operation.
            If (Me.Consulta_Clientes_NombreOperationCompleted Is Nothing) Then
                ' Binds the handler once; later calls reuse it.
                Me.Consulta_Clientes_NombreOperationCompleted = AddressOf Me.OnConsulta_Clientes_NombreOperationCompleted
            End If
            ' Queues the request; the result comes back only through the Completed event.
            Me.InvokeAsync("Consulta_Clientes_Nombre", New Object() {strEstacion, Nombre}, Me.Consulta_Clientes_NombreOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for Consulta_Clientes_NombreAsync.
        ''' </summary>
        Private Sub OnConsulta_Clientes_NombreOperationCompleted(ByVal arg As Object)
            ' Raising only when handlers exist avoids building args nobody reads.
            If (Not (Me.Consulta_Clientes_NombreCompletedEvent) Is Nothing) Then
                ' arg carries Results, Error, Cancelled and UserState from the base class.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers match results to requests through UserState when several searches
                ' are in flight.
                RaiseEvent Consulta_Clientes_NombreCompleted(Me, New Consulta_Clientes_NombreCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_Estacion_Vales", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Consulta_Estacion_Vales(ByVal strEstacion As String, ByVal NoEstacion As String) As clsEstacionesVales()
            ' Both arguments are Strings, so NoEstacion is sent as text rather than a number.
            Dim results() As Object = Me.Invoke("Consulta_Estacion_Vales", New Object() {strEstacion, NoEstacion})
            ' Cast to clsEstacionesVales(), the same type that qrySIO8_Sel_ValesxDevengar returns,
            ' so both replies can be handled alike.
            Return CType(results(0),clsEstacionesVales())
        End Function
        
        '''<remarks/>
        Public Overloads Sub Consulta_Estacion_ValesAsync(ByVal strEstacion As String, ByVal NoEstacion As String)
            ' Passes Nothing as userState.
            Me.Consulta_Estacion_ValesAsync(strEstacion, NoEstacion, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Consulta_Estacion_ValesAsync(ByVal strEstacion As String, ByVal NoEstacion As String, ByVal userState As Object)
            ' One delegate per operation and per instance, created on demand.
            If (Me.Consulta_Estacion_ValesOperationCompleted Is Nothing) Then
                ' Connects completion to the handler below.
                Me.Consulta_Estacion_ValesOperationCompleted = AddressOf Me.OnConsulta_Estacion_ValesOperationCompleted
            End If
            ' The two Strings are sent in declared order; swapping them compiles silently but
            ' changes the query.
            Me.InvokeAsync("Consulta_Estacion_Vales", New Object() {strEstacion, NoEstacion}, Me.Consulta_Estacion_ValesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handler for the end of Consulta_Estacion_ValesAsync.
        ''' </summary>
        Private Sub OnConsulta_Estacion_ValesOperationCompleted(ByVal arg As Object)
            ' Checks for subscribers before doing any work.
            If (Not (Me.Consulta_Estacion_ValesCompletedEvent) Is Nothing) Then
                ' Recovers the typed completion details.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the outcome for subscribers to Consulta_Estacion_ValesCompleted.
                RaiseEvent Consulta_Estacion_ValesCompleted(Me, New Consulta_Estacion_ValesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qrySIO8_Sel_ValesxDevengar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qrySIO8_Sel_ValesxDevengar(ByVal strEstacion As String, ByVal Vale_Estacion As String, ByVal Vale_Valor As String, ByVal Vale_Folio As String) As clsEstacionesVales()
            ' All four inputs, including Vale_Valor, are sent as text. Their format is whatever
            ' the caller supplies, with no conversion here.
            Dim results() As Object = Me.Invoke("qrySIO8_Sel_ValesxDevengar", New Object() {strEstacion, Vale_Estacion, Vale_Valor, Vale_Folio})
            ' The reply is cast to an array of clsEstacionesVales.
            Return CType(results(0),clsEstacionesVales())
        End Function
        
        '''<remarks/>
        Public Overloads Sub qrySIO8_Sel_ValesxDevengarAsync(ByVal strEstacion As String, ByVal Vale_Estacion As String, ByVal Vale_Valor As String, ByVal Vale_Folio As String)
            ' Forwards all four Strings with no user state.
            Me.qrySIO8_Sel_ValesxDevengarAsync(strEstacion, Vale_Estacion, Vale_Valor, Vale_Folio, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub qrySIO8_Sel_ValesxDevengarAsync(ByVal strEstacion As String, ByVal Vale_Estacion As String, ByVal Vale_Valor As String, ByVal Vale_Folio As String, ByVal userState As Object)
            ' Creates the delegate only if no earlier async call of this operation has done so.
            If (Me.qrySIO8_Sel_ValesxDevengarOperationCompleted Is Nothing) Then
                ' The handler runs later, when the request completes.
                Me.qrySIO8_Sel_ValesxDevengarOperationCompleted = AddressOf Me.OnqrySIO8_Sel_ValesxDevengarOperationCompleted
            End If
            ' The same four-element array as the synchronous call, in the same order.
            Me.InvokeAsync("qrySIO8_Sel_ValesxDevengar", New Object() {strEstacion, Vale_Estacion, Vale_Valor, Vale_Folio}, Me.qrySIO8_Sel_ValesxDevengarOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for qrySIO8_Sel_ValesxDevengarAsync.
        ''' </summary>
        Private Sub OnqrySIO8_Sel_ValesxDevengarOperationCompleted(ByVal arg As Object)
            ' An unobserved completion is ignored, errors included.
            If (Not (Me.qrySIO8_Sel_ValesxDevengarCompletedEvent) Is Nothing) Then
                ' Unboxes the InvokeCompletedEventArgs supplied by the base class.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the results, error, cancellation flag and userState on in typed event
                ' args.
                RaiseEvent qrySIO8_Sel_ValesxDevengarCompleted(Me, New qrySIO8_Sel_ValesxDevengarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_ClienteNotas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Consulta_ClienteNotas(ByVal strEstacion As String, ByVal lngCliente As Integer) As clsClientesNotas()
            ' lngCliente is an Integer, so the client number is sent as a numeric element.
            Dim results() As Object = Me.Invoke("Consulta_ClienteNotas", New Object() {strEstacion, lngCliente})
            ' Returns the clsClientesNotas array, or Nothing when the reply carries none.
            Return CType(results(0),clsClientesNotas())
        End Function
        
        '''<remarks/>
        Public Overloads Sub Consulta_ClienteNotasAsync(ByVal strEstacion As String, ByVal lngCliente As Integer)
            ' Forwards with a Nothing userState.
            Me.Consulta_ClienteNotasAsync(strEstacion, lngCliente, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Consulta_ClienteNotasAsync(ByVal strEstacion As String, ByVal lngCliente As Integer, ByVal userState As Object)
            ' Lazy creation; the field keeps the delegate for the life of the proxy.
            If (Me.Consulta_ClienteNotasOperationCompleted Is Nothing) Then
                ' Targets the private completion handler.
                Me.Consulta_ClienteNotasOperationCompleted = AddressOf Me.OnConsulta_ClienteNotasOperationCompleted
            End If
            ' Starts the call in the background with the two-element argument array.
            Me.InvokeAsync("Consulta_ClienteNotas", New Object() {strEstacion, lngCliente}, Me.Consulta_ClienteNotasOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when Consulta_ClienteNotasAsync finishes in any way.
        ''' </summary>
        Private Sub OnConsulta_ClienteNotasOperationCompleted(ByVal arg As Object)
            ' Does nothing when no handler is attached.
            If (Not (Me.Consulta_ClienteNotasCompletedEvent) Is Nothing) Then
                ' The cast exposes the completion fields.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises Consulta_ClienteNotasCompleted with this proxy as sender.
                RaiseEvent Consulta_ClienteNotasCompleted(Me, New Consulta_ClienteNotasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_Poliza_VentaCombustible", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Consulta_Poliza_VentaCombustible(ByVal strEstacion As String, ByVal fecha As Date) As clsVentaCombustible()
            ' The Date is serialized as a full date-time value, so any time part in fecha is sent
            ' too.
            Dim results() As Object = Me.Invoke("Consulta_Poliza_VentaCombustible", New Object() {strEstacion, fecha})
            ' Cast to clsVentaCombustible(); a mismatched reply throws InvalidCastException here.
            Return CType(results(0),clsVentaCombustible())
        End Function
        
        '''<remarks/>
        Public Overloads Sub Consulta_Poliza_VentaCombustibleAsync(ByVal strEstacion As String, ByVal fecha As Date)
            ' Same request with no user state.
            Me.Consulta_Poliza_VentaCombustibleAsync(strEstacion, fecha, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Consulta_Poliza_VentaCombustibleAsync(ByVal strEstacion As String, ByVal fecha As Date, ByVal userState As Object)
            ' The delegate is built on the first async request only.
            If (Me.Consulta_Poliza_VentaCombustibleOperationCompleted Is Nothing) Then
                ' Bound once; later requests reuse it.
                Me.Consulta_Poliza_VentaCombustibleOperationCompleted = AddressOf Me.OnConsulta_Poliza_VentaCombustibleOperationCompleted
            End If
            ' fecha travels with strEstacion in the order the server expects.
            Me.InvokeAsync("Consulta_Poliza_VentaCombustible", New Object() {strEstacion, fecha}, Me.Consulta_Poliza_VentaCombustibleOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for Consulta_Poliza_VentaCombustibleAsync.
        ''' </summary>
        Private Sub OnConsulta_Poliza_VentaCombustibleOperationCompleted(ByVal arg As Object)
            ' Skipped entirely when no one listens.
            If (Not (Me.Consulta_Poliza_VentaCombustibleCompletedEvent) Is Nothing) Then
                ' Casts the boxed completion details.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Delivers the outcome through Consulta_Poliza_VentaCombustibleCompleted.
                RaiseEvent Consulta_Poliza_VentaCombustibleCompleted(Me, New Consulta_Poliza_VentaCombustibleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_Depositos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Consulta_Depositos(ByVal strEstacion As String, ByVal fecha As Date) As clsDepositosCapturados()
            ' Same argument shape as Consulta_Poliza_VentaCombustible: a station string and a
            ' Date.
            Dim results() As Object = Me.Invoke("Consulta_Depositos", New Object() {strEstacion, fecha})
            ' Returns clsDepositosCapturados items; callers should expect Nothing as well as an
            ' empty array.
            Return CType(results(0),clsDepositosCapturados())
        End Function
        
        '''<remarks/>
        Public Overloads Sub Consulta_DepositosAsync(ByVal strEstacion As String, ByVal fecha As Date)
            ' Forwards with Nothing as userState.
            Me.Consulta_DepositosAsync(strEstacion, fecha, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Consulta_DepositosAsync(ByVal strEstacion As String, ByVal fecha As Date, ByVal userState As Object)
            ' Creates the completion delegate on first use.
            If (Me.Consulta_DepositosOperationCompleted Is Nothing) Then
                ' Hooks the handler below.
                Me.Consulta_DepositosOperationCompleted = AddressOf Me.OnConsulta_DepositosOperationCompleted
            End If
            ' Non-blocking; the result arrives later, in Consulta_DepositosCompleted.
            Me.InvokeAsync("Consulta_Depositos", New Object() {strEstacion, fecha}, Me.Consulta_DepositosOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the deposits query finishes.
        ''' </summary>
        Private Sub OnConsulta_DepositosOperationCompleted(ByVal arg As Object)
            ' Without subscribers the reply is discarded.
            If (Not (Me.Consulta_DepositosCompletedEvent) Is Nothing) Then
                ' Typed view of the base class's completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies the results, error, cancellation flag and userState into the event args.
                RaiseEvent Consulta_DepositosCompleted(Me, New Consulta_DepositosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Poliza_Capturada", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Poliza_Capturada(ByVal strEstacion As String, ByVal fecha As Date, ByVal strTipo As String) As clsPoliza()
            ' Three request elements: station, date and strTipo, in that order.
            Dim results() As Object = Me.Invoke("Poliza_Capturada", New Object() {strEstacion, fecha, strTipo})
            ' The reply is cast to an array of clsPoliza.
            Return CType(results(0),clsPoliza())
        End Function
        
        '''<remarks/>
        Public Overloads Sub Poliza_CapturadaAsync(ByVal strEstacion As String, ByVal fecha As Date, ByVal strTipo As String)
            ' Overload that adds a Nothing userState.
            Me.Poliza_CapturadaAsync(strEstacion, fecha, strTipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Poliza_CapturadaAsync(ByVal strEstacion As String, ByVal fecha As Date, ByVal strTipo As String, ByVal userState As Object)
            ' The delegate is created once per instance.
            If (Me.Poliza_CapturadaOperationCompleted Is Nothing) Then
                ' Assigned before the first InvokeAsync uses it.
                Me.Poliza_CapturadaOperationCompleted = AddressOf Me.OnPoliza_CapturadaOperationCompleted
            End If
            ' Starts the three-argument request without waiting.
            Me.InvokeAsync("Poliza_Capturada", New Object() {strEstacion, fecha, strTipo}, Me.Poliza_CapturadaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for Poliza_CapturadaAsync.
        ''' </summary>
        Private Sub OnPoliza_CapturadaOperationCompleted(ByVal arg As Object)
            ' Raises nothing when no handlers are attached.
            If (Not (Me.Poliza_CapturadaCompletedEvent) Is Nothing) Then
                ' Unboxes the completion details.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands the wrapped outcome to subscribers.
                RaiseEvent Poliza_CapturadaCompleted(Me, New Poliza_CapturadaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Precios_Transmitidos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Precios_Transmitidos(ByVal strEstacion As String, ByVal intEstacion As Integer, ByVal intempresa As Integer, ByVal fecha As Date) As clsValidaPreciosActualizados()
            ' Two Strings and two Integers are interleaved here. Keep this order matched to the
            ' parameter list, since intEstacion and intempresa are both Integers and a swap would
            ' go unnoticed at compile time.
            Dim results() As Object = Me.Invoke("Precios_Transmitidos", New Object() {strEstacion, intEstacion, intempresa, fecha})
            ' Returns clsValidaPreciosActualizados items from the first result slot.
            Return CType(results(0),clsValidaPreciosActualizados())
        End Function
        
        '''<remarks/>
        Public Overloads Sub Precios_TransmitidosAsync(ByVal strEstacion As String, ByVal intEstacion As Integer, ByVal intempresa As Integer, ByVal fecha As Date)
            ' Forwards all four arguments with no userState.
            Me.Precios_TransmitidosAsync(strEstacion, intEstacion, intempresa, fecha, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Precios_TransmitidosAsync(ByVal strEstacion As String, ByVal intEstacion As Integer, ByVal intempresa As Integer, ByVal fecha As Date, ByVal userState As Object)
            ' Creates the delegate the first time this operation runs asynchronously.
            If (Me.Precios_TransmitidosOperationCompleted Is Nothing) Then
                ' Binds completion to this instance's handler.
                Me.Precios_TransmitidosOperationCompleted = AddressOf Me.OnPrecios_TransmitidosOperationCompleted
            End If
            ' Uses the same four-element order as the blocking call.
            Me.InvokeAsync("Precios_Transmitidos", New Object() {strEstacion, intEstacion, intempresa, fecha}, Me.Precios_TransmitidosOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs after Precios_TransmitidosAsync finishes.
        ''' </summary>
        Private Sub OnPrecios_TransmitidosOperationCompleted(ByVal arg As Object)
            ' An unsubscribed event means the outcome is dropped.
            If (Not (Me.Precios_TransmitidosCompletedEvent) Is Nothing) Then
                ' Gives typed access to the completion details.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises Precios_TransmitidosCompleted with the wrapped outcome.
                RaiseEvent Precios_TransmitidosCompleted(Me, New Precios_TransmitidosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qrySIO8_EXVT4130_Sel_Rep_ValesDet", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qrySIO8_EXVT4130_Sel_Rep_ValesDet(ByVal Estacion As String, ByVal Fecha As Date, ByVal nombre_estacion As String, ByVal fechas As String) As clsValesDelMes()
            ' Sends both a Date (Fecha) and a String (fechas). The Date goes out as a date-time
            ' value, while fechas is sent as raw text with no formatting applied here.
            Dim results() As Object = Me.Invoke("qrySIO8_EXVT4130_Sel_Rep_ValesDet", New Object() {Estacion, Fecha, nombre_estacion, fechas})
            ' The result is cast to an array of clsValesDelMes.
            Return CType(results(0),clsValesDelMes())
        End Function
        
        '''<remarks/>
        Public Overloads Sub qrySIO8_EXVT4130_Sel_Rep_ValesDetAsync(ByVal Estacion As String, ByVal Fecha As Date, ByVal nombre_estacion As String, ByVal fechas As String)
            ' Calls the overload that also takes userState, passing Nothing.
            Me.qrySIO8_EXVT4130_Sel_Rep_ValesDetAsync(Estacion, Fecha, nombre_estacion, fechas, Nothing)
        End Sub
        
    End Class
    
End Namespace

' Calls a SOAP web service that looks up policy, transaction and ticket records and starts
' server-side transaction jobs, offering each remote operation as a blocking method and as an
' event-based asynchronous pair. A blocking call passes the operation name and an ordered argument
' array to the inherited Invoke, which sends a document/literal wrapped request in the tempuri.org
' namespace and returns the decoded outputs; element zero is then cast to the declared result
' type. An asynchronous call first stores a completion delegate in a per-operation field, then
' hands the same arguments to InvokeAsync. When the exchange ends, the matching
' On...OperationCompleted method wraps the InvokeCompletedEventArgs in an operation-specific args
' object and raises that operation's Completed event. Apart from the inherited protocol settings,
' these methods touch only the cached delegates and the event fields.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsCreditos
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion callback for the asynchronous Consulta_PolizasCapturadas_Conciliacion call.
        ''' InvokeAsync posts it back with the raw completion data once the exchange succeeds, fails
        ''' or is cancelled, on the synchronization context that was current when the call started.
        ''' </summary>
        Private Sub OnConsulta_PolizasCapturadas_ConciliacionOperationCompleted(ByVal arg As Object)
            ' Tests the field Visual Basic creates for the Completed event. When no handler is
            ' attached, the result, any error and the cancellation flag are all dropped without
            ' notice.
            If (Not (Me.Consulta_PolizasCapturadas_ConciliacionCompletedEvent) Is Nothing) Then
                ' The callback delegate takes Object, so the cast is needed to reach the typed
                ' completion members that InvokeAsync supplies.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results holds the decoded outputs and Error holds the exception when the call
                ' failed. Cancelled is set after the base class CancelAsync, and UserState is the
                ' token given to the Async overload, which lets handlers tell concurrent calls
                ' apart.
                RaiseEvent Consulta_PolizasCapturadas_ConciliacionCompleted(Me, New Consulta_PolizasCapturadas_ConciliacionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The first string is the SOAPAction header value. Literal plus Wrapped sends the
        ''' parameters as child elements of one element named after the operation, so the URI, the
        ''' parameter names and their order must match the server's contract, or the server cannot
        ''' match the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_PolizasCapturadas_Conciliacion_V2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Consulta_PolizasCapturadas_Conciliacion_V2(ByVal strEstacion As String, ByVal Poliza As String, ByVal Fecha_inicial As Date, ByVal Fecha_final As Date) As clsPolizasCapturadas()
            ' Invoke finds this method by the name string, reading its attributes and parameters,
            ' so the literal must equal the method's own name. The array must follow the parameter
            ' list in order, because values are paired with parameter names by position. For
            ' example, strEstacion, Poliza and two dates go out as four elements in exactly that
            ' order. The call blocks the calling thread until the response arrives or the
            ' inherited Timeout elapses, and a SOAP fault or transport failure is thrown here.
            Dim results() As Object = Me.Invoke("Consulta_PolizasCapturadas_Conciliacion_V2", New Object() {strEstacion, Poliza, Fecha_inicial, Fecha_final})
            ' The wrapped response's return value is element zero. If the server sends no return
            ' element it arrives as Nothing, so callers must test for Nothing as well as for an
            ' empty array.
            Return CType(results(0),clsPolizasCapturadas())
        End Function
        
        ''' <summary>
        ''' Starts the call with no user state, so the handler receives Nothing in UserState and
        ''' cannot tell this call from another started the same way.
        ''' </summary>
        Public Overloads Sub Consulta_PolizasCapturadas_Conciliacion_V2Async(ByVal strEstacion As String, ByVal Poliza As String, ByVal Fecha_inicial As Date, ByVal Fecha_final As Date)
            Me.Consulta_PolizasCapturadas_Conciliacion_V2Async(strEstacion, Poliza, Fecha_inicial, Fecha_final, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once. The outcome reaches the caller only through the V2 Completed event
        ''' raised by the handler below, and a failure is reported in the event arguments instead of
        ''' being thrown here.
        ''' </summary>
        Public Overloads Sub Consulta_PolizasCapturadas_Conciliacion_V2Async(ByVal strEstacion As String, ByVal Poliza As String, ByVal Fecha_inicial As Date, ByVal Fecha_final As Date, ByVal userState As Object)
            ' The delegate is created on first use and then kept, so later calls reuse one
            ' instance instead of building a new one per request.
            If (Me.Consulta_PolizasCapturadas_Conciliacion_V2OperationCompleted Is Nothing) Then
                Me.Consulta_PolizasCapturadas_Conciliacion_V2OperationCompleted = AddressOf Me.OnConsulta_PolizasCapturadas_Conciliacion_V2OperationCompleted
            End If
            ' Uses the same name and argument order as the blocking Invoke above. The cached
            ' delegate is what routes this response to the V2 completion handler and not to
            ' another operation's handler.
            Me.InvokeAsync("Consulta_PolizasCapturadas_Conciliacion_V2", New Object() {strEstacion, Poliza, Fecha_inicial, Fecha_final}, Me.Consulta_PolizasCapturadas_Conciliacion_V2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Builds the V2 event arguments from the raw completion data. Reading and casting the
        ''' typed result is left to whoever subscribes.
        ''' </summary>
        Private Sub OnConsulta_PolizasCapturadas_Conciliacion_V2OperationCompleted(ByVal arg As Object)
            If (Not (Me.Consulta_PolizasCapturadas_Conciliacion_V2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Consulta_PolizasCapturadas_Conciliacion_V2Completed(Me, New Consulta_PolizasCapturadas_Conciliacion_V2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Has the same parameter shape and clsPolizasCapturadas result type as the V2 conciliation
        ''' call, but the separate action URI routes it to a different server operation. Identical
        ''' signatures therefore do not make the two interchangeable.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_PolizaVales_Microsip", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Consulta_PolizaVales_Microsip(ByVal strEstacion As String, ByVal Poliza As String, ByVal Fecha_inicial As Date, ByVal Fecha_final As Date) As clsPolizasCapturadas()
            ' Fecha_inicial and Fecha_final go out as xs:dateTime values, time of day included.
            ' Nothing here checks that the start precedes the end, so any range rule belongs to
            ' the server.
            Dim results() As Object = Me.Invoke("Consulta_PolizaVales_Microsip", New Object() {strEstacion, Poliza, Fecha_inicial, Fecha_final})
            Return CType(results(0),clsPolizasCapturadas())
        End Function
        
        ''' <summary>
        ''' Forwards to the overload below with Nothing as the state token.
        ''' </summary>
        Public Overloads Sub Consulta_PolizaVales_MicrosipAsync(ByVal strEstacion As String, ByVal Poliza As String, ByVal Fecha_inicial As Date, ByVal Fecha_final As Date)
            Me.Consulta_PolizaVales_MicrosipAsync(strEstacion, Poliza, Fecha_inicial, Fecha_final, Nothing)
        End Sub
        
        Public Overloads Sub Consulta_PolizaVales_MicrosipAsync(ByVal strEstacion As String, ByVal Poliza As String, ByVal Fecha_inicial As Date, ByVal Fecha_final As Date, ByVal userState As Object)
            ' Lazy setup mirrors the other operations. This field is used only by the Microsip
            ' call, so the pending calls of different operations never share a callback.
            If (Me.Consulta_PolizaVales_MicrosipOperationCompleted Is Nothing) Then
                Me.Consulta_PolizaVales_MicrosipOperationCompleted = AddressOf Me.OnConsulta_PolizaVales_MicrosipOperationCompleted
            End If
            Me.InvokeAsync("Consulta_PolizaVales_Microsip", New Object() {strEstacion, Poliza, Fecha_inicial, Fecha_final}, Me.Consulta_PolizaVales_MicrosipOperationCompleted, userState)
        End Sub
        
        Private Sub OnConsulta_PolizaVales_MicrosipOperationCompleted(ByVal arg As Object)
            ' A call that ends while nobody is subscribed to the Microsip event is silently
            ' discarded.
            If (Not (Me.Consulta_PolizaVales_MicrosipCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Consulta_PolizaVales_MicrosipCompleted(Me, New Consulta_PolizaVales_MicrosipCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Seven-argument query. transaccion is Decimal and is sent as xs:decimal, so a transaction
        ''' number keeps exact digits. accion, NoCliente, Clave and Tarjeta are sent as xs:int.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_Transaccion_SD", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Consulta_Transaccion_SD(ByVal strEstacion As String, ByVal Fecha As Date, ByVal transaccion As Decimal, ByVal accion As Integer, ByVal NoCliente As Integer, ByVal Clave As Integer, ByVal Tarjeta As Integer) As clsTransacciones()
            ' The order is strEstacion, Fecha, transaccion, accion, NoCliente, Clave, Tarjeta.
            ' Swapping two Integer values would still serialize without error, but each would
            ' travel under the other's element name.
            Dim results() As Object = Me.Invoke("Consulta_Transaccion_SD", New Object() {strEstacion, Fecha, transaccion, accion, NoCliente, Clave, Tarjeta})
            ' Returns clsTransacciones(), a different element type from the clsTransaccion()
            ' returned by Busca_Transaccion.
            Return CType(results(0),clsTransacciones())
        End Function
        
        Public Overloads Sub Consulta_Transaccion_SDAsync(ByVal strEstacion As String, ByVal Fecha As Date, ByVal transaccion As Decimal, ByVal accion As Integer, ByVal NoCliente As Integer, ByVal Clave As Integer, ByVal Tarjeta As Integer)
            Me.Consulta_Transaccion_SDAsync(strEstacion, Fecha, transaccion, accion, NoCliente, Clave, Tarjeta, Nothing)
        End Sub
        
        ''' <summary>
        ''' The base class holds userState only until completion and then returns it in the event
        ''' arguments. Giving each concurrent call its own object lets CancelAsync target one
        ''' specific call.
        ''' </summary>
        Public Overloads Sub Consulta_Transaccion_SDAsync(ByVal strEstacion As String, ByVal Fecha As Date, ByVal transaccion As Decimal, ByVal accion As Integer, ByVal NoCliente As Integer, ByVal Clave As Integer, ByVal Tarjeta As Integer, ByVal userState As Object)
            If (Me.Consulta_Transaccion_SDOperationCompleted Is Nothing) Then
                Me.Consulta_Transaccion_SDOperationCompleted = AddressOf Me.OnConsulta_Transaccion_SDOperationCompleted
            End If
            ' Only this eight-parameter overload starts the request; the seven-parameter one just
            ' forwards with Nothing as the state.
            Me.InvokeAsync("Consulta_Transaccion_SD", New Object() {strEstacion, Fecha, transaccion, accion, NoCliente, Clave, Tarjeta}, Me.Consulta_Transaccion_SDOperationCompleted, userState)
        End Sub
        
        Private Sub OnConsulta_Transaccion_SDOperationCompleted(ByVal arg As Object)
            If (Not (Me.Consulta_Transaccion_SDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Consulta_Transaccion_SDCompleted(Me, New Consulta_Transaccion_SDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Ip, Contraseña and usuario are sent as ordinary body elements next to the ticket number.
        ''' This proxy only passes them through, and the server decides what they select.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketConsumo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TicketConsumo(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal ticket As Integer) As clsTicketDatos()
            ' ticket is an Integer and goes out as xs:int, so a value beyond Int32 range cannot be
            ' expressed by this signature.
            Dim results() As Object = Me.Invoke("TicketConsumo", New Object() {Ip, Contraseña, usuario, ticket})
            ' Each clsTicketDatos element comes from one repeated element in the response. An
            ' empty list yields a zero-length array, while a missing one yields Nothing.
            Return CType(results(0),clsTicketDatos())
        End Function
        
        Public Overloads Sub TicketConsumoAsync(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal ticket As Integer)
            Me.TicketConsumoAsync(Ip, Contraseña, usuario, ticket, Nothing)
        End Sub
        
        ''' <summary>
        ''' As with the other operations, a handler attached after the call starts is still invoked,
        ''' because the event field is read only when the completion arrives.
        ''' </summary>
        Public Overloads Sub TicketConsumoAsync(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal ticket As Integer, ByVal userState As Object)
            If (Me.TicketConsumoOperationCompleted Is Nothing) Then
                Me.TicketConsumoOperationCompleted = AddressOf Me.OnTicketConsumoOperationCompleted
            End If
            Me.InvokeAsync("TicketConsumo", New Object() {Ip, Contraseña, usuario, ticket}, Me.TicketConsumoOperationCompleted, userState)
        End Sub
        
        Private Sub OnTicketConsumoOperationCompleted(ByVal arg As Object)
            If (Not (Me.TicketConsumoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent TicketConsumoCompleted(Me, New TicketConsumoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns one String instead of an array. The text of the response's return element is
        ''' handed back unchanged, with no parsing of status or error codes here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/sp_InsertaTransaccJob_UGSQL_APP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function sp_InsertaTransaccJob_UGSQL_APP(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String) As String
            ' Three-value payload with no ticket or date. The same three leading values also begin
            ' TicketConsumo, Busca_Transaccion and the date-based job calls.
            Dim results() As Object = Me.Invoke("sp_InsertaTransaccJob_UGSQL_APP", New Object() {Ip, Contraseña, usuario})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub sp_InsertaTransaccJob_UGSQL_APPAsync(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String)
            Me.sp_InsertaTransaccJob_UGSQL_APPAsync(Ip, Contraseña, usuario, Nothing)
        End Sub
        
        ''' <summary>
        ''' The String result reaches the subscriber through the event arguments, so an asynchronous
        ''' caller sees the job's reply only by handling sp_InsertaTransaccJob_UGSQL_APPCompleted.
        ''' </summary>
        Public Overloads Sub sp_InsertaTransaccJob_UGSQL_APPAsync(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal userState As Object)
            If (Me.sp_InsertaTransaccJob_UGSQL_APPOperationCompleted Is Nothing) Then
                Me.sp_InsertaTransaccJob_UGSQL_APPOperationCompleted = AddressOf Me.Onsp_InsertaTransaccJob_UGSQL_APPOperationCompleted
            End If
            Me.InvokeAsync("sp_InsertaTransaccJob_UGSQL_APP", New Object() {Ip, Contraseña, usuario}, Me.sp_InsertaTransaccJob_UGSQL_APPOperationCompleted, userState)
        End Sub
        
        Private Sub Onsp_InsertaTransaccJob_UGSQL_APPOperationCompleted(ByVal arg As Object)
            If (Not (Me.sp_InsertaTransaccJob_UGSQL_APPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent sp_InsertaTransaccJob_UGSQL_APPCompleted(Me, New sp_InsertaTransaccJob_UGSQL_APPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Mirrors sp_InsertaTransaccJob_UGSQL_APP with the name segments reversed. Because the
        ''' signatures are identical, a mistyped name string would still compile and call the wrong
        ''' server operation, so the action URI and the Invoke name must change together.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/sp_InsertaTransaccJob_APP_UGSQL", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function sp_InsertaTransaccJob_APP_UGSQL(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String) As String
            ' Uses the same three values in the same order as its mirror; only the operation name
            ' differs.
            Dim results() As Object = Me.Invoke("sp_InsertaTransaccJob_APP_UGSQL", New Object() {Ip, Contraseña, usuario})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub sp_InsertaTransaccJob_APP_UGSQLAsync(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String)
            Me.sp_InsertaTransaccJob_APP_UGSQLAsync(Ip, Contraseña, usuario, Nothing)
        End Sub
        
        ''' <summary>
        ''' Keeps its own cached delegate, separate from the mirror operation's, so the two jobs can
        ''' run asynchronously at the same time and still raise their own events.
        ''' </summary>
        Public Overloads Sub sp_InsertaTransaccJob_APP_UGSQLAsync(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal userState As Object)
            If (Me.sp_InsertaTransaccJob_APP_UGSQLOperationCompleted Is Nothing) Then
                Me.sp_InsertaTransaccJob_APP_UGSQLOperationCompleted = AddressOf Me.Onsp_InsertaTransaccJob_APP_UGSQLOperationCompleted
            End If
            Me.InvokeAsync("sp_InsertaTransaccJob_APP_UGSQL", New Object() {Ip, Contraseña, usuario}, Me.sp_InsertaTransaccJob_APP_UGSQLOperationCompleted, userState)
        End Sub
        
        Private Sub Onsp_InsertaTransaccJob_APP_UGSQLOperationCompleted(ByVal arg As Object)
            If (Not (Me.sp_InsertaTransaccJob_APP_UGSQLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent sp_InsertaTransaccJob_APP_UGSQLCompleted(Me, New sp_InsertaTransaccJob_APP_UGSQLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same four values as TicketConsumo but returns clsTransaccion() instead of
        ''' clsTicketDatos(), so the two are distinct operations despite equal inputs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Busca_Transaccion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Busca_Transaccion(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal ticket As Integer) As clsTransaccion()
            Dim results() As Object = Me.Invoke("Busca_Transaccion", New Object() {Ip, Contraseña, usuario, ticket})
            ' Every element the server returns is passed on. This method does not filter by ticket
            ' or check the array's length.
            Return CType(results(0),clsTransaccion())
        End Function
        
        Public Overloads Sub Busca_TransaccionAsync(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal ticket As Integer)
            Me.Busca_TransaccionAsync(Ip, Contraseña, usuario, ticket, Nothing)
        End Sub
        
        Public Overloads Sub Busca_TransaccionAsync(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal ticket As Integer, ByVal userState As Object)
            If (Me.Busca_TransaccionOperationCompleted Is Nothing) Then
                Me.Busca_TransaccionOperationCompleted = AddressOf Me.OnBusca_TransaccionOperationCompleted
            End If
            Me.InvokeAsync("Busca_Transaccion", New Object() {Ip, Contraseña, usuario, ticket}, Me.Busca_TransaccionOperationCompleted, userState)
        End Sub
        
        Private Sub OnBusca_TransaccionOperationCompleted(ByVal arg As Object)
            If (Not (Me.Busca_TransaccionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Busca_TransaccionCompleted(Me, New Busca_TransaccionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' First of four operations with the same signature: Ip, Contraseña, usuario and Fecha,
        ''' returning String. They differ only in the action URI and the Invoke name, which must
        ''' stay paired for each one.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/sp_InsertaTransaccionesPerdidas_APP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function sp_InsertaTransaccionesPerdidas_APP(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal Fecha As Date) As String
            ' The time part of Fecha is sent too, so two Date values on the same day but at
            ' different hours are different inputs to the server.
            Dim results() As Object = Me.Invoke("sp_InsertaTransaccionesPerdidas_APP", New Object() {Ip, Contraseña, usuario, Fecha})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub sp_InsertaTransaccionesPerdidas_APPAsync(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal Fecha As Date)
            Me.sp_InsertaTransaccionesPerdidas_APPAsync(Ip, Contraseña, usuario, Fecha, Nothing)
        End Sub
        
        ''' <summary>
        ''' Like every Async overload here, this one returns before the server starts work. Calling
        ''' a second operation right after it does not wait for this one to finish.
        ''' </summary>
        Public Overloads Sub sp_InsertaTransaccionesPerdidas_APPAsync(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal Fecha As Date, ByVal userState As Object)
            If (Me.sp_InsertaTransaccionesPerdidas_APPOperationCompleted Is Nothing) Then
                Me.sp_InsertaTransaccionesPerdidas_APPOperationCompleted = AddressOf Me.Onsp_InsertaTransaccionesPerdidas_APPOperationCompleted
            End If
            Me.InvokeAsync("sp_InsertaTransaccionesPerdidas_APP", New Object() {Ip, Contraseña, usuario, Fecha}, Me.sp_InsertaTransaccionesPerdidas_APPOperationCompleted, userState)
        End Sub
        
        Private Sub Onsp_InsertaTransaccionesPerdidas_APPOperationCompleted(ByVal arg As Object)
            If (Not (Me.sp_InsertaTransaccionesPerdidas_APPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent sp_InsertaTransaccionesPerdidas_APPCompleted(Me, New sp_InsertaTransaccionesPerdidas_APPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same inputs as sp_InsertaTransaccionesPerdidas_APP. The returned String is the server's
        ''' reply text and is not interpreted here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/sp_TransaccionesPendientes_UPDATE", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function sp_TransaccionesPendientes_UPDATE(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal Fecha As Date) As String
            ' Any error string the server returns as normal content comes back as a successful
            ' result; only SOAP faults and transport failures throw.
            Dim results() As Object = Me.Invoke("sp_TransaccionesPendientes_UPDATE", New Object() {Ip, Contraseña, usuario, Fecha})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub sp_TransaccionesPendientes_UPDATEAsync(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal Fecha As Date)
            Me.sp_TransaccionesPendientes_UPDATEAsync(Ip, Contraseña, usuario, Fecha, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delegate field for this operation is set once per proxy instance and then reused by
        ''' every later call on that instance.
        ''' </summary>
        Public Overloads Sub sp_TransaccionesPendientes_UPDATEAsync(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal Fecha As Date, ByVal userState As Object)
            If (Me.sp_TransaccionesPendientes_UPDATEOperationCompleted Is Nothing) Then
                Me.sp_TransaccionesPendientes_UPDATEOperationCompleted = AddressOf Me.Onsp_TransaccionesPendientes_UPDATEOperationCompleted
            End If
            Me.InvokeAsync("sp_TransaccionesPendientes_UPDATE", New Object() {Ip, Contraseña, usuario, Fecha}, Me.sp_TransaccionesPendientes_UPDATEOperationCompleted, userState)
        End Sub
        
        Private Sub Onsp_TransaccionesPendientes_UPDATEOperationCompleted(ByVal arg As Object)
            If (Not (Me.sp_TransaccionesPendientes_UPDATECompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent sp_TransaccionesPendientes_UPDATECompleted(Me, New sp_TransaccionesPendientes_UPDATECompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Another date-keyed String operation. Its name differs from the others only in the text
        ''' after the prefix, so keep the Invoke literal exactly equal to the method name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/sp_Envio_Pendientes_1", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function sp_Envio_Pendientes_1(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal Fecha As Date) As String
            ' A Date left at its default, Date.MinValue, is still sent as a valid xs:dateTime, so
            ' an unset date reaches the server instead of being rejected here.
            Dim results() As Object = Me.Invoke("sp_Envio_Pendientes_1", New Object() {Ip, Contraseña, usuario, Fecha})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub sp_Envio_Pendientes_1Async(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal Fecha As Date)
            Me.sp_Envio_Pendientes_1Async(Ip, Contraseña, usuario, Fecha, Nothing)
        End Sub
        
        ''' <summary>
        ''' The argument array here must match the blocking call's order, because both paths use the
        ''' same parameter metadata to name the elements.
        ''' </summary>
        Public Overloads Sub sp_Envio_Pendientes_1Async(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal Fecha As Date, ByVal userState As Object)
            If (Me.sp_Envio_Pendientes_1OperationCompleted Is Nothing) Then
                Me.sp_Envio_Pendientes_1OperationCompleted = AddressOf Me.Onsp_Envio_Pendientes_1OperationCompleted
            End If
            Me.InvokeAsync("sp_Envio_Pendientes_1", New Object() {Ip, Contraseña, usuario, Fecha}, Me.sp_Envio_Pendientes_1OperationCompleted, userState)
        End Sub
        
        Private Sub Onsp_Envio_Pendientes_1OperationCompleted(ByVal arg As Object)
            If (Not (Me.sp_Envio_Pendientes_1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent sp_Envio_Pendientes_1Completed(Me, New sp_Envio_Pendientes_1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Last of the date-based String operations, following the same send-and-cast pattern as
        ''' the three above it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/sp_Transacciones_que_no_han_viajado", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function sp_Transacciones_que_no_han_viajado(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal Fecha As Date) As String
            ' Element zero is cast to String. If the response has no return element the result is
            ' Nothing, not an empty string.
            Dim results() As Object = Me.Invoke("sp_Transacciones_que_no_han_viajado", New Object() {Ip, Contraseña, usuario, Fecha})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub sp_Transacciones_que_no_han_viajadoAsync(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal Fecha As Date)
            Me.sp_Transacciones_que_no_han_viajadoAsync(Ip, Contraseña, usuario, Fecha, Nothing)
        End Sub
        
        ''' <summary>
        ''' Works like the other Async overloads: it sets up the delegate once and starts the
        ''' request without waiting for it.
        ''' </summary>
        Public Overloads Sub sp_Transacciones_que_no_han_viajadoAsync(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal Fecha As Date, ByVal userState As Object)
            If (Me.sp_Transacciones_que_no_han_viajadoOperationCompleted Is Nothing) Then
                Me.sp_Transacciones_que_no_han_viajadoOperationCompleted = AddressOf Me.Onsp_Transacciones_que_no_han_viajadoOperationCompleted
            End If
            Me.InvokeAsync("sp_Transacciones_que_no_han_viajado", New Object() {Ip, Contraseña, usuario, Fecha}, Me.sp_Transacciones_que_no_han_viajadoOperationCompleted, userState)
        End Sub
        
        Private Sub Onsp_Transacciones_que_no_han_viajadoOperationCompleted(ByVal arg As Object)
            ' With no subscriber, a failure of this call leaves no trace, because Error is read
            ' only when the event is raised.
            If (Not (Me.sp_Transacciones_que_no_han_viajadoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent sp_Transacciones_que_no_han_viajadoCompleted(Me, New sp_Transacciones_que_no_han_viajadoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace

' Calls remote SOAP operations of a web service, each exposed as a blocking function plus a pair
' of event-based asynchronous subs. The blocking function passes the operation name and an
' argument array to the inherited Invoke, which serializes them as a document/literal wrapped
' request and returns the response values; the first value is then cast to the declared return
' type. The asynchronous overload without userState forwards Nothing. The full overload caches a
' callback delegate in a per-operation field on first use and then calls InvokeAsync. When that
' call ends, the matching private handler turns the framework's InvokeCompletedEventArgs into an
' operation-specific event args object and raises the operation's Completed event, so callers must
' subscribe to that event before starting the Async call.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsCreditos
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion callback for the qrySIO8_App_CapturaNotas operation. The base class posts it
        ''' to the synchronization context captured when the asynchronous call started, so in a UI
        ''' application it runs on the thread that began the call.
        ''' </summary>
        Private Sub OnqrySIO8_App_CapturaNotasOperationCompleted(ByVal arg As Object)
            ' qrySIO8_App_CapturaNotasCompletedEvent is the backing field VB creates for the
            ' event. It is Nothing while no handler is attached, so a finished call with no
            ' listener is dropped, including any error it carried.
            If (Not (Me.qrySIO8_App_CapturaNotasCompletedEvent Is Nothing)) Then
                ' The base class passes an InvokeCompletedEventArgs boxed as Object; any other
                ' argument would make this cast throw InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results holds the response values, Error holds the exception if the call failed,
                ' Cancelled tells whether CancelAsync stopped it, and UserState is the token given
                ' at start. All four are forwarded unchanged.
                RaiseEvent qrySIO8_App_CapturaNotasCompleted(Me, New qrySIO8_App_CapturaNotasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qrySIO8_VentasA30_APP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qrySIO8_VentasA30_APP(ByVal strEstacion As String, ByVal fecha As Date, ByVal Poliza As String) As Object
            ' Invoke finds the proxy method whose name matches this string exactly and serializes
            ' the three arguments, in this order, under that method's parameter names. It then
            ' blocks until the reply arrives; a SOAP fault returned by the server surfaces here as
            ' a SoapException.
            Dim results() As Object = Me.Invoke("qrySIO8_VentasA30_APP", New Object() {strEstacion, fecha, Poliza})
            ' Index 0 holds the return value. Because the declared type is Object the cast
            ' converts nothing, so callers must inspect the runtime type of whatever the
            ' serializer produced.
            Return CType(results(0),Object)
        End Function
        
        '''<remarks/>
        Public Overloads Sub qrySIO8_VentasA30_APPAsync(ByVal strEstacion As String, ByVal fecha As Date, ByVal Poliza As String)
            ' Passing Nothing as userState means the caller cannot single out this call for
            ' CancelAsync or tell it apart from other in-flight calls in the completion event.
            Me.qrySIO8_VentasA30_APPAsync(strEstacion, fecha, Poliza, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub qrySIO8_VentasA30_APPAsync(ByVal strEstacion As String, ByVal fecha As Date, ByVal Poliza As String, ByVal userState As Object)
            ' The delegate is created on first use and kept in this field, so every later
            ' qrySIO8_VentasA30_APPAsync call on the same proxy instance reuses one handler.
            If (Me.qrySIO8_VentasA30_APPOperationCompleted Is Nothing) Then
                Me.qrySIO8_VentasA30_APPOperationCompleted = AddressOf Me.OnqrySIO8_VentasA30_APPOperationCompleted
            End If
            ' InvokeAsync returns at once. The argument array must match the blocking function's
            ' order, because both calls are mapped onto the same method signature by name.
            Me.InvokeAsync("qrySIO8_VentasA30_APP", New Object() {strEstacion, fecha, Poliza}, Me.qrySIO8_VentasA30_APPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when an asynchronous qrySIO8_VentasA30_APP call ends, whether it succeeded, failed
        ''' or was cancelled.
        ''' </summary>
        Private Sub OnqrySIO8_VentasA30_APPOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the response and any error are discarded.
            If (Not (Me.qrySIO8_VentasA30_APPCompletedEvent Is Nothing)) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The wrapper receives the same Results array that the blocking function indexes
                ' at 0, together with the error, cancel and state values.
                RaiseEvent qrySIO8_VentasA30_APPCompleted(Me, New qrySIO8_VentasA30_APPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_ProductosPrecios", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Consulta_ProductosPrecios(ByVal strEstacion As String, ByVal fecha As Date, ByVal intProducto As Integer) As clsProductosNotas()
            ' intProducto is sent as an integer element. fecha is sent as dateTime text, so its
            ' time-of-day part travels along with the date.
            Dim results() As Object = Me.Invoke("Consulta_ProductosPrecios", New Object() {strEstacion, fecha, intProducto})
            ' If the response carries no array element, results(0) is Nothing and CType passes
            ' Nothing through. Callers should therefore check for Nothing as well as for a
            ' zero-length array.
            Return CType(results(0),clsProductosNotas())
        End Function
        
        '''<remarks/>
        Public Overloads Sub Consulta_ProductosPreciosAsync(ByVal strEstacion As String, ByVal fecha As Date, ByVal intProducto As Integer)
            ' Short overload; the completion event will report a UserState of Nothing.
            Me.Consulta_ProductosPreciosAsync(strEstacion, fecha, intProducto, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Consulta_ProductosPreciosAsync(ByVal strEstacion As String, ByVal fecha As Date, ByVal intProducto As Integer, ByVal userState As Object)
            ' The delegate is built lazily once per instance; resetting the field to Nothing would
            ' only cause it to be rebuilt on the next call.
            If (Me.Consulta_ProductosPreciosOperationCompleted Is Nothing) Then
                Me.Consulta_ProductosPreciosOperationCompleted = AddressOf Me.OnConsulta_ProductosPreciosOperationCompleted
            End If
            ' The operation name string must stay identical to the blocking function's name, or
            ' the base class cannot find the method metadata used for serialization.
            Me.InvokeAsync("Consulta_ProductosPrecios", New Object() {strEstacion, fecha, intProducto}, Me.Consulta_ProductosPreciosOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handler for finished Consulta_ProductosPrecios calls. Its signature matches the
        ''' SendOrPostCallback expected by InvokeAsync.
        ''' </summary>
        Private Sub OnConsulta_ProductosPreciosOperationCompleted(ByVal arg As Object)
            ' This check guards against raising the event when nobody listens.
            If (Not (Me.Consulta_ProductosPreciosCompletedEvent Is Nothing)) Then
                ' The cast relies on the base class always handing over InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failed call is reported through the Error value passed here instead of being
                ' thrown, unlike the blocking function.
                RaiseEvent Consulta_ProductosPreciosCompleted(Me, New Consulta_ProductosPreciosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Captura_Depositos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Captura_Depositos(ByVal intDeposito As Integer, ByVal strTipoDeposito As String, ByVal strEstacion As String, ByVal datFecha As Date, ByVal strconcepto As String, ByVal dblImporte As Decimal, ByVal strObservacion As String, ByVal strFolioTransferencia As String, ByVal strcuentaOrigen As String, ByVal strBancoCuentaOrsan As String, ByVal strFechaTransferOAplicacion As String, ByVal activo As Integer, ByVal usuario As String, ByVal maquina As String) As Depositos()
            ' Fourteen values are sent by position. Swapping two values of the same type, such as
            ' strObservacion and strFolioTransferencia, still compiles but sends each value under
            ' the other's element name. dblImporte is a Decimal, so it is written as decimal text
            ' with no binary rounding. strFechaTransferOAplicacion is a String, so its format is
            ' whatever text the caller builds.
            Dim results() As Object = Me.Invoke("Captura_Depositos", New Object() {intDeposito, strTipoDeposito, strEstacion, datFecha, strconcepto, dblImporte, strObservacion, strFolioTransferencia, strcuentaOrigen, strBancoCuentaOrsan, strFechaTransferOAplicacion, activo, usuario, maquina})
            ' The capture call returns a Depositos array rather than a status flag; the array's
            ' contents are decided by the server.
            Return CType(results(0),Depositos())
        End Function
        
        '''<remarks/>
        Public Overloads Sub Captura_DepositosAsync(ByVal intDeposito As Integer, ByVal strTipoDeposito As String, ByVal strEstacion As String, ByVal datFecha As Date, ByVal strconcepto As String, ByVal dblImporte As Decimal, ByVal strObservacion As String, ByVal strFolioTransferencia As String, ByVal strcuentaOrigen As String, ByVal strBancoCuentaOrsan As String, ByVal strFechaTransferOAplicacion As String, ByVal activo As Integer, ByVal usuario As String, ByVal maquina As String)
            ' Forwards all fourteen values unchanged and appends Nothing as userState.
            Me.Captura_DepositosAsync(intDeposito, strTipoDeposito, strEstacion, datFecha, strconcepto, dblImporte, strObservacion, strFolioTransferencia, strcuentaOrigen, strBancoCuentaOrsan, strFechaTransferOAplicacion, activo, usuario, maquina, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Captura_DepositosAsync(ByVal intDeposito As Integer, ByVal strTipoDeposito As String, ByVal strEstacion As String, ByVal datFecha As Date, ByVal strconcepto As String, ByVal dblImporte As Decimal, ByVal strObservacion As String, ByVal strFolioTransferencia As String, ByVal strcuentaOrigen As String, ByVal strBancoCuentaOrsan As String, ByVal strFechaTransferOAplicacion As String, ByVal activo As Integer, ByVal usuario As String, ByVal maquina As String, ByVal userState As Object)
            ' The first Captura_DepositosAsync call on an instance creates the delegate; every
            ' later call reuses it.
            If (Me.Captura_DepositosOperationCompleted Is Nothing) Then
                Me.Captura_DepositosOperationCompleted = AddressOf Me.OnCaptura_DepositosOperationCompleted
            End If
            ' The array order must stay exactly as in the blocking Captura_Depositos, so any
            ' change to the parameter list has to be made in both places.
            Me.InvokeAsync("Captura_Depositos", New Object() {intDeposito, strTipoDeposito, strEstacion, datFecha, strconcepto, dblImporte, strObservacion, strFolioTransferencia, strcuentaOrigen, strBancoCuentaOrsan, strFechaTransferOAplicacion, activo, usuario, maquina}, Me.Captura_DepositosOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for Captura_DepositosAsync. It converts the framework's generic
        ''' completion data into Captura_DepositosCompletedEventArgs.
        ''' </summary>
        Private Sub OnCaptura_DepositosOperationCompleted(ByVal arg As Object)
            ' Skips the work entirely when no handler is attached to Captura_DepositosCompleted.
            If (Not (Me.Captura_DepositosCompletedEvent Is Nothing)) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers tell a failed capture apart from a successful one only through the
                ' Error and Cancelled values carried here.
                RaiseEvent Captura_DepositosCompleted(Me, New Captura_DepositosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Detalle_Depositos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Detalle_Depositos(ByVal strEstacion As String, ByVal datFecha As Date) As Depositos()
            ' Sends two values, station and date; the time part of datFecha is serialized with it.
            Dim results() As Object = Me.Invoke("Detalle_Depositos", New Object() {strEstacion, datFecha})
            ' Returns the same Depositos array type as the capture call, so one element type
            ' serves both capture and detail queries.
            Return CType(results(0),Depositos())
        End Function
        
        '''<remarks/>
        Public Overloads Sub Detalle_DepositosAsync(ByVal strEstacion As String, ByVal datFecha As Date)
            ' Delegates to the four-argument overload with a Nothing userState.
            Me.Detalle_DepositosAsync(strEstacion, datFecha, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Detalle_DepositosAsync(ByVal strEstacion As String, ByVal datFecha As Date, ByVal userState As Object)
            ' Lazily caches the delegate for Detalle_Depositos completions.
            If (Me.Detalle_DepositosOperationCompleted Is Nothing) Then
                Me.Detalle_DepositosOperationCompleted = AddressOf Me.OnDetalle_DepositosOperationCompleted
            End If
            ' Starts the request and returns immediately; the result arrives only through
            ' Detalle_DepositosCompleted.
            Me.InvokeAsync("Detalle_Depositos", New Object() {strEstacion, datFecha}, Me.Detalle_DepositosOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Invoked once per finished Detalle_Depositos request.
        ''' </summary>
        Private Sub OnDetalle_DepositosOperationCompleted(ByVal arg As Object)
            ' No subscriber means no event is raised and the result is lost.
            If (Not (Me.Detalle_DepositosCompletedEvent Is Nothing)) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards response values, error, cancel flag and user state to
                ' Detalle_DepositosCompletedEventArgs.
                RaiseEvent Detalle_DepositosCompleted(Me, New Detalle_DepositosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Detalle_Depositos_2Fechas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Detalle_Depositos_2Fechas(ByVal strEstacion As String, ByVal datFecha As Date, ByVal datFecha2 As Date, ByVal nombre_estacion As String, ByVal intzona As Integer) As Depositos()
            ' datFecha and datFecha2 are both sent as given. The client does not check that the
            ' first precedes the second; for example, passing a later date first still sends the
            ' request unchanged.
            Dim results() As Object = Me.Invoke("Detalle_Depositos_2Fechas", New Object() {strEstacion, datFecha, datFecha2, nombre_estacion, intzona})
            ' A missing response element yields Nothing rather than an empty array.
            Return CType(results(0),Depositos())
        End Function
        
        '''<remarks/>
        Public Overloads Sub Detalle_Depositos_2FechasAsync(ByVal strEstacion As String, ByVal datFecha As Date, ByVal datFecha2 As Date, ByVal nombre_estacion As String, ByVal intzona As Integer)
            ' Forwards the five query values and Nothing as userState.
            Me.Detalle_Depositos_2FechasAsync(strEstacion, datFecha, datFecha2, nombre_estacion, intzona, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Detalle_Depositos_2FechasAsync(ByVal strEstacion As String, ByVal datFecha As Date, ByVal datFecha2 As Date, ByVal nombre_estacion As String, ByVal intzona As Integer, ByVal userState As Object)
            ' The delegate is created only when this field is still Nothing.
            If (Me.Detalle_Depositos_2FechasOperationCompleted Is Nothing) Then
                Me.Detalle_Depositos_2FechasOperationCompleted = AddressOf Me.OnDetalle_Depositos_2FechasOperationCompleted
            End If
            ' The five values must keep the order strEstacion, datFecha, datFecha2,
            ' nombre_estacion, intzona to line up with the blocking function's parameters.
            Me.InvokeAsync("Detalle_Depositos_2Fechas", New Object() {strEstacion, datFecha, datFecha2, nombre_estacion, intzona}, Me.Detalle_Depositos_2FechasOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for Detalle_Depositos_2Fechas, the dispatch target cached above.
        ''' </summary>
        Private Sub OnDetalle_Depositos_2FechasOperationCompleted(ByVal arg As Object)
            ' Returns silently when Detalle_Depositos_2FechasCompleted has no handlers.
            If (Not (Me.Detalle_Depositos_2FechasCompletedEvent Is Nothing)) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args object carries Results, so subscribers read the Depositos array
                ' from it.
                RaiseEvent Detalle_Depositos_2FechasCompleted(Me, New Detalle_Depositos_2FechasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Detalle_Depositos_2Fechas_V2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Detalle_Depositos_2Fechas_V2(ByVal strEstacion As String, ByVal datFecha As Date, ByVal datFecha2 As Date, ByVal nombre_estacion As String, ByVal intzona As Integer) As Depositos()
            ' Same parameter list and return type as Detalle_Depositos_2Fechas. Only the operation
            ' name and SOAP action differ, so the server operation is chosen purely by which
            ' function is called.
            Dim results() As Object = Me.Invoke("Detalle_Depositos_2Fechas_V2", New Object() {strEstacion, datFecha, datFecha2, nombre_estacion, intzona})
            ' Casts the first response value to Depositos(), exactly as the non-V2 variant does.
            Return CType(results(0),Depositos())
        End Function
        
        '''<remarks/>
        Public Overloads Sub Detalle_Depositos_2Fechas_V2Async(ByVal strEstacion As String, ByVal datFecha As Date, ByVal datFecha2 As Date, ByVal nombre_estacion As String, ByVal intzona As Integer)
            ' Short overload forwarding Nothing as userState.
            Me.Detalle_Depositos_2Fechas_V2Async(strEstacion, datFecha, datFecha2, nombre_estacion, intzona, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Detalle_Depositos_2Fechas_V2Async(ByVal strEstacion As String, ByVal datFecha As Date, ByVal datFecha2 As Date, ByVal nombre_estacion As String, ByVal intzona As Integer, ByVal userState As Object)
            ' Separate delegate field from the non-V2 variant, so each operation raises only its
            ' own Completed event.
            If (Me.Detalle_Depositos_2Fechas_V2OperationCompleted Is Nothing) Then
                Me.Detalle_Depositos_2Fechas_V2OperationCompleted = AddressOf Me.OnDetalle_Depositos_2Fechas_V2OperationCompleted
            End If
            ' Uses the V2 operation name; sending the non-V2 name here would route the reply to
            ' the wrong metadata.
            Me.InvokeAsync("Detalle_Depositos_2Fechas_V2", New Object() {strEstacion, datFecha, datFecha2, nombre_estacion, intzona}, Me.Detalle_Depositos_2Fechas_V2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the V2 date-range query.
        ''' </summary>
        Private Sub OnDetalle_Depositos_2Fechas_V2OperationCompleted(ByVal arg As Object)
            ' Skipped when there are no subscribers.
            If (Not (Me.Detalle_Depositos_2Fechas_V2CompletedEvent Is Nothing)) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises Detalle_Depositos_2Fechas_V2Completed with the untouched completion data.
                RaiseEvent Detalle_Depositos_2Fechas_V2Completed(Me, New Detalle_Depositos_2Fechas_V2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Suma_FacturaVales", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Suma_FacturaVales(ByVal strEstacion As String, ByVal datFecha As Date) As Depositos()
            ' Takes only station and date, and returns the same Depositos array type as the
            ' deposit queries.
            Dim results() As Object = Me.Invoke("Suma_FacturaVales", New Object() {strEstacion, datFecha})
            ' First response value cast to Depositos(); Nothing stays Nothing.
            Return CType(results(0),Depositos())
        End Function
        
        '''<remarks/>
        Public Overloads Sub Suma_FacturaValesAsync(ByVal strEstacion As String, ByVal datFecha As Date)
            ' Forwards Nothing as userState.
            Me.Suma_FacturaValesAsync(strEstacion, datFecha, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Suma_FacturaValesAsync(ByVal strEstacion As String, ByVal datFecha As Date, ByVal userState As Object)
            ' One cached delegate per instance for Suma_FacturaVales completions.
            If (Me.Suma_FacturaValesOperationCompleted Is Nothing) Then
                Me.Suma_FacturaValesOperationCompleted = AddressOf Me.OnSuma_FacturaValesOperationCompleted
            End If
            ' Non-blocking start; any fault is reported later through the event's Error value.
            Me.InvokeAsync("Suma_FacturaVales", New Object() {strEstacion, datFecha}, Me.Suma_FacturaValesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts completion data for Suma_FacturaVales.
        ''' </summary>
        Private Sub OnSuma_FacturaValesOperationCompleted(ByVal arg As Object)
            ' No handler means nothing is raised.
            If (Not (Me.Suma_FacturaValesCompletedEvent Is Nothing)) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers receive Suma_FacturaValesCompletedEventArgs built from the four
                ' framework values.
                RaiseEvent Suma_FacturaValesCompleted(Me, New Suma_FacturaValesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_BajaVales", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Consulta_BajaVales(ByVal Estacion As String, ByVal fecha As Date) As clsBajaVales()
            ' The parameters here are named Estacion and fecha, and those names become the element
            ' names in the request.
            Dim results() As Object = Me.Invoke("Consulta_BajaVales", New Object() {Estacion, fecha})
            ' Returns clsBajaVales items, the same type that BajadeVales_clase accepts and
            ' returns, so a caller can send queried items back.
            Return CType(results(0),clsBajaVales())
        End Function
        
        '''<remarks/>
        Public Overloads Sub Consulta_BajaValesAsync(ByVal Estacion As String, ByVal fecha As Date)
            ' Short form with Nothing as userState.
            Me.Consulta_BajaValesAsync(Estacion, fecha, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Consulta_BajaValesAsync(ByVal Estacion As String, ByVal fecha As Date, ByVal userState As Object)
            ' Lazily caches the Consulta_BajaVales completion delegate.
            If (Me.Consulta_BajaValesOperationCompleted Is Nothing) Then
                Me.Consulta_BajaValesOperationCompleted = AddressOf Me.OnConsulta_BajaValesOperationCompleted
            End If
            ' Argument order Estacion, fecha matches the blocking function.
            Me.InvokeAsync("Consulta_BajaVales", New Object() {Estacion, fecha}, Me.Consulta_BajaValesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for Consulta_BajaVales.
        ''' </summary>
        Private Sub OnConsulta_BajaValesOperationCompleted(ByVal arg As Object)
            ' Drops the result when there is no subscriber.
            If (Not (Me.Consulta_BajaValesCompletedEvent Is Nothing)) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion data into Consulta_BajaValesCompletedEventArgs unchanged.
                RaiseEvent Consulta_BajaValesCompleted(Me, New Consulta_BajaValesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/BajadeVales_clase", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function BajadeVales_clase(ByVal maquina As String, ByVal Estacion As String, ByVal Fecha As Date, ByVal Vales() As clsBajaVales) As clsBajaVales()
            ' The whole Vales array is serialized into the request body, so its size drives the
            ' message size. maquina comes first here, unlike the capture call, where it is the
            ' last argument.
            Dim results() As Object = Me.Invoke("BajadeVales_clase", New Object() {maquina, Estacion, Fecha, Vales})
            ' The reply is again an array of clsBajaVales, separate from the array that was sent.
            Return CType(results(0),clsBajaVales())
        End Function
        
        '''<remarks/>
        Public Overloads Sub BajadeVales_claseAsync(ByVal maquina As String, ByVal Estacion As String, ByVal Fecha As Date, ByVal Vales() As clsBajaVales)
            ' Forwards all four values and Nothing as userState.
            Me.BajadeVales_claseAsync(maquina, Estacion, Fecha, Vales, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub BajadeVales_claseAsync(ByVal maquina As String, ByVal Estacion As String, ByVal Fecha As Date, ByVal Vales() As clsBajaVales, ByVal userState As Object)
            ' Delegate for BajadeVales_clase completions, created once per instance.
            If (Me.BajadeVales_claseOperationCompleted Is Nothing) Then
                Me.BajadeVales_claseOperationCompleted = AddressOf Me.OnBajadeVales_claseOperationCompleted
            End If
            ' The Vales array is the fourth element, matching the blocking signature.
            Me.InvokeAsync("BajadeVales_clase", New Object() {maquina, Estacion, Fecha, Vales}, Me.BajadeVales_claseOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handler for finished BajadeVales_clase calls.
        ''' </summary>
        Private Sub OnBajadeVales_claseOperationCompleted(ByVal arg As Object)
            ' Returns early when nothing listens.
            If (Not (Me.BajadeVales_claseCompletedEvent Is Nothing)) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises BajadeVales_claseCompleted with the four framework values.
                RaiseEvent BajadeVales_claseCompleted(Me, New BajadeVales_claseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/BajadeVales_clase_V2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function BajadeVales_clase_V2(ByVal maquina As String, ByVal Estacion As String, ByVal Fecha As Date, ByVal Vales() As clsBajaVales) As clsBajaVales()
            ' Same signature as BajadeVales_clase; only the operation name and SOAP action select
            ' the V2 operation on the server.
            Dim results() As Object = Me.Invoke("BajadeVales_clase_V2", New Object() {maquina, Estacion, Fecha, Vales})
            ' Response handling is identical to the non-V2 variant.
            Return CType(results(0),clsBajaVales())
        End Function
        
        '''<remarks/>
        Public Overloads Sub BajadeVales_clase_V2Async(ByVal maquina As String, ByVal Estacion As String, ByVal Fecha As Date, ByVal Vales() As clsBajaVales)
            ' Short overload passing Nothing as userState.
            Me.BajadeVales_clase_V2Async(maquina, Estacion, Fecha, Vales, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub BajadeVales_clase_V2Async(ByVal maquina As String, ByVal Estacion As String, ByVal Fecha As Date, ByVal Vales() As clsBajaVales, ByVal userState As Object)
            ' Separate cached delegate, so V2 completions never reach the non-V2 event.
            If (Me.BajadeVales_clase_V2OperationCompleted Is Nothing) Then
                Me.BajadeVales_clase_V2OperationCompleted = AddressOf Me.OnBajadeVales_clase_V2OperationCompleted
            End If
            ' Sends the four values under the V2 operation name.
            Me.InvokeAsync("BajadeVales_clase_V2", New Object() {maquina, Estacion, Fecha, Vales}, Me.BajadeVales_clase_V2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the V2 operation.
        ''' </summary>
        Private Sub OnBajadeVales_clase_V2OperationCompleted(ByVal arg As Object)
            ' Skipped when BajadeVales_clase_V2Completed has no handlers.
            If (Not (Me.BajadeVales_clase_V2CompletedEvent Is Nothing)) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the completion data in BajadeVales_clase_V2CompletedEventArgs.
                RaiseEvent BajadeVales_clase_V2Completed(Me, New BajadeVales_clase_V2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_PolizasCapturadas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Consulta_PolizasCapturadas(ByVal strEstacion As String, ByVal Poliza As String) As clsPolizasCapturadas()
            ' Unlike most queries here, it takes no date, only two strings.
            Dim results() As Object = Me.Invoke("Consulta_PolizasCapturadas", New Object() {strEstacion, Poliza})
            ' A missing array element gives Nothing, not an empty array.
            Return CType(results(0),clsPolizasCapturadas())
        End Function
        
        '''<remarks/>
        Public Overloads Sub Consulta_PolizasCapturadasAsync(ByVal strEstacion As String, ByVal Poliza As String)
            ' Forwards Nothing as userState.
            Me.Consulta_PolizasCapturadasAsync(strEstacion, Poliza, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Consulta_PolizasCapturadasAsync(ByVal strEstacion As String, ByVal Poliza As String, ByVal userState As Object)
            ' Delegate cached on first use.
            If (Me.Consulta_PolizasCapturadasOperationCompleted Is Nothing) Then
                Me.Consulta_PolizasCapturadasOperationCompleted = AddressOf Me.OnConsulta_PolizasCapturadasOperationCompleted
            End If
            ' Sends strEstacion then Poliza, the same order as the blocking function.
            Me.InvokeAsync("Consulta_PolizasCapturadas", New Object() {strEstacion, Poliza}, Me.Consulta_PolizasCapturadasOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for Consulta_PolizasCapturadas.
        ''' </summary>
        Private Sub OnConsulta_PolizasCapturadasOperationCompleted(ByVal arg As Object)
            ' No subscriber means no event.
            If (Not (Me.Consulta_PolizasCapturadasCompletedEvent Is Nothing)) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises Consulta_PolizasCapturadasCompleted with the untouched completion data.
                RaiseEvent Consulta_PolizasCapturadasCompleted(Me, New Consulta_PolizasCapturadasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_PolizasCapturadas_Conciliacion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Consulta_PolizasCapturadas_Conciliacion(ByVal strEstacion As String, ByVal Poliza As String) As clsPolizasCapturadas()
            ' Same two string parameters and return type as Consulta_PolizasCapturadas, but it
            ' calls a different server operation.
            Dim results() As Object = Me.Invoke("Consulta_PolizasCapturadas_Conciliacion", New Object() {strEstacion, Poliza})
            ' Casts the first response value to clsPolizasCapturadas().
            Return CType(results(0),clsPolizasCapturadas())
        End Function
        
        '''<remarks/>
        Public Overloads Sub Consulta_PolizasCapturadas_ConciliacionAsync(ByVal strEstacion As String, ByVal Poliza As String)
            ' Short form with Nothing as userState.
            Me.Consulta_PolizasCapturadas_ConciliacionAsync(strEstacion, Poliza, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Consulta_PolizasCapturadas_ConciliacionAsync(ByVal strEstacion As String, ByVal Poliza As String, ByVal userState As Object)
            ' The completion delegate is created on first use and then reused.
            If (Me.Consulta_PolizasCapturadas_ConciliacionOperationCompleted Is Nothing) Then
                Me.Consulta_PolizasCapturadas_ConciliacionOperationCompleted = AddressOf Me.OnConsulta_PolizasCapturadas_ConciliacionOperationCompleted
            End If
            ' Non-blocking start; results arrive through
            ' Consulta_PolizasCapturadas_ConciliacionCompleted only if a handler is attached.
            Me.InvokeAsync("Consulta_PolizasCapturadas_Conciliacion", New Object() {strEstacion, Poliza}, Me.Consulta_PolizasCapturadas_ConciliacionOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace

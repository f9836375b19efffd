' Calls operations of a remote SOAP web service over HTTP, offering each operation as a blocking
' function, one or two asynchronous overloads, and a private completion handler. A blocking call
' packs its arguments into an object array in declared order and passes it, with the operation's
' name, to the inherited Invoke. It then casts element 0 of the returned array to the declared
' result type. An asynchronous call builds a per-operation callback once per proxy instance,
' starts the request through InvokeAsync and returns at once. When the reply arrives, that
' callback wraps the outcome in an operation-specific event-args object and raises the matching
' Completed event, while the SOAP attribute on the blocking function decides how both paths
' serialize the message.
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
        ''' Starts the request without blocking, and the outcome arrives only through the
        ''' qrySIO8_EXVT4130_Sel_Rep_ValesDetCompleted event. A non-Nothing userState must differ
        ''' from that of every call still pending on this proxy, because the base class also uses it
        ''' as the key for CancelAsync.
        ''' </summary>
        Public Overloads Sub qrySIO8_EXVT4130_Sel_Rep_ValesDetAsync(ByVal Estacion As String, ByVal Fecha As Date, ByVal nombre_estacion As String, ByVal fechas As String, ByVal userState As Object)
            ' The callback is created on first use and kept in a field, so later calls on the same
            ' proxy reuse one delegate instead of allocating a new one each time.
            If (Me.qrySIO8_EXVT4130_Sel_Rep_ValesDetOperationCompleted Is Nothing) Then
                Me.qrySIO8_EXVT4130_Sel_Rep_ValesDetOperationCompleted = AddressOf Me.OnqrySIO8_EXVT4130_Sel_Rep_ValesDetOperationCompleted
            End If
            ' The name passed here must equal the name of a method on this class that carries a
            ' SOAP method attribute, because InvokeAsync looks that method up to learn how to
            ' serialize the arguments. The array order must also follow that method's parameter
            ' order.
            Me.InvokeAsync("qrySIO8_EXVT4130_Sel_Rep_ValesDet", New Object() {Estacion, Fecha, nombre_estacion, fechas}, Me.qrySIO8_EXVT4130_Sel_Rep_ValesDetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called by the protocol base class when a request finishes, whether it succeeded, failed
        ''' or was cancelled; arg is the InvokeCompletedEventArgs the base class built.
        ''' </summary>
        Private Sub OnqrySIO8_EXVT4130_Sel_Rep_ValesDetOperationCompleted(ByVal arg As Object)
            ' The test reads the hidden backing field that VB creates for the event. When nothing
            ' has subscribed, the reply is dropped without notice, along with any error it
            ' carries.
            If (Not (Me.qrySIO8_EXVT4130_Sel_Rep_ValesDetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the typed args. A
                ' handler should check Error and Cancelled before reading the result, and can
                ' match the reply to its request through UserState.
                RaiseEvent qrySIO8_EXVT4130_Sel_Rep_ValesDetCompleted(Me, New qrySIO8_EXVT4130_Sel_Rep_ValesDetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document/literal wrapped style sends the arguments inside one element named after the
        ''' operation in the request namespace. The first attribute value becomes the SOAPAction
        ''' header that the server dispatches on.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Cliente_GuardayManeja", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Cliente_GuardayManeja(ByVal intcliente As Integer) As String
            ' Invoke blocks until the response is parsed, and a SOAP fault or transport failure
            ' surfaces here as an exception instead of a return value.
            Dim results() As Object = Me.Invoke("Cliente_GuardayManeja", New Object() {intcliente})
            ' The reply holds one return value, so it sits at index 0. If the response has no
            ' value for it, CType turns Nothing into a Nothing String instead of throwing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so two of these calls running at once cannot be told apart
        ''' in the completed event.
        ''' </summary>
        Public Overloads Sub Cliente_GuardayManejaAsync(ByVal intcliente As Integer)
            Me.Cliente_GuardayManejaAsync(intcliente, Nothing)
        End Sub
        
        Public Overloads Sub Cliente_GuardayManejaAsync(ByVal intcliente As Integer, ByVal userState As Object)
            ' This mirrors the lazy setup in the other asynchronous methods. Each operation keeps
            ' its own callback field, so completions of different operations never share a
            ' handler.
            If (Me.Cliente_GuardayManejaOperationCompleted Is Nothing) Then
                Me.Cliente_GuardayManejaOperationCompleted = AddressOf Me.OnCliente_GuardayManejaOperationCompleted
            End If
            ' The literal "Cliente_GuardayManeja" ties this call to the synchronous function's
            ' attribute. Renaming that function without updating this string breaks the call at
            ' run time, not at compile time.
            Me.InvokeAsync("Cliente_GuardayManeja", New Object() {intcliente}, Me.Cliente_GuardayManejaOperationCompleted, userState)
        End Sub
        
        Private Sub OnCliente_GuardayManejaOperationCompleted(ByVal arg As Object)
            ' This is the same guard, cast and re-raise used by each completion handler here; only
            ' the event and the args type change.
            If (Not (Me.Cliente_GuardayManejaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Cliente_GuardayManejaCompleted(Me, New Cliente_GuardayManejaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Five arguments are sent. intEstacion and intempresa are adjacent Integers, so swapping
        ''' them at a call site still compiles and sends the values in swapped positions.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Notas_Capturadas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Notas_Capturadas(ByVal strEstacion As String, ByVal intEstacion As Integer, ByVal intempresa As Integer, ByVal fecha As Date, ByVal intTipoNota As Integer) As clsNotasCapturadas()
            ' This array and the one in Notas_CapturadasAsync must list the same values in the
            ' same order, since the serializer maps array slot i to the function's parameter i.
            Dim results() As Object = Me.Invoke("Notas_Capturadas", New Object() {strEstacion, intEstacion, intempresa, fecha, intTipoNota})
            ' The result is an array of clsNotasCapturadas. Code that loops over it should test
            ' for Nothing first, because CType passes Nothing through unchanged when the response
            ' holds no element.
            Return CType(results(0),clsNotasCapturadas())
        End Function
        
        Public Overloads Sub Notas_CapturadasAsync(ByVal strEstacion As String, ByVal intEstacion As Integer, ByVal intempresa As Integer, ByVal fecha As Date, ByVal intTipoNota As Integer)
            ' Forwards with Nothing as userState and adds no other behaviour, so both overloads
            ' send identical messages.
            Me.Notas_CapturadasAsync(strEstacion, intEstacion, intempresa, fecha, intTipoNota, Nothing)
        End Sub
        
        Public Overloads Sub Notas_CapturadasAsync(ByVal strEstacion As String, ByVal intEstacion As Integer, ByVal intempresa As Integer, ByVal fecha As Date, ByVal intTipoNota As Integer, ByVal userState As Object)
            If (Me.Notas_CapturadasOperationCompleted Is Nothing) Then
                Me.Notas_CapturadasOperationCompleted = AddressOf Me.OnNotas_CapturadasOperationCompleted
            End If
            ' The operation name and argument order here must stay in step with Notas_Capturadas
            ' above; both are checked only when the call runs.
            Me.InvokeAsync("Notas_Capturadas", New Object() {strEstacion, intEstacion, intempresa, fecha, intTipoNota}, Me.Notas_CapturadasOperationCompleted, userState)
        End Sub
        
        Private Sub OnNotas_CapturadasOperationCompleted(ByVal arg As Object)
            ' With no subscriber, a failed asynchronous call of this operation leaves no trace,
            ' because Error is never read.
            If (Not (Me.Notas_CapturadasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Notas_CapturadasCompleted(Me, New Notas_CapturadasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Poliza_Transmitida takes two Strings and three Integers. strPoliza and intPeriodo are
        ''' sent exactly as given, with no formatting or range check on the client.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Poliza_Transmitida", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Poliza_Transmitida(ByVal strEstacion As String, ByVal strPoliza As String, ByVal intPeriodo As Integer, ByVal intEmpresa As Integer, ByVal intEstacion As Integer) As clsPolizasEncabezado()
            ' Invoke runs on the calling thread, so calling it from a UI thread freezes that
            ' thread until the server answers or the proxy's timeout expires.
            Dim results() As Object = Me.Invoke("Poliza_Transmitida", New Object() {strEstacion, strPoliza, intPeriodo, intEmpresa, intEstacion})
            ' The result is an array of clsPolizasEncabezado, and its element count depends only
            ' on what the server returns.
            Return CType(results(0),clsPolizasEncabezado())
        End Function
        
        Public Overloads Sub Poliza_TransmitidaAsync(ByVal strEstacion As String, ByVal strPoliza As String, ByVal intPeriodo As Integer, ByVal intEmpresa As Integer, ByVal intEstacion As Integer)
            Me.Poliza_TransmitidaAsync(strEstacion, strPoliza, intPeriodo, intEmpresa, intEstacion, Nothing)
        End Sub
        
        ''' <summary>
        ''' Several of these calls may run at once on one proxy if each gets its own userState, but
        ''' every completion goes through the single Poliza_TransmitidaCompleted event.
        ''' </summary>
        Public Overloads Sub Poliza_TransmitidaAsync(ByVal strEstacion As String, ByVal strPoliza As String, ByVal intPeriodo As Integer, ByVal intEmpresa As Integer, ByVal intEstacion As Integer, ByVal userState As Object)
            If (Me.Poliza_TransmitidaOperationCompleted Is Nothing) Then
                Me.Poliza_TransmitidaOperationCompleted = AddressOf Me.OnPoliza_TransmitidaOperationCompleted
            End If
            Me.InvokeAsync("Poliza_Transmitida", New Object() {strEstacion, strPoliza, intPeriodo, intEmpresa, intEstacion}, Me.Poliza_TransmitidaOperationCompleted, userState)
        End Sub
        
        Private Sub OnPoliza_TransmitidaOperationCompleted(ByVal arg As Object)
            ' The base class posts this callback through the synchronization context captured when
            ' InvokeAsync was called. In a UI application, subscribers therefore run on the thread
            ' that started the call.
            If (Not (Me.Poliza_TransmitidaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Poliza_TransmitidaCompleted(Me, New Poliza_TransmitidaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Proceso_Poliza and Proceso_Poliza_V2 have the same parameters and result type. On this
        ''' side they differ only in operation name and SOAPAction, so which server behaviour runs
        ''' depends solely on which one is called.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Proceso_Poliza", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Proceso_Poliza(ByVal strEstacion As String, ByVal fecha As Date, ByVal strTipo As String) As clsPoliza()
            ' Three values travel in this order: strEstacion, fecha, strTipo.
            Dim results() As Object = Me.Invoke("Proceso_Poliza", New Object() {strEstacion, fecha, strTipo})
            ' The reply is deserialized into clsPoliza elements, the same element type the V2
            ' operation uses.
            Return CType(results(0),clsPoliza())
        End Function
        
        Public Overloads Sub Proceso_PolizaAsync(ByVal strEstacion As String, ByVal fecha As Date, ByVal strTipo As String)
            Me.Proceso_PolizaAsync(strEstacion, fecha, strTipo, Nothing)
        End Sub
        
        ''' <summary>
        ''' This has its own callback field and event, separate from the V2 operation, so a
        ''' subscriber to one never sees completions of the other.
        ''' </summary>
        Public Overloads Sub Proceso_PolizaAsync(ByVal strEstacion As String, ByVal fecha As Date, ByVal strTipo As String, ByVal userState As Object)
            If (Me.Proceso_PolizaOperationCompleted Is Nothing) Then
                Me.Proceso_PolizaOperationCompleted = AddressOf Me.OnProceso_PolizaOperationCompleted
            End If
            Me.InvokeAsync("Proceso_Poliza", New Object() {strEstacion, fecha, strTipo}, Me.Proceso_PolizaOperationCompleted, userState)
        End Sub
        
        Private Sub OnProceso_PolizaOperationCompleted(ByVal arg As Object)
            ' A handler attached after the reply has arrived does not receive it, because the
            ' check happens once, when the completion is posted.
            If (Not (Me.Proceso_PolizaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Proceso_PolizaCompleted(Me, New Proceso_PolizaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This uses a distinct SOAPAction from Proceso_Poliza. Copying this block for a new
        ''' version requires changing the attribute, the Invoke strings, the field, the handler and
        ''' the event together.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Proceso_Poliza_V2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Proceso_Poliza_V2(ByVal strEstacion As String, ByVal fecha As Date, ByVal strTipo As String) As clsPoliza()
            ' The string must match this function's own name exactly, or the base class cannot
            ' find the attribute that describes the message.
            Dim results() As Object = Me.Invoke("Proceso_Poliza_V2", New Object() {strEstacion, fecha, strTipo})
            Return CType(results(0),clsPoliza())
        End Function
        
        Public Overloads Sub Proceso_Poliza_V2Async(ByVal strEstacion As String, ByVal fecha As Date, ByVal strTipo As String)
            Me.Proceso_Poliza_V2Async(strEstacion, fecha, strTipo, Nothing)
        End Sub
        
        Public Overloads Sub Proceso_Poliza_V2Async(ByVal strEstacion As String, ByVal fecha As Date, ByVal strTipo As String, ByVal userState As Object)
            ' The callback field is null only before the first asynchronous V2 call on this
            ' instance; after that the same delegate is reused.
            If (Me.Proceso_Poliza_V2OperationCompleted Is Nothing) Then
                Me.Proceso_Poliza_V2OperationCompleted = AddressOf Me.OnProceso_Poliza_V2OperationCompleted
            End If
            Me.InvokeAsync("Proceso_Poliza_V2", New Object() {strEstacion, fecha, strTipo}, Me.Proceso_Poliza_V2OperationCompleted, userState)
        End Sub
        
        Private Sub OnProceso_Poliza_V2OperationCompleted(ByVal arg As Object)
            ' Same guard and re-raise as the other handlers, using the V2-specific event and args
            ' type.
            If (Not (Me.Proceso_Poliza_V2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Proceso_Poliza_V2Completed(Me, New Proceso_Poliza_V2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' TiposCuentas sends intGeneracion, strTipo, Nombre and Numero in that order. Nombre and
        ''' Numero are both Strings, so transposing them still compiles.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TiposCuentas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TiposCuentas(ByVal intGeneracion As Integer, ByVal strTipo As String, ByVal Nombre As String, ByVal Numero As String) As clsTiposCuentas()
            Dim results() As Object = Me.Invoke("TiposCuentas", New Object() {intGeneracion, strTipo, Nombre, Numero})
            ' The result is an array of clsTiposCuentas, and it is Nothing when the response holds
            ' no array element.
            Return CType(results(0),clsTiposCuentas())
        End Function
        
        Public Overloads Sub TiposCuentasAsync(ByVal intGeneracion As Integer, ByVal strTipo As String, ByVal Nombre As String, ByVal Numero As String)
            Me.TiposCuentasAsync(intGeneracion, strTipo, Nombre, Numero, Nothing)
        End Sub
        
        Public Overloads Sub TiposCuentasAsync(ByVal intGeneracion As Integer, ByVal strTipo As String, ByVal Nombre As String, ByVal Numero As String, ByVal userState As Object)
            If (Me.TiposCuentasOperationCompleted Is Nothing) Then
                Me.TiposCuentasOperationCompleted = AddressOf Me.OnTiposCuentasOperationCompleted
            End If
            ' The four-element array must keep the order of the TiposCuentas parameters.
            Me.InvokeAsync("TiposCuentas", New Object() {intGeneracion, strTipo, Nombre, Numero}, Me.TiposCuentasOperationCompleted, userState)
        End Sub
        
        Private Sub OnTiposCuentasOperationCompleted(ByVal arg As Object)
            If (Not (Me.TiposCuentasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent TiposCuentasCompleted(Me, New TiposCuentasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Reporte_Poliza sends five values; three of them are Strings (Estacion, strPoliza,
        ''' NombreReporte) plus NombreEstacion, so their order is easy to mix up at a call site.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Reporte_Poliza", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reporte_Poliza(ByVal Estacion As String, ByVal intPeriodo As Integer, ByVal strPoliza As String, ByVal NombreReporte As String, ByVal NombreEstacion As String) As clsReportePoliza()
            ' The strings are sent as given. An empty or Nothing string reaches the server
            ' unchanged, because this method does no checking.
            Dim results() As Object = Me.Invoke("Reporte_Poliza", New Object() {Estacion, intPeriodo, strPoliza, NombreReporte, NombreEstacion})
            ' The result is an array of clsReportePoliza elements.
            Return CType(results(0),clsReportePoliza())
        End Function
        
        Public Overloads Sub Reporte_PolizaAsync(ByVal Estacion As String, ByVal intPeriodo As Integer, ByVal strPoliza As String, ByVal NombreReporte As String, ByVal NombreEstacion As String)
            Me.Reporte_PolizaAsync(Estacion, intPeriodo, strPoliza, NombreReporte, NombreEstacion, Nothing)
        End Sub
        
        Public Overloads Sub Reporte_PolizaAsync(ByVal Estacion As String, ByVal intPeriodo As Integer, ByVal strPoliza As String, ByVal NombreReporte As String, ByVal NombreEstacion As String, ByVal userState As Object)
            If (Me.Reporte_PolizaOperationCompleted Is Nothing) Then
                Me.Reporte_PolizaOperationCompleted = AddressOf Me.OnReporte_PolizaOperationCompleted
            End If
            ' The array order must match Reporte_Poliza; a mismatch is not caught until the server
            ' interprets the values.
            Me.InvokeAsync("Reporte_Poliza", New Object() {Estacion, intPeriodo, strPoliza, NombreReporte, NombreEstacion}, Me.Reporte_PolizaOperationCompleted, userState)
        End Sub
        
        Private Sub OnReporte_PolizaOperationCompleted(ByVal arg As Object)
            If (Not (Me.Reporte_PolizaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reporte_PolizaCompleted(Me, New Reporte_PolizaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Ten values are sent, including two separate date pairs: fechaini/fechafin and
        ''' fecha_inicial/fecha_final. All four are Date, so exchanging a pair at a call site
        ''' compiles and sends the dates in the other slots.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qrySIO8_Rep_ListadoNotasCondensado", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qrySIO8_Rep_ListadoNotasCondensado(ByVal Estacion As String, ByVal intEstacion As Integer, ByVal intEmpresa As Integer, ByVal intzona As Integer, ByVal lngCliente As Integer, ByVal fechaini As Date, ByVal fechafin As Date, ByVal op As Integer, ByVal fecha_inicial As Date, ByVal fecha_final As Date) As clsqrySIO8_Rep_ListadoNotasCondensado()
            ' Positions 5 and 6 carry fechaini and fechafin, and positions 8 and 9 carry
            ' fecha_inicial and fecha_final, with op between them.
            Dim results() As Object = Me.Invoke("qrySIO8_Rep_ListadoNotasCondensado", New Object() {Estacion, intEstacion, intEmpresa, intzona, lngCliente, fechaini, fechafin, op, fecha_inicial, fecha_final})
            ' The result is an array of clsqrySIO8_Rep_ListadoNotasCondensado elements.
            Return CType(results(0),clsqrySIO8_Rep_ListadoNotasCondensado())
        End Function
        
        Public Overloads Sub qrySIO8_Rep_ListadoNotasCondensadoAsync(ByVal Estacion As String, ByVal intEstacion As Integer, ByVal intEmpresa As Integer, ByVal intzona As Integer, ByVal lngCliente As Integer, ByVal fechaini As Date, ByVal fechafin As Date, ByVal op As Integer, ByVal fecha_inicial As Date, ByVal fecha_final As Date)
            ' Forwards all ten arguments unchanged and adds Nothing as the eleventh.
            Me.qrySIO8_Rep_ListadoNotasCondensadoAsync(Estacion, intEstacion, intEmpresa, intzona, lngCliente, fechaini, fechafin, op, fecha_inicial, fecha_final, Nothing)
        End Sub
        
        Public Overloads Sub qrySIO8_Rep_ListadoNotasCondensadoAsync(ByVal Estacion As String, ByVal intEstacion As Integer, ByVal intEmpresa As Integer, ByVal intzona As Integer, ByVal lngCliente As Integer, ByVal fechaini As Date, ByVal fechafin As Date, ByVal op As Integer, ByVal fecha_inicial As Date, ByVal fecha_final As Date, ByVal userState As Object)
            If (Me.qrySIO8_Rep_ListadoNotasCondensadoOperationCompleted Is Nothing) Then
                Me.qrySIO8_Rep_ListadoNotasCondensadoOperationCompleted = AddressOf Me.OnqrySIO8_Rep_ListadoNotasCondensadoOperationCompleted
            End If
            ' This repeats the ten-element order of the synchronous function. Any new parameter
            ' must be added to both arrays and to both signatures.
            Me.InvokeAsync("qrySIO8_Rep_ListadoNotasCondensado", New Object() {Estacion, intEstacion, intEmpresa, intzona, lngCliente, fechaini, fechafin, op, fecha_inicial, fecha_final}, Me.qrySIO8_Rep_ListadoNotasCondensadoOperationCompleted, userState)
        End Sub
        
        Private Sub OnqrySIO8_Rep_ListadoNotasCondensadoOperationCompleted(ByVal arg As Object)
            If (Not (Me.qrySIO8_Rep_ListadoNotasCondensadoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent qrySIO8_Rep_ListadoNotasCondensadoCompleted(Me, New qrySIO8_Rep_ListadoNotasCondensadoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fourteen values are sent. Besides the date range Fecha_inicial to Fecha_final, there is
        ''' a folio range Folio_inicial to Folio_Final. Nothing here checks that either start is
        ''' before its end, so a call with Folio_inicial 500 and Folio_Final 100 is sent as is.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qrySIO8EXVT4120_Sel_Rep_Facturas03", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qrySIO8EXVT4120_Sel_Rep_Facturas03(ByVal Estacion As String, ByVal intEmpresa As Integer, ByVal intEstacion As Integer, ByVal Opcion As Integer, ByVal intCliente As Integer, ByVal RFC As String, ByVal Fecha_inicial As Date, ByVal Fecha_final As Date, ByVal Folio_inicial As Integer, ByVal Folio_Final As Integer, ByVal Documento As String, ByVal intEstatus As Integer, ByVal Orden As Integer, ByVal NombreEstacion As String) As clsqryEXVT4120_Sel_Rep_Facturas03()
            ' Slots 0 to 13 follow the parameter list exactly: Estacion, intEmpresa, intEstacion,
            ' Opcion, intCliente, RFC, the two dates, the two folios, Documento, intEstatus, Orden
            ' and NombreEstacion.
            Dim results() As Object = Me.Invoke("qrySIO8EXVT4120_Sel_Rep_Facturas03", New Object() {Estacion, intEmpresa, intEstacion, Opcion, intCliente, RFC, Fecha_inicial, Fecha_final, Folio_inicial, Folio_Final, Documento, intEstatus, Orden, NombreEstacion})
            ' The result type is named clsqryEXVT4120_Sel_Rep_Facturas03, which differs from the
            ' operation name. Renaming either one does not rename the other.
            Return CType(results(0),clsqryEXVT4120_Sel_Rep_Facturas03())
        End Function
        
        Public Overloads Sub qrySIO8EXVT4120_Sel_Rep_Facturas03Async(ByVal Estacion As String, ByVal intEmpresa As Integer, ByVal intEstacion As Integer, ByVal Opcion As Integer, ByVal intCliente As Integer, ByVal RFC As String, ByVal Fecha_inicial As Date, ByVal Fecha_final As Date, ByVal Folio_inicial As Integer, ByVal Folio_Final As Integer, ByVal Documento As String, ByVal intEstatus As Integer, ByVal Orden As Integer, ByVal NombreEstacion As String)
            Me.qrySIO8EXVT4120_Sel_Rep_Facturas03Async(Estacion, intEmpresa, intEstacion, Opcion, intCliente, RFC, Fecha_inicial, Fecha_final, Folio_inicial, Folio_Final, Documento, intEstatus, Orden, NombreEstacion, Nothing)
        End Sub
        
        Public Overloads Sub qrySIO8EXVT4120_Sel_Rep_Facturas03Async(ByVal Estacion As String, ByVal intEmpresa As Integer, ByVal intEstacion As Integer, ByVal Opcion As Integer, ByVal intCliente As Integer, ByVal RFC As String, ByVal Fecha_inicial As Date, ByVal Fecha_final As Date, ByVal Folio_inicial As Integer, ByVal Folio_Final As Integer, ByVal Documento As String, ByVal intEstatus As Integer, ByVal Orden As Integer, ByVal NombreEstacion As String, ByVal userState As Object)
            If (Me.qrySIO8EXVT4120_Sel_Rep_Facturas03OperationCompleted Is Nothing) Then
                Me.qrySIO8EXVT4120_Sel_Rep_Facturas03OperationCompleted = AddressOf Me.OnqrySIO8EXVT4120_Sel_Rep_Facturas03OperationCompleted
            End If
            ' This must list the same fourteen values in the same order as the synchronous
            ' function.
            Me.InvokeAsync("qrySIO8EXVT4120_Sel_Rep_Facturas03", New Object() {Estacion, intEmpresa, intEstacion, Opcion, intCliente, RFC, Fecha_inicial, Fecha_final, Folio_inicial, Folio_Final, Documento, intEstatus, Orden, NombreEstacion}, Me.qrySIO8EXVT4120_Sel_Rep_Facturas03OperationCompleted, userState)
        End Sub
        
        Private Sub OnqrySIO8EXVT4120_Sel_Rep_Facturas03OperationCompleted(ByVal arg As Object)
            ' Without a subscriber, this report's result is discarded once the request finishes.
            If (Not (Me.qrySIO8EXVT4120_Sel_Rep_Facturas03CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent qrySIO8EXVT4120_Sel_Rep_Facturas03Completed(Me, New qrySIO8EXVT4120_Sel_Rep_Facturas03CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Eighteen values are sent in a fixed order: strEstacion, fecha, then PU, Cant and Total
        ''' for each of Magna, Premium, Diesel and DieselMarino, then the four Jarreo values.
        ''' Nothing here relates a product's three values. For example, MagnaPU 20.5, MagnaCant 100
        ''' and MagnaTotal 2000 are sent as given, without comparing 20.5 × 100 = 2050 to 2000.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Registro_VentaCombustible", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Registro_VentaCombustible(ByVal strEstacion As String, ByVal fecha As Date, ByVal MagnaPU As Decimal, ByVal MagnaCant As Decimal, ByVal MagnaTotal As Decimal, ByVal PremiumPU As Decimal, ByVal PremiumCant As Decimal, ByVal PremiumTotal As Decimal, ByVal DieselPU As Decimal, ByVal DieselCant As Decimal, ByVal DieselTotal As Decimal, ByVal DieselMarinoPU As Decimal, ByVal DieselMarinoCant As Decimal, ByVal DieselMarinoTotal As Decimal, ByVal MagnaJarreo As Decimal, ByVal PremiumJarreo As Decimal, ByVal DieselJarreo As Decimal, ByVal DieselMarinoJarreo As Decimal) As String
            ' All sixteen amounts are Decimal, so the serializer keeps their exact decimal digits
            ' instead of converting through floating point.
            Dim results() As Object = Me.Invoke("Registro_VentaCombustible", New Object() {strEstacion, fecha, MagnaPU, MagnaCant, MagnaTotal, PremiumPU, PremiumCant, PremiumTotal, DieselPU, DieselCant, DieselTotal, DieselMarinoPU, DieselMarinoCant, DieselMarinoTotal, MagnaJarreo, PremiumJarreo, DieselJarreo, DieselMarinoJarreo})
            ' The server's reply is a single String at index 0, and it is Nothing if the response
            ' carries no value.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Registro_VentaCombustibleAsync(ByVal strEstacion As String, ByVal fecha As Date, ByVal MagnaPU As Decimal, ByVal MagnaCant As Decimal, ByVal MagnaTotal As Decimal, ByVal PremiumPU As Decimal, ByVal PremiumCant As Decimal, ByVal PremiumTotal As Decimal, ByVal DieselPU As Decimal, ByVal DieselCant As Decimal, ByVal DieselTotal As Decimal, ByVal DieselMarinoPU As Decimal, ByVal DieselMarinoCant As Decimal, ByVal DieselMarinoTotal As Decimal, ByVal MagnaJarreo As Decimal, ByVal PremiumJarreo As Decimal, ByVal DieselJarreo As Decimal, ByVal DieselMarinoJarreo As Decimal)
            ' Forwards every amount unchanged and appends Nothing as userState.
            Me.Registro_VentaCombustibleAsync(strEstacion, fecha, MagnaPU, MagnaCant, MagnaTotal, PremiumPU, PremiumCant, PremiumTotal, DieselPU, DieselCant, DieselTotal, DieselMarinoPU, DieselMarinoCant, DieselMarinoTotal, MagnaJarreo, PremiumJarreo, DieselJarreo, DieselMarinoJarreo, Nothing)
        End Sub
        
        Public Overloads Sub Registro_VentaCombustibleAsync(ByVal strEstacion As String, ByVal fecha As Date, ByVal MagnaPU As Decimal, ByVal MagnaCant As Decimal, ByVal MagnaTotal As Decimal, ByVal PremiumPU As Decimal, ByVal PremiumCant As Decimal, ByVal PremiumTotal As Decimal, ByVal DieselPU As Decimal, ByVal DieselCant As Decimal, ByVal DieselTotal As Decimal, ByVal DieselMarinoPU As Decimal, ByVal DieselMarinoCant As Decimal, ByVal DieselMarinoTotal As Decimal, ByVal MagnaJarreo As Decimal, ByVal PremiumJarreo As Decimal, ByVal DieselJarreo As Decimal, ByVal DieselMarinoJarreo As Decimal, ByVal userState As Object)
            ' The callback is created once per proxy, like every other operation here.
            If (Me.Registro_VentaCombustibleOperationCompleted Is Nothing) Then
                Me.Registro_VentaCombustibleOperationCompleted = AddressOf Me.OnRegistro_VentaCombustibleOperationCompleted
            End If
            ' Same eighteen-slot order as Registro_VentaCombustible. Because sixteen slots share
            ' the Decimal type, a transposed pair compiles without warning and the server stores
            ' the values in the wrong fields.
            Me.InvokeAsync("Registro_VentaCombustible", New Object() {strEstacion, fecha, MagnaPU, MagnaCant, MagnaTotal, PremiumPU, PremiumCant, PremiumTotal, DieselPU, DieselCant, DieselTotal, DieselMarinoPU, DieselMarinoCant, DieselMarinoTotal, MagnaJarreo, PremiumJarreo, DieselJarreo, DieselMarinoJarreo}, Me.Registro_VentaCombustibleOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace

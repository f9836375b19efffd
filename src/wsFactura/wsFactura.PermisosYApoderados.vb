' Client proxy that sends each call to a remote web service as a SOAP request, using the inherited
' SoapHttpClientProtocol machinery. Each remote operation gets three entry points. The blocking
' method calls Invoke and casts the first result. Of the two Async overloads, the shorter passes a
' Nothing state to the longer. The longer one lazily stores a callback delegate in a per-operation
' field of this instance and hands it to InvokeAsync. When the call ends, that callback unwraps
' InvokeCompletedEventArgs and raises the matching Completed event, but only if a handler is
' attached, so handlers must be subscribed before an async call starts.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsFactura
    
    Partial Public Class wsFactura
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The SOAP action URI, the request and response namespaces, and the Literal/Wrapped style
        ''' together fix the wire format: the arguments travel as child elements of a
        ''' RegenerarFactura element in that namespace. Changing any of these values changes the
        ''' message the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RegenerarFactura", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RegenerarFactura(ByVal RFCEmpresa As String, ByVal LetraFolio As String, ByVal Factura As Integer) As Resultado
            ' Invoke finds this method's SOAP metadata through the name string, so the string must
            ' match the method name. The array must follow the parameter order, here RFCEmpresa,
            ' LetraFolio, Factura. A SOAP fault or transport failure is thrown from this call as
            ' an exception.
            Dim results() As Object = Me.Invoke("RegenerarFactura", New Object() {RFCEmpresa, LetraFolio, Factura})
            ' Element 0 of the array that Invoke returns holds the deserialized return value,
            ' converted here to Resultado.
            Return CType(results(0),Resultado)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as the state, so the Completed handler sees
        ''' Nothing in UserState and cannot tell this call apart from other stateless calls.
        ''' </summary>
        Public Overloads Sub RegenerarFacturaAsync(ByVal RFCEmpresa As String, ByVal LetraFolio As String, ByVal Factura As Integer)
            Me.RegenerarFacturaAsync(RFCEmpresa, LetraFolio, Factura, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the request without blocking. The outcome arrives only through the
        ''' RegenerarFacturaCompleted event, never as a return value, and failures are reported
        ''' there instead of being thrown.
        ''' </summary>
        Public Overloads Sub RegenerarFacturaAsync(ByVal RFCEmpresa As String, ByVal LetraFolio As String, ByVal Factura As Integer, ByVal userState As Object)
            ' The callback delegate is created on the first async call and reused by every later
            ' call on this instance.
            If (Me.RegenerarFacturaOperationCompleted Is Nothing) Then
                Me.RegenerarFacturaOperationCompleted = AddressOf Me.OnRegenerarFacturaOperationCompleted
            End If
            ' userState comes back unchanged in the event arguments, which lets one handler match
            ' replies to several concurrent calls.
            Me.InvokeAsync("RegenerarFactura", New Object() {RFCEmpresa, LetraFolio, Factura}, Me.RegenerarFacturaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per async request when it ends, whether it succeeded, failed or was cancelled.
        ''' arg is the InvokeCompletedEventArgs that InvokeAsync passes to the callback.
        ''' </summary>
        Private Sub OnRegenerarFacturaOperationCompleted(ByVal arg As Object)
            ' RegenerarFacturaCompletedEvent is the implicit delegate field behind the event. When
            ' no handler is attached, the reply, including any error, is dropped without notice.
            If (Not (Me.RegenerarFacturaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args carry the raw results array together with the error, the cancel
                ' flag and the caller's state, so the handler reads the whole outcome from one
                ' object.
                RaiseEvent RegenerarFacturaCompleted(Me, New RegenerarFacturaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Uses the same document/literal wrapped binding as the other operations, with
        ''' EliminaDirecciones as both the action suffix and the wrapper element name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EliminaDirecciones", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EliminaDirecciones(ByVal Cliente As Integer) As Resultado
            ' Sends a single Integer, Cliente. A SOAP fault is raised here as an exception;
            ' anything the server reports inside the returned Resultado is left to the caller to
            ' inspect.
            Dim results() As Object = Me.Invoke("EliminaDirecciones", New Object() {Cliente})
            Return CType(results(0),Resultado)
        End Function
        
        ''' <summary>
        ''' Shorter overload that forwards with a Nothing state.
        ''' </summary>
        Public Overloads Sub EliminaDireccionesAsync(ByVal Cliente As Integer)
            Me.EliminaDireccionesAsync(Cliente, Nothing)
        End Sub
        
        ''' <summary>
        ''' Binds OnEliminaDireccionesOperationCompleted to its field on first use, then queues the
        ''' call, so this method returns before the server answers.
        ''' </summary>
        Public Overloads Sub EliminaDireccionesAsync(ByVal Cliente As Integer, ByVal userState As Object)
            If (Me.EliminaDireccionesOperationCompleted Is Nothing) Then
                Me.EliminaDireccionesOperationCompleted = AddressOf Me.OnEliminaDireccionesOperationCompleted
            End If
            Me.InvokeAsync("EliminaDirecciones", New Object() {Cliente}, Me.EliminaDireccionesOperationCompleted, userState)
        End Sub
        
        Private Sub OnEliminaDireccionesOperationCompleted(ByVal arg As Object)
            ' Nothing is raised unless a handler is subscribed to EliminaDireccionesCompleted, so
            ' subscribe before calling the Async method.
            If (Not (Me.EliminaDireccionesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EliminaDireccionesCompleted(Me, New EliminaDireccionesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Action URI and wrapper element are both EliminaCorreos; the binding settings match the
        ''' other operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EliminaCorreos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EliminaCorreos(ByVal Cliente As Integer) As Resultado
            ' Same shape as EliminaDirecciones: one Integer, Cliente, goes in, and the first
            ' result is cast to Resultado.
            Dim results() As Object = Me.Invoke("EliminaCorreos", New Object() {Cliente})
            Return CType(results(0),Resultado)
        End Function
        
        Public Overloads Sub EliminaCorreosAsync(ByVal Cliente As Integer)
            Me.EliminaCorreosAsync(Cliente, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delegate field is initialised once per instance and shared by all later
        ''' EliminaCorreos async calls.
        ''' </summary>
        Public Overloads Sub EliminaCorreosAsync(ByVal Cliente As Integer, ByVal userState As Object)
            If (Me.EliminaCorreosOperationCompleted Is Nothing) Then
                Me.EliminaCorreosOperationCompleted = AddressOf Me.OnEliminaCorreosOperationCompleted
            End If
            Me.InvokeAsync("EliminaCorreos", New Object() {Cliente}, Me.EliminaCorreosOperationCompleted, userState)
        End Sub
        
        Private Sub OnEliminaCorreosOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the completion, including any failure, goes unreported.
            If (Not (Me.EliminaCorreosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EliminaCorreosCompleted(Me, New EliminaCorreosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Declared as a Sub, so the client exposes no return value for this operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReenviarFactura", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ReenviarFactura(ByVal RFC As String, ByVal letrafolio As String, ByVal factura As Integer)
            ' The results array from Invoke is discarded, so only an exception signals failure.
            ' The values are sent in the order RFC, letrafolio, factura.
            Me.Invoke("ReenviarFactura", New Object() {RFC, letrafolio, factura})
        End Sub
        
        Public Overloads Sub ReenviarFacturaAsync(ByVal RFC As String, ByVal letrafolio As String, ByVal factura As Integer)
            Me.ReenviarFacturaAsync(RFC, letrafolio, factura, Nothing)
        End Sub
        
        Public Overloads Sub ReenviarFacturaAsync(ByVal RFC As String, ByVal letrafolio As String, ByVal factura As Integer, ByVal userState As Object)
            If (Me.ReenviarFacturaOperationCompleted Is Nothing) Then
                Me.ReenviarFacturaOperationCompleted = AddressOf Me.OnReenviarFacturaOperationCompleted
            End If
            ' Queues the request with the shared ReenviarFactura callback; the call returns at
            ' once.
            Me.InvokeAsync("ReenviarFactura", New Object() {RFC, letrafolio, factura}, Me.ReenviarFacturaOperationCompleted, userState)
        End Sub
        
        Private Sub OnReenviarFacturaOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReenviarFacturaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' With no return value there is no Results to expose, so the plain
                ' AsyncCompletedEventArgs is raised, carrying only Error, Cancelled and UserState.
                RaiseEvent ReenviarFacturaCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' BorrarPDF action; request elements are wrapped in a BorrarPDF element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/BorrarPDF", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub BorrarPDF(ByVal filename As String)
            ' Sends only the filename string. As with the other Sub operations, the result array
            ' is ignored.
            Me.Invoke("BorrarPDF", New Object() {filename})
        End Sub
        
        Public Overloads Sub BorrarPDFAsync(ByVal filename As String)
            Me.BorrarPDFAsync(filename, Nothing)
        End Sub
        
        ''' <summary>
        ''' The callback field is filled lazily, then the request is queued with the caller's state.
        ''' </summary>
        Public Overloads Sub BorrarPDFAsync(ByVal filename As String, ByVal userState As Object)
            If (Me.BorrarPDFOperationCompleted Is Nothing) Then
                Me.BorrarPDFOperationCompleted = AddressOf Me.OnBorrarPDFOperationCompleted
            End If
            Me.InvokeAsync("BorrarPDF", New Object() {filename}, Me.BorrarPDFOperationCompleted, userState)
        End Sub
        
        Private Sub OnBorrarPDFOperationCompleted(ByVal arg As Object)
            If (Not (Me.BorrarPDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised with AsyncCompletedEventArgs, so a handler has to check Error, which is
                ' the only sign that the call failed.
                RaiseEvent BorrarPDFCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The response element of ObtienePermisosFac is deserialized into a Permisos instance.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtienePermisosFac", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtienePermisosFac(ByVal Usuario As String) As Permisos
            ' Usuario is the only argument sent.
            Dim results() As Object = Me.Invoke("ObtienePermisosFac", New Object() {Usuario})
            ' The first result is cast to Permisos.
            Return CType(results(0),Permisos)
        End Function
        
        Public Overloads Sub ObtienePermisosFacAsync(ByVal Usuario As String)
            Me.ObtienePermisosFacAsync(Usuario, Nothing)
        End Sub
        
        ''' <summary>
        ''' On the first call this binds OnObtienePermisosFacOperationCompleted, and later calls
        ''' reuse it.
        ''' </summary>
        Public Overloads Sub ObtienePermisosFacAsync(ByVal Usuario As String, ByVal userState As Object)
            If (Me.ObtienePermisosFacOperationCompleted Is Nothing) Then
                Me.ObtienePermisosFacOperationCompleted = AddressOf Me.OnObtienePermisosFacOperationCompleted
            End If
            Me.InvokeAsync("ObtienePermisosFac", New Object() {Usuario}, Me.ObtienePermisosFacOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtienePermisosFacOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtienePermisosFacCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args hold the raw results array, from which the handler reads the
                ' Permisos value when Error is Nothing and the call was not cancelled.
                RaiseEvent ObtienePermisosFacCompleted(Me, New ObtienePermisosFacCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two-argument operation whose wrapper element is ObtenerPermisosEspeciales.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerPermisosEspeciales", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerPermisosEspeciales(ByVal Modulo As String, ByVal Usuario As String) As PermisosEspeciales
            ' Two strings go in the order Modulo then Usuario. The serializer maps array positions
            ' to parameters, so swapping them would send each value under the other element's
            ' name.
            Dim results() As Object = Me.Invoke("ObtenerPermisosEspeciales", New Object() {Modulo, Usuario})
            ' The first result is cast to PermisosEspeciales.
            Return CType(results(0),PermisosEspeciales)
        End Function
        
        Public Overloads Sub ObtenerPermisosEspecialesAsync(ByVal Modulo As String, ByVal Usuario As String)
            Me.ObtenerPermisosEspecialesAsync(Modulo, Usuario, Nothing)
        End Sub
        
        ''' <summary>
        ''' The three-argument overload is the one that does the work; the two-argument one only
        ''' adds a Nothing state.
        ''' </summary>
        Public Overloads Sub ObtenerPermisosEspecialesAsync(ByVal Modulo As String, ByVal Usuario As String, ByVal userState As Object)
            If (Me.ObtenerPermisosEspecialesOperationCompleted Is Nothing) Then
                Me.ObtenerPermisosEspecialesOperationCompleted = AddressOf Me.OnObtenerPermisosEspecialesOperationCompleted
            End If
            Me.InvokeAsync("ObtenerPermisosEspeciales", New Object() {Modulo, Usuario}, Me.ObtenerPermisosEspecialesOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerPermisosEspecialesOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtenerPermisosEspecialesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards Results so the handler can obtain the PermisosEspeciales value.
                RaiseEvent ObtenerPermisosEspecialesCompleted(Me, New ObtenerPermisosEspecialesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ObtieneConfEst action; the response element is deserialized into ConfEstaciones.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtieneConfEst", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtieneConfEst(ByVal Estacion As Integer) As ConfEstaciones
            ' An Integer, Estacion, selects what is fetched. The returned ConfEstaciones is the
            ' same type that GuardaConfEstacion accepts, so a read-modify-write round trip can
            ' pass it straight through.
            Dim results() As Object = Me.Invoke("ObtieneConfEst", New Object() {Estacion})
            ' The cast takes element 0, the only return value of this operation.
            Return CType(results(0),ConfEstaciones)
        End Function
        
        Public Overloads Sub ObtieneConfEstAsync(ByVal Estacion As Integer)
            Me.ObtieneConfEstAsync(Estacion, Nothing)
        End Sub
        
        ''' <summary>
        ''' The callback is bound lazily, then the request is queued with the caller's state object.
        ''' </summary>
        Public Overloads Sub ObtieneConfEstAsync(ByVal Estacion As Integer, ByVal userState As Object)
            If (Me.ObtieneConfEstOperationCompleted Is Nothing) Then
                Me.ObtieneConfEstOperationCompleted = AddressOf Me.OnObtieneConfEstOperationCompleted
            End If
            Me.InvokeAsync("ObtieneConfEst", New Object() {Estacion}, Me.ObtieneConfEstOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtieneConfEstOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtieneConfEstCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' No event is raised without a subscriber. Otherwise the handler receives the
                ' results along with any error or cancellation.
                RaiseEvent ObtieneConfEstCompleted(Me, New ObtieneConfEstCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' AgregaPermisoEstacion takes a user and an array of integers.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AgregaPermisoEstacion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AgregaPermisoEstacion(ByVal Usuario As String, ByVal Estacion() As Integer)
            ' The whole Estacion array travels as one argument, serialized as an XML array of
            ' integers inside a single request, rather than as one call per element.
            Me.Invoke("AgregaPermisoEstacion", New Object() {Usuario, Estacion})
        End Sub
        
        ''' <summary>
        ''' Shorter overload that forwards the same array reference with a Nothing state.
        ''' </summary>
        Public Overloads Sub AgregaPermisoEstacionAsync(ByVal Usuario As String, ByVal Estacion() As Integer)
            Me.AgregaPermisoEstacionAsync(Usuario, Estacion, Nothing)
        End Sub
        
        Public Overloads Sub AgregaPermisoEstacionAsync(ByVal Usuario As String, ByVal Estacion() As Integer, ByVal userState As Object)
            If (Me.AgregaPermisoEstacionOperationCompleted Is Nothing) Then
                Me.AgregaPermisoEstacionOperationCompleted = AddressOf Me.OnAgregaPermisoEstacionOperationCompleted
            End If
            ' Usuario and the Estacion array are sent together; the call returns before the
            ' request completes.
            Me.InvokeAsync("AgregaPermisoEstacion", New Object() {Usuario, Estacion}, Me.AgregaPermisoEstacionOperationCompleted, userState)
        End Sub
        
        Private Sub OnAgregaPermisoEstacionOperationCompleted(ByVal arg As Object)
            If (Not (Me.AgregaPermisoEstacionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised without results, because the operation returns nothing.
                RaiseEvent AgregaPermisoEstacionCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' QuitarPermisoEstacion action with a single string element in the wrapper.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/QuitarPermisoEstacion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub QuitarPermisoEstacion(ByVal Usuario As String)
            ' Takes only Usuario, with no Estacion list.
            Me.Invoke("QuitarPermisoEstacion", New Object() {Usuario})
        End Sub
        
        Public Overloads Sub QuitarPermisoEstacionAsync(ByVal Usuario As String)
            Me.QuitarPermisoEstacionAsync(Usuario, Nothing)
        End Sub
        
        ''' <summary>
        ''' The field is set once to OnQuitarPermisoEstacionOperationCompleted, then the request is
        ''' queued.
        ''' </summary>
        Public Overloads Sub QuitarPermisoEstacionAsync(ByVal Usuario As String, ByVal userState As Object)
            If (Me.QuitarPermisoEstacionOperationCompleted Is Nothing) Then
                Me.QuitarPermisoEstacionOperationCompleted = AddressOf Me.OnQuitarPermisoEstacionOperationCompleted
            End If
            Me.InvokeAsync("QuitarPermisoEstacion", New Object() {Usuario}, Me.QuitarPermisoEstacionOperationCompleted, userState)
        End Sub
        
        Private Sub OnQuitarPermisoEstacionOperationCompleted(ByVal arg As Object)
            If (Not (Me.QuitarPermisoEstacionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A handler learns of success only by finding Error Nothing and Cancelled False.
                RaiseEvent QuitarPermisoEstacionCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The AgregaPermiso wrapper element holds six child elements, one per parameter.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AgregaPermiso", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AgregaPermiso(ByVal Usuario As String, ByVal Pantalla As String, ByVal Agregar As Boolean, ByVal Modificar As Boolean, ByVal Eliminar As Boolean, ByVal Buscar As Boolean)
            ' Six values go in signature order: Usuario, Pantalla, then the Boolean flags Agregar,
            ' Modificar, Eliminar and Buscar. The flags are positional, so reordering the array
            ' would send each flag under the wrong element.
            Me.Invoke("AgregaPermiso", New Object() {Usuario, Pantalla, Agregar, Modificar, Eliminar, Buscar})
        End Sub
        
        ''' <summary>
        ''' Short overload that forwards all six values plus a Nothing state.
        ''' </summary>
        Public Overloads Sub AgregaPermisoAsync(ByVal Usuario As String, ByVal Pantalla As String, ByVal Agregar As Boolean, ByVal Modificar As Boolean, ByVal Eliminar As Boolean, ByVal Buscar As Boolean)
            Me.AgregaPermisoAsync(Usuario, Pantalla, Agregar, Modificar, Eliminar, Buscar, Nothing)
        End Sub
        
        Public Overloads Sub AgregaPermisoAsync(ByVal Usuario As String, ByVal Pantalla As String, ByVal Agregar As Boolean, ByVal Modificar As Boolean, ByVal Eliminar As Boolean, ByVal Buscar As Boolean, ByVal userState As Object)
            If (Me.AgregaPermisoOperationCompleted Is Nothing) Then
                Me.AgregaPermisoOperationCompleted = AddressOf Me.OnAgregaPermisoOperationCompleted
            End If
            ' Sends the same six-value array as the blocking call, through the lazily bound
            ' AgregaPermiso callback.
            Me.InvokeAsync("AgregaPermiso", New Object() {Usuario, Pantalla, Agregar, Modificar, Eliminar, Buscar}, Me.AgregaPermisoOperationCompleted, userState)
        End Sub
        
        Private Sub OnAgregaPermisoOperationCompleted(ByVal arg As Object)
            If (Not (Me.AgregaPermisoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised with plain AsyncCompletedEventArgs, because AgregaPermiso returns
                ' nothing.
                RaiseEvent AgregaPermisoCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' QuitarPermiso action, whose wrapper element holds only Usuario.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/QuitarPermiso", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub QuitarPermiso(ByVal Usuario As String)
            ' Only Usuario is sent; no Pantalla is passed.
            Me.Invoke("QuitarPermiso", New Object() {Usuario})
        End Sub
        
        Public Overloads Sub QuitarPermisoAsync(ByVal Usuario As String)
            Me.QuitarPermisoAsync(Usuario, Nothing)
        End Sub
        
        ''' <summary>
        ''' The callback field is bound on the first async QuitarPermiso call.
        ''' </summary>
        Public Overloads Sub QuitarPermisoAsync(ByVal Usuario As String, ByVal userState As Object)
            If (Me.QuitarPermisoOperationCompleted Is Nothing) Then
                Me.QuitarPermisoOperationCompleted = AddressOf Me.OnQuitarPermisoOperationCompleted
            End If
            Me.InvokeAsync("QuitarPermiso", New Object() {Usuario}, Me.QuitarPermisoOperationCompleted, userState)
        End Sub
        
        Private Sub OnQuitarPermisoOperationCompleted(ByVal arg As Object)
            If (Not (Me.QuitarPermisoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Reports completion, error or cancellation without results.
                RaiseEvent QuitarPermisoCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' GuardaConfEstacion sends a complex ConfEstaciones object alongside an Integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaConfEstacion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub GuardaConfEstacion(ByVal Estacion As Integer, ByVal CFG As ConfEstaciones)
            ' The ConfEstaciones object is serialized into the request by the XML serializer,
            ' alongside Estacion. Its serializable members, as they stand at this call, are what
            ' the server receives.
            Me.Invoke("GuardaConfEstacion", New Object() {Estacion, CFG})
        End Sub
        
        ''' <summary>
        ''' Forwards both arguments with a Nothing state.
        ''' </summary>
        Public Overloads Sub GuardaConfEstacionAsync(ByVal Estacion As Integer, ByVal CFG As ConfEstaciones)
            Me.GuardaConfEstacionAsync(Estacion, CFG, Nothing)
        End Sub
        
        Public Overloads Sub GuardaConfEstacionAsync(ByVal Estacion As Integer, ByVal CFG As ConfEstaciones, ByVal userState As Object)
            If (Me.GuardaConfEstacionOperationCompleted Is Nothing) Then
                Me.GuardaConfEstacionOperationCompleted = AddressOf Me.OnGuardaConfEstacionOperationCompleted
            End If
            ' Estacion and CFG are queued together; any failure to serialize or send shows up in
            ' the Completed event's Error.
            Me.InvokeAsync("GuardaConfEstacion", New Object() {Estacion, CFG}, Me.GuardaConfEstacionOperationCompleted, userState)
        End Sub
        
        Private Sub OnGuardaConfEstacionOperationCompleted(ByVal arg As Object)
            If (Not (Me.GuardaConfEstacionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The operation returns nothing, so only the error, cancel flag and state are
                ' passed on.
                RaiseEvent GuardaConfEstacionCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ObtenerApoderado action; its response element is deserialized into Apoderado.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerApoderado", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerApoderado(ByVal Cliente As Integer) As Apoderado
            ' An Integer, Cliente, is the only argument.
            Dim results() As Object = Me.Invoke("ObtenerApoderado", New Object() {Cliente})
            ' The first result is cast to Apoderado.
            Return CType(results(0),Apoderado)
        End Function
        
        Public Overloads Sub ObtenerApoderadoAsync(ByVal Cliente As Integer)
            Me.ObtenerApoderadoAsync(Cliente, Nothing)
        End Sub
        
        ''' <summary>
        ''' The callback is bound lazily and the request queued with the caller's state.
        ''' </summary>
        Public Overloads Sub ObtenerApoderadoAsync(ByVal Cliente As Integer, ByVal userState As Object)
            If (Me.ObtenerApoderadoOperationCompleted Is Nothing) Then
                Me.ObtenerApoderadoOperationCompleted = AddressOf Me.OnObtenerApoderadoOperationCompleted
            End If
            Me.InvokeAsync("ObtenerApoderado", New Object() {Cliente}, Me.ObtenerApoderadoOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerApoderadoOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtenerApoderadoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args carry the results from which the handler reads the Apoderado
                ' value.
                RaiseEvent ObtenerApoderadoCompleted(Me, New ObtenerApoderadoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ObtenerAnexo action; its response element is deserialized into ClienteAnexo.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerAnexo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerAnexo(ByVal Cliente As Integer) As ClienteAnexo
            ' Takes the same Integer Cliente as ObtenerApoderado, through a separate remote
            ' operation.
            Dim results() As Object = Me.Invoke("ObtenerAnexo", New Object() {Cliente})
            ' The first result is cast to ClienteAnexo.
            Return CType(results(0),ClienteAnexo)
        End Function
        
        Public Overloads Sub ObtenerAnexoAsync(ByVal Cliente As Integer)
            Me.ObtenerAnexoAsync(Cliente, Nothing)
        End Sub
        
        ''' <summary>
        ''' Binds OnObtenerAnexoOperationCompleted on first use, then queues the call.
        ''' </summary>
        Public Overloads Sub ObtenerAnexoAsync(ByVal Cliente As Integer, ByVal userState As Object)
            If (Me.ObtenerAnexoOperationCompleted Is Nothing) Then
                Me.ObtenerAnexoOperationCompleted = AddressOf Me.OnObtenerAnexoOperationCompleted
            End If
            Me.InvokeAsync("ObtenerAnexo", New Object() {Cliente}, Me.ObtenerAnexoOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerAnexoOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtenerAnexoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Like the other value-returning operations, this passes the results to the
                ' handler only when a subscriber exists.
                RaiseEvent ObtenerAnexoCompleted(Me, New ObtenerAnexoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace

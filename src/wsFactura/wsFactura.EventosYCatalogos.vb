' Calls operations of a remote SOAP web service from a client class, with two forms for each
' operation. The blocking form is a function that sends the request and converts element 0 of the
' reply array to the declared return type. The non-blocking form is a pair of Async subs that
' start the same request and return at once. On that async path, the short overload passes Nothing
' as user state to the longer one, which caches a per-operation completion delegate and calls
' InvokeAsync; that delegate later wraps the outcome and raises the matching Completed event. The
' name string given to Invoke and InvokeAsync must match the attributed synchronous method,
' because the base class looks up that method's SOAP settings by this name.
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
        
        '''<remarks/>
        Public Event QuitarCodigosCompleted As QuitarCodigosCompletedEventHandler
        
        '''<remarks/>
        Public Event ObtenerCodigosCompleted As ObtenerCodigosCompletedEventHandler
        
        '''<remarks/>
        Public Event ConsultaRFCCodCompleted As ConsultaRFCCodCompletedEventHandler
        
        '''<remarks/>
        Public Event ConsultaFolioFacturaCompleted As ConsultaFolioFacturaCompletedEventHandler
        
        '''<remarks/>
        Public Event AgregarCodigoCompleted As AgregarCodigoCompletedEventHandler
        
        '''<remarks/>
        Public Event ReportesValesCompleted As ReportesValesCompletedEventHandler
        
        '''<remarks/>
        Public Event ConsumirValesCompleted As ConsumirValesCompletedEventHandler
        
        '''<remarks/>
        Public Event BitacoraVersionCompleted As BitacoraVersionCompletedEventHandler
        
        '''<remarks/>
        Public Event BitacoraVersionTPVCompleted As BitacoraVersionTPVCompletedEventHandler
        
        '''<remarks/>
        Public Event ValidaClienteCreditoCompleted As ValidaClienteCreditoCompletedEventHandler
        
        '''<remarks/>
        Public Event ObtieneClienteCreditoCompleted As ObtieneClienteCreditoCompletedEventHandler
        
        '''<remarks/>
        Public Event ObtieneAddendaCompleted As ObtieneAddendaCompletedEventHandler
        
        '''<remarks/>
        Public Event CancelaCFDICompleted As CancelaCFDICompletedEventHandler
        
        '''<remarks/>
        Public Event CancelarCFDICreditoCompleted As CancelarCFDICreditoCompletedEventHandler
        
        '''<remarks/>
        Public Event ReemiteFacturaCompleted As ReemiteFacturaCompletedEventHandler
        
        '''<remarks/>
        Public Event ValidarUsuarioWSCompleted As ValidarUsuarioWSCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtieneDatosFacturaImpECN", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtieneDatosFacturaImpECN(ByVal Factura As Integer, ByVal LetraFolio As String, ByVal RFCEmpresa As String) As FacturaIMPECN()
            ' Invoke blocks until the reply arrives and throws on a SOAP fault or transport
            ' failure, so nothing is returned in those cases. The three arguments are matched to
            ' the method's parameters by position, so this array must keep the order Factura,
            ' LetraFolio, RFCEmpresa.
            Dim results() As Object = Me.Invoke("ObtieneDatosFacturaImpECN", New Object() {Factura, LetraFolio, RFCEmpresa})
            ' Invoke returns the method's return value at index 0, followed by any ByRef values.
            ' This method has none, so only index 0 matters and it is cast to an array of
            ' FacturaIMPECN.
            Return CType(results(0),FacturaIMPECN())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ObtieneDatosFacturaImpECNAsync(ByVal Factura As Integer, ByVal LetraFolio As String, ByVal RFCEmpresa As String)
            ' Passes Nothing as user state, so every completion started through this overload
            ' reports UserState as Nothing and cannot be told apart by that value.
            Me.ObtieneDatosFacturaImpECNAsync(Factura, LetraFolio, RFCEmpresa, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ObtieneDatosFacturaImpECNAsync(ByVal Factura As Integer, ByVal LetraFolio As String, ByVal RFCEmpresa As String, ByVal userState As Object)
            ' The completion delegate is built on the first async call and kept in this field, so
            ' later calls on the same instance reuse one delegate instead of allocating a new one
            ' each time.
            If (Me.ObtieneDatosFacturaImpECNOperationCompleted Is Nothing) Then
                Me.ObtieneDatosFacturaImpECNOperationCompleted = AddressOf Me.OnObtieneDatosFacturaImpECNOperationCompleted
            End If
            ' Returns without waiting. When the request finishes, fails or is cancelled, the base
            ' class calls the cached delegate with an InvokeCompletedEventArgs, on the
            ' synchronization context captured at this call. A non-Nothing userState must differ
            ' from the userState of any call still pending on this instance, and CancelAsync uses
            ' it to pick the call to cancel.
            Me.InvokeAsync("ObtieneDatosFacturaImpECN", New Object() {Factura, LetraFolio, RFCEmpresa}, Me.ObtieneDatosFacturaImpECNOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the outcome of an ObtieneDatosFacturaImpECN async call and converts it into the
        ''' argument type the event declares.
        ''' </summary>
        Private Sub OnObtieneDatosFacturaImpECNOperationCompleted(ByVal arg As Object)
            ' The event's hidden backing field is Nothing while no handler is attached. In that
            ' case the outcome is dropped, including any error the call produced.
            If (Not (Me.ObtieneDatosFacturaImpECNCompletedEvent) Is Nothing) Then
                ' The base class hands over an InvokeCompletedEventArgs as arg, and this cast
                ' exposes its Results, Error, Cancelled and UserState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is forwarded as the raw object array. After an error or cancellation it
                ' may hold no usable value, so handlers should check Error and Cancelled first.
                RaiseEvent ObtieneDatosFacturaImpECNCompleted(Me, New ObtieneDatosFacturaImpECNCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaFacturaOtros", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaFacturaOtros(ByVal EncFactura As FacturaEnc, ByVal Detalles() As FacturaDet, ByVal ClienteWelridor As Integer, ByVal Area As Integer, ByVal Depto As Integer, ByVal DiasCredito As Integer) As Resultado
            ' Sends six arguments in signature order: a header object, an array of detail lines
            ' and four integers.
            Dim results() As Object = Me.Invoke("GuardaFacturaOtros", New Object() {EncFactura, Detalles, ClienteWelridor, Area, Depto, DiasCredito})
            ' CType on a class type only checks the runtime type, so a Nothing at index 0 reaches
            ' the caller as a Nothing Resultado.
            Return CType(results(0),Resultado)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GuardaFacturaOtrosAsync(ByVal EncFactura As FacturaEnc, ByVal Detalles() As FacturaDet, ByVal ClienteWelridor As Integer, ByVal Area As Integer, ByVal Depto As Integer, ByVal DiasCredito As Integer)
            ' Forwards all six values unchanged, with Nothing as user state.
            Me.GuardaFacturaOtrosAsync(EncFactura, Detalles, ClienteWelridor, Area, Depto, DiasCredito, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GuardaFacturaOtrosAsync(ByVal EncFactura As FacturaEnc, ByVal Detalles() As FacturaDet, ByVal ClienteWelridor As Integer, ByVal Area As Integer, ByVal Depto As Integer, ByVal DiasCredito As Integer, ByVal userState As Object)
            ' Uses a separate field per operation, so the delegate cached here raises only
            ' GuardaFacturaOtrosCompleted.
            If (Me.GuardaFacturaOtrosOperationCompleted Is Nothing) Then
                Me.GuardaFacturaOtrosOperationCompleted = AddressOf Me.OnGuardaFacturaOtrosOperationCompleted
            End If
            ' The argument array is built at call time in the same order as the blocking call, and
            ' userState goes to the base class unchanged.
            Me.InvokeAsync("GuardaFacturaOtros", New Object() {EncFactura, Detalles, ClienteWelridor, Area, Depto, DiasCredito}, Me.GuardaFacturaOtrosOperationCompleted, userState)
        End Sub
        
        Private Sub OnGuardaFacturaOtrosOperationCompleted(ByVal arg As Object)
            ' With no subscriber attached, nothing is raised and the outcome is lost.
            If (Not (Me.GuardaFacturaOtrosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Bundles the results array with Error, Cancelled and UserState, so a handler can
                ' match each completion to the userState it supplied.
                RaiseEvent GuardaFacturaOtrosCompleted(Me, New GuardaFacturaOtrosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EstaActivo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EstaActivo() As Boolean
            ' New Object(-1) {} is an array with upper bound -1, which means zero elements; this
            ' matches an operation that takes no parameters.
            Dim results() As Object = Me.Invoke("EstaActivo", New Object(-1) {})
            ' With Option Strict Off, CType from Object to Boolean follows Visual Basic conversion
            ' rules, so a Nothing at index 0 becomes False instead of throwing.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EstaActivoAsync()
            ' Calls started through this overload all report UserState as Nothing, so handlers can
            ' only tell them apart by their order.
            Me.EstaActivoAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub EstaActivoAsync(ByVal userState As Object)
            ' Lazily caches the delegate on first use, as the other operations do.
            If (Me.EstaActivoOperationCompleted Is Nothing) Then
                Me.EstaActivoOperationCompleted = AddressOf Me.OnEstaActivoOperationCompleted
            End If
            ' Uses the same empty argument array as the blocking EstaActivo.
            Me.InvokeAsync("EstaActivo", New Object(-1) {}, Me.EstaActivoOperationCompleted, userState)
        End Sub
        
        Private Sub OnEstaActivoOperationCompleted(ByVal arg As Object)
            ' Skips raising when no handler is attached.
            If (Not (Me.EstaActivoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The result at index 0 of Results is the Boolean the blocking form would have
                ' returned.
                RaiseEvent EstaActivoCompleted(Me, New EstaActivoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ConsultaRazonSocial", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConsultaRazonSocial(ByVal RFCCliente As String) As String()
            ' Sends one string argument and expects a String array back.
            Dim results() As Object = Me.Invoke("ConsultaRazonSocial", New Object() {RFCCliente})
            ' A Nothing at index 0 passes through as Nothing, so callers should not assume they
            ' get an array, let alone a non-empty one.
            Return CType(results(0),String())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ConsultaRazonSocialAsync(ByVal RFCCliente As String)
            ' Forwards RFCCliente with Nothing as user state.
            Me.ConsultaRazonSocialAsync(RFCCliente, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ConsultaRazonSocialAsync(ByVal RFCCliente As String, ByVal userState As Object)
            ' Creates the completion delegate once per instance.
            If (Me.ConsultaRazonSocialOperationCompleted Is Nothing) Then
                Me.ConsultaRazonSocialOperationCompleted = AddressOf Me.OnConsultaRazonSocialOperationCompleted
            End If
            ' Builds the same one-element argument array as the blocking call.
            Me.InvokeAsync("ConsultaRazonSocial", New Object() {RFCCliente}, Me.ConsultaRazonSocialOperationCompleted, userState)
        End Sub
        
        Private Sub OnConsultaRazonSocialOperationCompleted(ByVal arg As Object)
            ' Skips raising when no handler is subscribed.
            If (Not (Me.ConsultaRazonSocialCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw results so handlers read the String array through the event
                ' argument.
                RaiseEvent ConsultaRazonSocialCompleted(Me, New ConsultaRazonSocialCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerCatalogo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerCatalogo(ByVal Cat As Catalogos) As CatalogoGenerico()
            ' Cat is serialized according to its declared type Catalogos, and the reply is read as
            ' an array of CatalogoGenerico.
            Dim results() As Object = Me.Invoke("ObtenerCatalogo", New Object() {Cat})
            ' Element 0 is the whole catalog array. A Nothing there reaches the caller unchanged.
            Return CType(results(0),CatalogoGenerico())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ObtenerCatalogoAsync(ByVal Cat As Catalogos)
            ' Forwards Cat with Nothing as user state.
            Me.ObtenerCatalogoAsync(Cat, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ObtenerCatalogoAsync(ByVal Cat As Catalogos, ByVal userState As Object)
            ' Caches the delegate so repeated catalog requests share it.
            If (Me.ObtenerCatalogoOperationCompleted Is Nothing) Then
                Me.ObtenerCatalogoOperationCompleted = AddressOf Me.OnObtenerCatalogoOperationCompleted
            End If
            ' Each pending request needs its own non-Nothing userState if the caller wants to
            ' cancel it or tell it apart.
            Me.InvokeAsync("ObtenerCatalogo", New Object() {Cat}, Me.ObtenerCatalogoOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerCatalogoOperationCompleted(ByVal arg As Object)
            ' Skips raising when there is no subscriber.
            If (Not (Me.ObtenerCatalogoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the raw results through to ObtenerCatalogoCompletedEventArgs.
                RaiseEvent ObtenerCatalogoCompleted(Me, New ObtenerCatalogoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtieneVersionMinima", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtieneVersionMinima() As String
            ' With Option Strict Off, CType from Object to String gives Nothing for a Nothing
            ' reply, so an absent value reaches the caller as Nothing, not an empty string.
            Dim results() As Object = Me.Invoke("ObtieneVersionMinima", New Object(-1) {})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ObtieneVersionMinimaAsync()
            ' Forwards with Nothing as user state.
            Me.ObtieneVersionMinimaAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ObtieneVersionMinimaAsync(ByVal userState As Object)
            ' Caches the delegate once per instance.
            If (Me.ObtieneVersionMinimaOperationCompleted Is Nothing) Then
                Me.ObtieneVersionMinimaOperationCompleted = AddressOf Me.OnObtieneVersionMinimaOperationCompleted
            End If
            ' Sends an empty argument array, because the operation has no parameters.
            Me.InvokeAsync("ObtieneVersionMinima", New Object(-1) {}, Me.ObtieneVersionMinimaOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtieneVersionMinimaOperationCompleted(ByVal arg As Object)
            ' Skips raising when no handler is attached.
            If (Not (Me.ObtieneVersionMinimaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The string result stays at index 0 of the forwarded Results.
                RaiseEvent ObtieneVersionMinimaCompleted(Me, New ObtieneVersionMinimaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerAviso", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerAviso() As String
            ' Takes no arguments and returns one string.
            Dim results() As Object = Me.Invoke("ObtenerAviso", New Object(-1) {})
            ' A Nothing reply stays Nothing after this conversion.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ObtenerAvisoAsync()
            ' Forwards with Nothing as user state.
            Me.ObtenerAvisoAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ObtenerAvisoAsync(ByVal userState As Object)
            ' Caches the delegate on first use.
            If (Me.ObtenerAvisoOperationCompleted Is Nothing) Then
                Me.ObtenerAvisoOperationCompleted = AddressOf Me.OnObtenerAvisoOperationCompleted
            End If
            ' Sends the same zero-element argument array as the blocking form.
            Me.InvokeAsync("ObtenerAviso", New Object(-1) {}, Me.ObtenerAvisoOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerAvisoOperationCompleted(ByVal arg As Object)
            ' Skips raising when no handler is attached.
            If (Not (Me.ObtenerAvisoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the completion only for ObtenerAviso calls, because this delegate is
                ' cached solely in this operation's field.
                RaiseEvent ObtenerAvisoCompleted(Me, New ObtenerAvisoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtieneServicio1", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtieneServicio1() As String
            ' Takes no arguments and returns the string at index 0.
            Dim results() As Object = Me.Invoke("ObtieneServicio1", New Object(-1) {})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ObtieneServicio1Async()
            ' Forwards with Nothing as user state.
            Me.ObtieneServicio1Async(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ObtieneServicio1Async(ByVal userState As Object)
            ' Caches the delegate on first use.
            If (Me.ObtieneServicio1OperationCompleted Is Nothing) Then
                Me.ObtieneServicio1OperationCompleted = AddressOf Me.OnObtieneServicio1OperationCompleted
            End If
            ' Starts the call and returns at once.
            Me.InvokeAsync("ObtieneServicio1", New Object(-1) {}, Me.ObtieneServicio1OperationCompleted, userState)
        End Sub
        
        Private Sub OnObtieneServicio1OperationCompleted(ByVal arg As Object)
            ' Skips raising when no handler is attached.
            If (Not (Me.ObtieneServicio1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards Results, Error, Cancelled and UserState unchanged.
                RaiseEvent ObtieneServicio1Completed(Me, New ObtieneServicio1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtieneServicio2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtieneServicio2() As String
            ' Same shape as ObtieneServicio1, but it calls a separately named operation.
            Dim results() As Object = Me.Invoke("ObtieneServicio2", New Object(-1) {})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ObtieneServicio2Async()
            ' Forwards with Nothing as user state.
            Me.ObtieneServicio2Async(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ObtieneServicio2Async(ByVal userState As Object)
            ' Uses its own cached field, separate from ObtieneServicio1's field.
            If (Me.ObtieneServicio2OperationCompleted Is Nothing) Then
                Me.ObtieneServicio2OperationCompleted = AddressOf Me.OnObtieneServicio2OperationCompleted
            End If
            ' Starts the call and returns at once.
            Me.InvokeAsync("ObtieneServicio2", New Object(-1) {}, Me.ObtieneServicio2OperationCompleted, userState)
        End Sub
        
        Private Sub OnObtieneServicio2OperationCompleted(ByVal arg As Object)
            ' Skips raising when no handler is attached.
            If (Not (Me.ObtieneServicio2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the raw outcome to ObtieneServicio2Completed.
                RaiseEvent ObtieneServicio2Completed(Me, New ObtieneServicio2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardarRazonSocial", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub GuardarRazonSocial(ByVal RFCCliente As String, ByVal Razones() As String)
            ' GuardarRazonSocial declares no return value, so the array Invoke returns is ignored.
            ' A fault still surfaces as an exception from this line.
            Me.Invoke("GuardarRazonSocial", New Object() {RFCCliente, Razones})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GuardarRazonSocialAsync(ByVal RFCCliente As String, ByVal Razones() As String)
            ' Forwards RFCCliente and Razones with Nothing as user state.
            Me.GuardarRazonSocialAsync(RFCCliente, Razones, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GuardarRazonSocialAsync(ByVal RFCCliente As String, ByVal Razones() As String, ByVal userState As Object)
            ' Caches the delegate on first use.
            If (Me.GuardarRazonSocialOperationCompleted Is Nothing) Then
                Me.GuardarRazonSocialOperationCompleted = AddressOf Me.OnGuardarRazonSocialOperationCompleted
            End If
            ' The argument order RFCCliente, Razones must match the parameter order of
            ' GuardarRazonSocial.
            Me.InvokeAsync("GuardarRazonSocial", New Object() {RFCCliente, Razones}, Me.GuardarRazonSocialOperationCompleted, userState)
        End Sub
        
        Private Sub OnGuardarRazonSocialOperationCompleted(ByVal arg As Object)
            ' Skips raising when no handler is attached.
            If (Not (Me.GuardarRazonSocialCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' There is no return value, so Results is not passed on and the plain
                ' AsyncCompletedEventArgs is used; handlers see only Error, Cancelled and
                ' UserState.
                RaiseEvent GuardarRazonSocialCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PrecioUnitario", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PrecioUnitario(ByVal Producto As Integer, ByVal IVA As Decimal, ByVal Fecha As Date, ByVal Monto As Decimal) As Decimal
            ' Sends four values in signature order: an Integer, a Decimal, a Date and another
            ' Decimal.
            Dim results() As Object = Me.Invoke("PrecioUnitario", New Object() {Producto, IVA, Fecha, Monto})
            ' With Option Strict Off, CType from Object to Decimal gives 0 for a Nothing at index
            ' 0 instead of throwing.
            Return CType(results(0),Decimal)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PrecioUnitarioAsync(ByVal Producto As Integer, ByVal IVA As Decimal, ByVal Fecha As Date, ByVal Monto As Decimal)
            ' Forwards the four values, with Nothing as user state, to the overload that also
            ' takes userState.
            Me.PrecioUnitarioAsync(Producto, IVA, Fecha, Monto, Nothing)
        End Sub
        
    End Class
    
End Namespace

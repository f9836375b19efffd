' Wraps remote SOAP operations as client methods, each offered as a blocking call, a pair of
' asynchronous start overloads and a private completion handler that turns the base class's result
' into a public event. Arguments travel in an object array whose order matches the method's
' parameter list. The base class serializes them as wrapped document/literal SOAP under the
' tempuri.org namespace and returns replies as an object array whose first element is the return
' value. Each operation's callback delegate is created on its first asynchronous use and reused
' after that, and a Completed event reaches only handlers attached before the reply arrives.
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
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/QuitaApoderado", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub QuitaApoderado(ByVal ID As Integer)
            ' Invoke looks up this method by the name passed in and reads its SOAP attribute to
            ' build the request, then blocks until the reply arrives, so the string must stay
            ' equal to the .NET method name. A SOAP fault or transport error surfaces here as an
            ' exception. This operation has no return value, so the returned array is ignored.
            Me.Invoke("QuitaApoderado", New Object() {ID})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub QuitaApoderadoAsync(ByVal ID As Integer)
            ' Passing Nothing as the state means the handler sees Nothing in UserState, so several
            ' calls made through this overload cannot be told apart when they complete.
            Me.QuitaApoderadoAsync(ID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub QuitaApoderadoAsync(ByVal ID As Integer, ByVal userState As Object)
            ' The delegate is built on the first asynchronous call and kept in this field, so
            ' later calls reuse the same instance. Every pending call of this operation shares it,
            ' and only the userState tells the calls apart.
            If (Me.QuitaApoderadoOperationCompleted Is Nothing) Then
                Me.QuitaApoderadoOperationCompleted = AddressOf Me.OnQuitaApoderadoOperationCompleted
            End If
            ' InvokeAsync returns at once and later calls the callback through the synchronization
            ' context captured here, so in a UI application the handler and the event run on the
            ' thread that started the call. A non-Nothing userState that another pending call is
            ' still using is rejected by the base class, so give each concurrent call its own
            ' state object.
            Me.InvokeAsync("QuitaApoderado", New Object() {ID}, Me.QuitaApoderadoOperationCompleted, userState)
        End Sub
        
        Private Sub OnQuitaApoderadoOperationCompleted(ByVal arg As Object)
            ' The event's hidden backing field is Nothing while no handler is attached. Testing it
            ' first skips building arguments that nobody would receive, and a handler added after
            ' the reply arrives never sees this result.
            If (Not (Me.QuitaApoderadoCompletedEvent) Is Nothing) Then
                ' The base class passes InvokeCompletedEventArgs here even though the delegate
                ' takes Object. Its Error property holds any fault or transport exception, which
                ' reaches the caller through the event instead of being thrown.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The operation returns nothing, so plain AsyncCompletedEventArgs carry only the
                ' error, the cancel flag and the caller's state, and Results is not forwarded.
                RaiseEvent QuitaApoderadoCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/QuitaAnexo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub QuitaAnexo(ByVal ID As Integer)
            ' As with the other operations that return no value, success is signalled only by the
            ' absence of an exception. The single integer is the only element of the request
            ' array.
            Me.Invoke("QuitaAnexo", New Object() {ID})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub QuitaAnexoAsync(ByVal ID As Integer)
            ' Forwards to the two-argument overload, so delegate caching and dispatch are kept in
            ' one place for this operation.
            Me.QuitaAnexoAsync(ID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub QuitaAnexoAsync(ByVal ID As Integer, ByVal userState As Object)
            ' This uses a field of its own, separate from the other operations' fields, so this
            ' operation's completions never go to another operation's handler.
            If (Me.QuitaAnexoOperationCompleted Is Nothing) Then
                Me.QuitaAnexoOperationCompleted = AddressOf Me.OnQuitaAnexoOperationCompleted
            End If
            ' The operation name string here must match the one used by the blocking call, because
            ' both requests are built from the same attribute on QuitaAnexo.
            Me.InvokeAsync("QuitaAnexo", New Object() {ID}, Me.QuitaAnexoOperationCompleted, userState)
        End Sub
        
        Private Sub OnQuitaAnexoOperationCompleted(ByVal arg As Object)
            ' If no handler is attached when the reply arrives, the result, including any error,
            ' is dropped without notice.
            If (Not (Me.QuitaAnexoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are copied in that order into the public
                ' arguments, so the handler must check Error before treating the call as
                ' successful.
                RaiseEvent QuitaAnexoCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AgregarApoderado", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AgregarApoderado(ByVal Ap As Apoderado)
            ' The parameter is ByVal and the returned array is discarded, so nothing from the
            ' reply flows back into the object the caller passed. The whole object is serialized
            ' into the request by the base class.
            Me.Invoke("AgregarApoderado", New Object() {Ap})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AgregarApoderadoAsync(ByVal Ap As Apoderado)
            ' A call through this overload cannot be picked out from other pending calls, because
            ' its completion carries no caller state.
            Me.AgregarApoderadoAsync(Ap, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AgregarApoderadoAsync(ByVal Ap As Apoderado, ByVal userState As Object)
            If (Me.AgregarApoderadoOperationCompleted Is Nothing) Then
                ' The delegate points at a private handler, so outside code can learn of
                ' completion only through the public event.
                Me.AgregarApoderadoOperationCompleted = AddressOf Me.OnAgregarApoderadoOperationCompleted
            End If
            ' The object is placed in the request array as given, so the values it holds when
            ' InvokeAsync is called are the ones sent.
            Me.InvokeAsync("AgregarApoderado", New Object() {Ap}, Me.AgregarApoderadoOperationCompleted, userState)
        End Sub
        
        Private Sub OnAgregarApoderadoOperationCompleted(ByVal arg As Object)
            ' The check and the raise run on the context captured when the call started, not on a
            ' network thread.
            If (Not (Me.AgregarApoderadoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' No result is forwarded, so the event tells only whether the call failed or was
                ' cancelled.
                RaiseEvent AgregarApoderadoCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AgregarAnexo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AgregarAnexo(ByVal An As ClienteAnexo)
            ' The object argument is serialized whole; the reply carries no data, and the returned
            ' array is discarded.
            Me.Invoke("AgregarAnexo", New Object() {An})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AgregarAnexoAsync(ByVal An As ClienteAnexo)
            Me.AgregarAnexoAsync(An, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AgregarAnexoAsync(ByVal An As ClienteAnexo, ByVal userState As Object)
            If (Me.AgregarAnexoOperationCompleted Is Nothing) Then
                ' This runs once per client instance. If a new client is created for each call,
                ' the delegate is rebuilt each time, and handlers attached to an earlier instance
                ' receive nothing.
                Me.AgregarAnexoOperationCompleted = AddressOf Me.OnAgregarAnexoOperationCompleted
            End If
            ' The single-element array mirrors the one-parameter signature of AgregarAnexo, which
            ' the base class uses to name the request element.
            Me.InvokeAsync("AgregarAnexo", New Object() {An}, Me.AgregarAnexoOperationCompleted, userState)
        End Sub
        
        Private Sub OnAgregarAnexoOperationCompleted(ByVal arg As Object)
            If (Not (Me.AgregarAnexoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' As with the other operations that return no value, the event carries only the
                ' error, the cancel flag and the caller's state.
                RaiseEvent AgregarAnexoCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/QuitarCodigos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub QuitarCodigos(ByVal IDCliente As Integer, ByVal Codigo As String)
            ' Two values are sent in declared order, the client number first and then the code
            ' string. Swapping them in the array would pair each value with the wrong request
            ' element.
            Me.Invoke("QuitarCodigos", New Object() {IDCliente, Codigo})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub QuitarCodigosAsync(ByVal IDCliente As Integer, ByVal Codigo As String)
            ' Both business arguments are forwarded unchanged, with Nothing appended as the state.
            Me.QuitarCodigosAsync(IDCliente, Codigo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub QuitarCodigosAsync(ByVal IDCliente As Integer, ByVal Codigo As String, ByVal userState As Object)
            If (Me.QuitarCodigosOperationCompleted Is Nothing) Then
                Me.QuitarCodigosOperationCompleted = AddressOf Me.OnQuitarCodigosOperationCompleted
            End If
            ' The array order must match the one in the blocking call; the base class maps entries
            ' to parameters by position.
            Me.InvokeAsync("QuitarCodigos", New Object() {IDCliente, Codigo}, Me.QuitarCodigosOperationCompleted, userState)
        End Sub
        
        Private Sub OnQuitarCodigosOperationCompleted(ByVal arg As Object)
            If (Not (Me.QuitarCodigosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Completion of a removal carries no data, only success, failure or cancellation.
                RaiseEvent QuitarCodigosCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerCodigos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerCodigos(ByVal IDCliente As Integer) As CodigoBarra()
            ' The client number is the only input, and the reply's array holds the returned codes
            ' as its first element.
            Dim results() As Object = Me.Invoke("ObtenerCodigos", New Object() {IDCliente})
            ' With Option Strict Off, CType converts the first reply element to a CodigoBarra
            ' array. If the reply holds no array, Nothing passes through, so callers should allow
            ' for Nothing as well as an empty array before looping.
            Return CType(results(0),CodigoBarra())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ObtenerCodigosAsync(ByVal IDCliente As Integer)
            Me.ObtenerCodigosAsync(IDCliente, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ObtenerCodigosAsync(ByVal IDCliente As Integer, ByVal userState As Object)
            If (Me.ObtenerCodigosOperationCompleted Is Nothing) Then
                Me.ObtenerCodigosOperationCompleted = AddressOf Me.OnObtenerCodigosOperationCompleted
            End If
            ' Each concurrent lookup for a different client should carry its own userState, so the
            ' handler can match returned codes to the client that asked.
            Me.InvokeAsync("ObtenerCodigos", New Object() {IDCliente}, Me.ObtenerCodigosOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerCodigosOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtenerCodigosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Unlike the operations that return no value, this passes invokeArgs.Results into
                ' a typed argument class, so the handler can read the returned codes as well as
                ' the error state.
                RaiseEvent ObtenerCodigosCompleted(Me, New ObtenerCodigosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ConsultaRFCCod", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConsultaRFCCod(ByVal Codigo As String) As String
            ' The code string is the only request value, and the reply's first element is the text
            ' result.
            Dim results() As Object = Me.Invoke("ConsultaRFCCod", New Object() {Codigo})
            ' Converting Nothing with CType to String yields Nothing, so a reply with no value
            ' reaches the caller as Nothing rather than throwing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ConsultaRFCCodAsync(ByVal Codigo As String)
            Me.ConsultaRFCCodAsync(Codigo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ConsultaRFCCodAsync(ByVal Codigo As String, ByVal userState As Object)
            If (Me.ConsultaRFCCodOperationCompleted Is Nothing) Then
                Me.ConsultaRFCCodOperationCompleted = AddressOf Me.OnConsultaRFCCodOperationCompleted
            End If
            ' Starts the lookup without blocking; the string result arrives later in the typed
            ' event arguments built by the completion handler.
            Me.InvokeAsync("ConsultaRFCCod", New Object() {Codigo}, Me.ConsultaRFCCodOperationCompleted, userState)
        End Sub
        
        Private Sub OnConsultaRFCCodOperationCompleted(ByVal arg As Object)
            If (Not (Me.ConsultaRFCCodCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is copied into the typed arguments so the handler receives the string
                ' that the blocking call would have returned.
                RaiseEvent ConsultaRFCCodCompleted(Me, New ConsultaRFCCodCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ConsultaFolioFactura", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConsultaFolioFactura(ByVal LetraFolio As String, ByVal NoEstacion As Integer) As Integer
            ' The letter and the station number are sent in that order, matching the parameter
            ' list.
            Dim results() As Object = Me.Invoke("ConsultaFolioFactura", New Object() {LetraFolio, NoEstacion})
            ' CType unboxes the first reply element into an Integer. A boxed 57 comes back as 57,
            ' but if the element were Nothing, CType would give 0, so a missing value looks the
            ' same as a real zero.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ConsultaFolioFacturaAsync(ByVal LetraFolio As String, ByVal NoEstacion As Integer)
            Me.ConsultaFolioFacturaAsync(LetraFolio, NoEstacion, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ConsultaFolioFacturaAsync(ByVal LetraFolio As String, ByVal NoEstacion As Integer, ByVal userState As Object)
            If (Me.ConsultaFolioFacturaOperationCompleted Is Nothing) Then
                Me.ConsultaFolioFacturaOperationCompleted = AddressOf Me.OnConsultaFolioFacturaOperationCompleted
            End If
            ' The station number is boxed into the object array. Its integer type decides the XML
            ' type written, so it must stay in step with the signature above.
            Me.InvokeAsync("ConsultaFolioFactura", New Object() {LetraFolio, NoEstacion}, Me.ConsultaFolioFacturaOperationCompleted, userState)
        End Sub
        
        Private Sub OnConsultaFolioFacturaOperationCompleted(ByVal arg As Object)
            If (Not (Me.ConsultaFolioFacturaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed arguments keep the raw Results array, and the integer is read from
                ' them when the handler asks for it.
                RaiseEvent ConsultaFolioFacturaCompleted(Me, New ConsultaFolioFacturaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AgregarCodigo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AgregarCodigo(ByVal Codigo As CodigoBarra)
            ' The object is serialized as the single request element, and no reply data is read.
            Me.Invoke("AgregarCodigo", New Object() {Codigo})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AgregarCodigoAsync(ByVal Codigo As CodigoBarra)
            Me.AgregarCodigoAsync(Codigo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AgregarCodigoAsync(ByVal Codigo As CodigoBarra, ByVal userState As Object)
            If (Me.AgregarCodigoOperationCompleted Is Nothing) Then
                Me.AgregarCodigoOperationCompleted = AddressOf Me.OnAgregarCodigoOperationCompleted
            End If
            ' The same cached delegate serves every pending call of this operation, so which
            ' object each completion refers to can be known only from the userState passed here.
            Me.InvokeAsync("AgregarCodigo", New Object() {Codigo}, Me.AgregarCodigoOperationCompleted, userState)
        End Sub
        
        Private Sub OnAgregarCodigoOperationCompleted(ByVal arg As Object)
            If (Not (Me.AgregarCodigoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Only the error, the cancel flag and the state are forwarded, because the
                ' operation returns no value.
                RaiseEvent AgregarCodigoCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReportesVales", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReportesVales(ByVal Usuario As String, ByVal Zona As Integer, ByVal Year As Integer, ByVal Mes As Integer) As ReportVales
            ' Four values go in order: user, zone, year and month. Inside this method the
            ' parameter named Year hides the Visual Basic Year function, so any date logic added
            ' here must qualify that function.
            Dim results() As Object = Me.Invoke("ReportesVales", New Object() {Usuario, Zona, Year, Mes})
            ' The result is converted straight to ReportVales. If the reply has no element,
            ' Nothing is returned, and callers that read its members without checking would fail.
            Return CType(results(0),ReportVales)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReportesValesAsync(ByVal Usuario As String, ByVal Zona As Integer, ByVal Year As Integer, ByVal Mes As Integer)
            ' Forwards all four filter values and adds a Nothing state, so overlapping report
            ' requests made this way cannot be matched to their replies.
            Me.ReportesValesAsync(Usuario, Zona, Year, Mes, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReportesValesAsync(ByVal Usuario As String, ByVal Zona As Integer, ByVal Year As Integer, ByVal Mes As Integer, ByVal userState As Object)
            If (Me.ReportesValesOperationCompleted Is Nothing) Then
                Me.ReportesValesOperationCompleted = AddressOf Me.OnReportesValesOperationCompleted
            End If
            ' The argument order here must equal the blocking call's order, or the server would
            ' receive the month as the year and the year as the month.
            Me.InvokeAsync("ReportesVales", New Object() {Usuario, Zona, Year, Mes}, Me.ReportesValesOperationCompleted, userState)
        End Sub
        
        Private Sub OnReportesValesOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReportesValesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The report object reaches the handler inside the typed arguments built from
                ' invokeArgs.Results.
                RaiseEvent ReportesValesCompleted(Me, New ReportesValesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ConsumirVales", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConsumirVales(ByVal Vale As String, ByVal Fecha As Date, ByVal SIIC As String, ByVal site As Integer) As String
            ' The Date is written as an xs:dateTime, and its Kind decides whether a time-zone
            ' marker is included, so local and UTC values with the same clock time may reach the
            ' server differently.
            Dim results() As Object = Me.Invoke("ConsumirVales", New Object() {Vale, Fecha, SIIC, site})
            ' The text reply is the only outcome the caller sees besides an exception, so any
            ' status the server reports must be read from this string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ConsumirValesAsync(ByVal Vale As String, ByVal Fecha As Date, ByVal SIIC As String, ByVal site As Integer)
            ' Forwards the voucher, date, identifier and site unchanged, and adds Nothing as the
            ' state.
            Me.ConsumirValesAsync(Vale, Fecha, SIIC, site, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ConsumirValesAsync(ByVal Vale As String, ByVal Fecha As Date, ByVal SIIC As String, ByVal site As Integer, ByVal userState As Object)
            If (Me.ConsumirValesOperationCompleted Is Nothing) Then
                Me.ConsumirValesOperationCompleted = AddressOf Me.OnConsumirValesOperationCompleted
            End If
            ' Because the call returns before the server answers, a second call for the same
            ' voucher can be sent while the first is still pending. Nothing in this method
            ' prevents that.
            Me.InvokeAsync("ConsumirVales", New Object() {Vale, Fecha, SIIC, site}, Me.ConsumirValesOperationCompleted, userState)
        End Sub
        
        Private Sub OnConsumirValesOperationCompleted(ByVal arg As Object)
            If (Not (Me.ConsumirValesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The string result travels in typed arguments, so the handler has to read it from
                ' them instead of getting a return value.
                RaiseEvent ConsumirValesCompleted(Me, New ConsumirValesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/BitacoraVersion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub BitacoraVersion(ByVal Maquina As String, ByVal DireccionIP As String, ByVal Version As String)
            ' Three strings are sent in order: machine, IP address and version. No reply data is
            ' read.
            Me.Invoke("BitacoraVersion", New Object() {Maquina, DireccionIP, Version})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub BitacoraVersionAsync(ByVal Maquina As String, ByVal DireccionIP As String, ByVal Version As String)
            Me.BitacoraVersionAsync(Maquina, DireccionIP, Version, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub BitacoraVersionAsync(ByVal Maquina As String, ByVal DireccionIP As String, ByVal Version As String, ByVal userState As Object)
            If (Me.BitacoraVersionOperationCompleted Is Nothing) Then
                Me.BitacoraVersionOperationCompleted = AddressOf Me.OnBitacoraVersionOperationCompleted
            End If
            ' Logging calls like this one are often started without waiting. Any failure then
            ' appears only in the event's Error, and is lost if no handler is attached.
            Me.InvokeAsync("BitacoraVersion", New Object() {Maquina, DireccionIP, Version}, Me.BitacoraVersionOperationCompleted, userState)
        End Sub
        
        Private Sub OnBitacoraVersionOperationCompleted(ByVal arg As Object)
            If (Not (Me.BitacoraVersionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent BitacoraVersionCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/BitacoraVersionTPV", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub BitacoraVersionTPV(ByVal Maquina As String, ByVal DireccionIP As String, ByVal Version As String)
            ' Sends exactly the same three arguments as BitacoraVersion. The two differ only in
            ' the operation name, so calling the wrong one changes which server operation runs,
            ' not what is sent.
            Me.Invoke("BitacoraVersionTPV", New Object() {Maquina, DireccionIP, Version})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub BitacoraVersionTPVAsync(ByVal Maquina As String, ByVal DireccionIP As String, ByVal Version As String)
            Me.BitacoraVersionTPVAsync(Maquina, DireccionIP, Version, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub BitacoraVersionTPVAsync(ByVal Maquina As String, ByVal DireccionIP As String, ByVal Version As String, ByVal userState As Object)
            If (Me.BitacoraVersionTPVOperationCompleted Is Nothing) Then
                Me.BitacoraVersionTPVOperationCompleted = AddressOf Me.OnBitacoraVersionTPVOperationCompleted
            End If
            ' Uses a delegate field of its own, so completions of this call and of BitacoraVersion
            ' are raised on separate events.
            Me.InvokeAsync("BitacoraVersionTPV", New Object() {Maquina, DireccionIP, Version}, Me.BitacoraVersionTPVOperationCompleted, userState)
        End Sub
        
        Private Sub OnBitacoraVersionTPVOperationCompleted(ByVal arg As Object)
            If (Not (Me.BitacoraVersionTPVCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent BitacoraVersionTPVCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ValidaClienteCredito", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ValidaClienteCredito(ByVal intclienteUnico As Integer, ByVal intzona As Integer, ByVal intdepto As Integer) As String
            ' Three integers are sent in declared order, and the reply's first element is
            ' converted to a String, with Nothing passing through unchanged.
            Dim results() As Object = Me.Invoke("ValidaClienteCredito", New Object() {intclienteUnico, intzona, intdepto})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ValidaClienteCreditoAsync(ByVal intclienteUnico As Integer, ByVal intzona As Integer, ByVal intdepto As Integer)
            Me.ValidaClienteCreditoAsync(intclienteUnico, intzona, intdepto, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ValidaClienteCreditoAsync(ByVal intclienteUnico As Integer, ByVal intzona As Integer, ByVal intdepto As Integer, ByVal userState As Object)
            If (Me.ValidaClienteCreditoOperationCompleted Is Nothing) Then
                Me.ValidaClienteCreditoOperationCompleted = AddressOf Me.OnValidaClienteCreditoOperationCompleted
            End If
            ' The three integers are boxed in the same order as in the blocking call, which is the
            ' order the base class maps to request elements.
            Me.InvokeAsync("ValidaClienteCredito", New Object() {intclienteUnico, intzona, intdepto}, Me.ValidaClienteCreditoOperationCompleted, userState)
        End Sub
        
        Private Sub OnValidaClienteCreditoOperationCompleted(ByVal arg As Object)
            If (Not (Me.ValidaClienteCreditoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed arguments keep the raw results, so the handler reads the validation
                ' text from them after checking Error.
                RaiseEvent ValidaClienteCreditoCompleted(Me, New ValidaClienteCreditoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtieneClienteCredito", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtieneClienteCredito(ByVal intEmpresa As String, ByVal intDepto As Integer, ByVal strrfc As String, ByVal intArea As Integer, ByVal intZona As Integer) As ClienteCredito
            ' The first parameter is declared as String despite its prefix, so it is serialized as
            ' text while the remaining numbers go as integers. All five go in declared order.
            Dim results() As Object = Me.Invoke("ObtieneClienteCredito", New Object() {intEmpresa, intDepto, strrfc, intArea, intZona})
            ' The reply is converted straight to ClienteCredito. A reply with no element yields
            ' Nothing, which callers must check before reading fields.
            Return CType(results(0),ClienteCredito)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ObtieneClienteCreditoAsync(ByVal intEmpresa As String, ByVal intDepto As Integer, ByVal strrfc As String, ByVal intArea As Integer, ByVal intZona As Integer)
            ' Adds a Nothing state after the five lookup values, so completions of overlapping
            ' lookups made this way cannot be told apart.
            Me.ObtieneClienteCreditoAsync(intEmpresa, intDepto, strrfc, intArea, intZona, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ObtieneClienteCreditoAsync(ByVal intEmpresa As String, ByVal intDepto As Integer, ByVal strrfc As String, ByVal intArea As Integer, ByVal intZona As Integer, ByVal userState As Object)
            ' As with the other operations, the delegate is created only on the first asynchronous
            ' call and reused after that.
            If (Me.ObtieneClienteCreditoOperationCompleted Is Nothing) Then
                Me.ObtieneClienteCreditoOperationCompleted = AddressOf Me.OnObtieneClienteCreditoOperationCompleted
            End If
            ' The five values are boxed in the same order as in the blocking call, and the method
            ' returns before the server replies.
            Me.InvokeAsync("ObtieneClienteCredito", New Object() {intEmpresa, intDepto, strrfc, intArea, intZona}, Me.ObtieneClienteCreditoOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace

' Provides a SOAP client for an invoicing web service, with each remote operation exposed as a
' blocking method, async overloads and a private completion handler. A blocking call packs its
' arguments into an object array in declared order and passes it, with the operation name, to the
' inherited Invoke. It then casts element 0 of the returned array to the result type. An async
' call first caches a callback delegate in a per-operation field, then starts InvokeAsync with the
' same array and an optional userState. That callback later wraps the InvokeCompletedEventArgs in
' an operation-specific args object and raises the matching Completed event.
Namespace wsFactura
    
    Partial Public Class wsFactura
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Starts ObtieneCorreosCB without blocking, with Codigo as the only value sent. The
        ''' userState travels to the completion event, so a caller with several requests in flight
        ''' can tell which one finished.
        ''' </summary>
        Public Overloads Sub ObtieneCorreosCBAsync(ByVal Codigo As String, ByVal userState As Object)
            ' The delegate is built on the first call only and kept in the field, so every later
            ' async call for this operation reuses the same instance.
            If (Me.ObtieneCorreosCBOperationCompleted Is Nothing) Then
                Me.ObtieneCorreosCBOperationCompleted = AddressOf Me.OnObtieneCorreosCBOperationCompleted
            End If
            ' InvokeAsync returns at once. When a response, fault or cancellation arrives, the
            ' cached delegate receives an InvokeCompletedEventArgs on the synchronization context
            ' that was current at this call, such as the UI thread of a Windows Forms app.
            Me.InvokeAsync("ObtieneCorreosCB", New Object() {Codigo}, Me.ObtieneCorreosCBOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the base class's completion data for ObtieneCorreosCB into this operation's own
        ''' event.
        ''' </summary>
        Private Sub OnObtieneCorreosCBOperationCompleted(ByVal arg As Object)
            ' ObtieneCorreosCBCompletedEvent is the delegate VB keeps behind the
            ' ObtieneCorreosCBCompleted event. With no subscribers it is Nothing, and the result,
            ' including any error, is dropped without notice.
            If (Not (Me.ObtieneCorreosCBCompletedEvent) Is Nothing) Then
                ' The base class hands this callback an InvokeCompletedEventArgs, which carries
                ' the raw result array, any exception, the cancel flag and the caller's userState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four values are forwarded unchanged. A failed call does not throw here; its
                ' exception reaches subscribers through the Error value instead.
                RaiseEvent ObtieneCorreosCBCompleted(Me, New ObtieneCorreosCBCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document/literal, wrapped: the request body is one element named after the operation,
        ''' holding RFC, NoClienteUnico and TipoBusqueda as child elements. The attribute's first
        ''' value is sent as the SOAPAction header.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtieneCliente", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtieneCliente(ByVal RFC As String, ByVal NoClienteUnico As Integer, ByVal TipoBusqueda As Integer) As Cliente
            ' Invoke looks up this class's method by the name string to read its SOAP attribute
            ' and parameter types, so the string must match the method name exactly. The call
            ' blocks until the reply arrives and throws a SoapException on a server fault. The
            ' array order must follow the parameter order.
            Dim results() As Object = Me.Invoke("ObtieneCliente", New Object() {RFC, NoClienteUnico, TipoBusqueda})
            ' Element 0 holds the operation's return value. A Nothing reply passes through the
            ' cast as Nothing, while an object of another type raises InvalidCastException.
            Return CType(results(0),Cliente)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, for callers that do not need to tell concurrent
        ''' ObtieneCliente requests apart.
        ''' </summary>
        Public Overloads Sub ObtieneClienteAsync(ByVal RFC As String, ByVal NoClienteUnico As Integer, ByVal TipoBusqueda As Integer)
            Me.ObtieneClienteAsync(RFC, NoClienteUnico, TipoBusqueda, Nothing)
        End Sub
        
        Public Overloads Sub ObtieneClienteAsync(ByVal RFC As String, ByVal NoClienteUnico As Integer, ByVal TipoBusqueda As Integer, ByVal userState As Object)
            ' Lazy caching of the callback, the same pattern every async overload here uses with
            ' its own field.
            If (Me.ObtieneClienteOperationCompleted Is Nothing) Then
                Me.ObtieneClienteOperationCompleted = AddressOf Me.OnObtieneClienteOperationCompleted
            End If
            ' Sends the same three values in the same order as the blocking form, so any change to
            ' the parameter list must be made in both places.
            Me.InvokeAsync("ObtieneCliente", New Object() {RFC, NoClienteUnico, TipoBusqueda}, Me.ObtieneClienteOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtieneClienteOperationCompleted(ByVal arg As Object)
            ' With no handler attached to ObtieneClienteCompleted, the reply is received and then
            ' thrown away.
            If (Not (Me.ObtieneClienteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Cliente result is not unpacked here; it stays inside the Results array
                ' carried by the new args object.
                RaiseEvent ObtieneClienteCompleted(Me, New ObtieneClienteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same argument list and Cliente return type as ObtieneCliente, but with its own
        ''' SOAPAction and operation element, so the server handles it as a separate operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtieneClienteSIO8", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtieneClienteSIO8(ByVal RFC As String, ByVal NoClienteUnico As Integer, ByVal TipoBusqueda As Integer) As Cliente
            ' Putting "ObtieneCliente" in this string would still compile and deserialize, but it
            ' would call the other server operation, because Invoke takes its settings from
            ' whichever method the name matches.
            Dim results() As Object = Me.Invoke("ObtieneClienteSIO8", New Object() {RFC, NoClienteUnico, TipoBusqueda})
            Return CType(results(0),Cliente)
        End Function
        
        Public Overloads Sub ObtieneClienteSIO8Async(ByVal RFC As String, ByVal NoClienteUnico As Integer, ByVal TipoBusqueda As Integer)
            ' Forwards with a Nothing userState.
            Me.ObtieneClienteSIO8Async(RFC, NoClienteUnico, TipoBusqueda, Nothing)
        End Sub
        
        Public Overloads Sub ObtieneClienteSIO8Async(ByVal RFC As String, ByVal NoClienteUnico As Integer, ByVal TipoBusqueda As Integer, ByVal userState As Object)
            If (Me.ObtieneClienteSIO8OperationCompleted Is Nothing) Then
                Me.ObtieneClienteSIO8OperationCompleted = AddressOf Me.OnObtieneClienteSIO8OperationCompleted
            End If
            ' Uses its own cached callback field, so completions of this operation and of
            ' ObtieneCliente raise separate events even though both return a Cliente.
            Me.InvokeAsync("ObtieneClienteSIO8", New Object() {RFC, NoClienteUnico, TipoBusqueda}, Me.ObtieneClienteSIO8OperationCompleted, userState)
        End Sub
        
        Private Sub OnObtieneClienteSIO8OperationCompleted(ByVal arg As Object)
            ' With no subscriber to ObtieneClienteSIO8Completed, the result is discarded.
            If (Not (Me.ObtieneClienteSIO8CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ObtieneClienteSIO8Completed(Me, New ObtieneClienteSIO8CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Single-argument operation: the wrapped request element holds only Estacion.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtieneEmpresa", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtieneEmpresa(ByVal Estacion As Integer) As Empresa
            ' Estacion is boxed into the argument array. The Integer is sent as its decimal text,
            ' and 0 is sent like any other value.
            Dim results() As Object = Me.Invoke("ObtieneEmpresa", New Object() {Estacion})
            ' A reply whose Empresa element is absent comes back as Nothing rather than throwing,
            ' so callers should test the result before using its members.
            Return CType(results(0),Empresa)
        End Function
        
        Public Overloads Sub ObtieneEmpresaAsync(ByVal Estacion As Integer)
            Me.ObtieneEmpresaAsync(Estacion, Nothing)
        End Sub
        
        Public Overloads Sub ObtieneEmpresaAsync(ByVal Estacion As Integer, ByVal userState As Object)
            ' Caches the ObtieneEmpresa callback on first use.
            If (Me.ObtieneEmpresaOperationCompleted Is Nothing) Then
                Me.ObtieneEmpresaOperationCompleted = AddressOf Me.OnObtieneEmpresaOperationCompleted
            End If
            Me.InvokeAsync("ObtieneEmpresa", New Object() {Estacion}, Me.ObtieneEmpresaOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtieneEmpresaOperationCompleted(ByVal arg As Object)
            ' Raising happens only when ObtieneEmpresaCompleted has a handler.
            If (Not (Me.ObtieneEmpresaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ObtieneEmpresaCompleted(Me, New ObtieneEmpresaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' EmiteFactura identifies an invoice by number, LetraFolio and RFCEmpresa, and gets a
        ''' Boolean back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EmiteFactura", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EmiteFactura(ByVal Factura As Integer, ByVal LetraFolio As String, ByVal RFCEmpresa As String) As Boolean
            ' The three values go in declared order. Factura is an Integer, and the two strings
            ' could be swapped with each other without a compile error.
            Dim results() As Object = Me.Invoke("EmiteFactura", New Object() {Factura, LetraFolio, RFCEmpresa})
            ' The Boolean is unboxed from element 0. Faults throw inside Invoke before this line,
            ' so False here is the server's own answer, not a transport failure.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub EmiteFacturaAsync(ByVal Factura As Integer, ByVal LetraFolio As String, ByVal RFCEmpresa As String)
            Me.EmiteFacturaAsync(Factura, LetraFolio, RFCEmpresa, Nothing)
        End Sub
        
        Public Overloads Sub EmiteFacturaAsync(ByVal Factura As Integer, ByVal LetraFolio As String, ByVal RFCEmpresa As String, ByVal userState As Object)
            ' Caches the EmiteFactura callback on first use.
            If (Me.EmiteFacturaOperationCompleted Is Nothing) Then
                Me.EmiteFacturaOperationCompleted = AddressOf Me.OnEmiteFacturaOperationCompleted
            End If
            Me.InvokeAsync("EmiteFactura", New Object() {Factura, LetraFolio, RFCEmpresa}, Me.EmiteFacturaOperationCompleted, userState)
        End Sub
        
        Private Sub OnEmiteFacturaOperationCompleted(ByVal arg As Object)
            ' An unhandled EmiteFactura completion is dropped, including any fault carried in
            ' Error.
            If (Not (Me.EmiteFacturaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EmiteFacturaCompleted(Me, New EmiteFacturaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' IVA is a Decimal and goes on the wire as xsd:decimal, so a value such as 0.16 arrives
        ''' exactly, without binary floating-point rounding.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtieneTicket", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtieneTicket(ByVal Transaccion As Integer, ByVal Estacion As Integer, ByVal IVA As Decimal, ByVal DV As Integer) As Ticket
            ' Transaccion, Estacion and DV are all Integer, so swapping any two of them in this
            ' array still compiles.
            Dim results() As Object = Me.Invoke("ObtieneTicket", New Object() {Transaccion, Estacion, IVA, DV})
            ' The returned Ticket is whatever the serializer built from element 0, or Nothing when
            ' the reply has no Ticket element.
            Return CType(results(0),Ticket)
        End Function
        
        Public Overloads Sub ObtieneTicketAsync(ByVal Transaccion As Integer, ByVal Estacion As Integer, ByVal IVA As Decimal, ByVal DV As Integer)
            Me.ObtieneTicketAsync(Transaccion, Estacion, IVA, DV, Nothing)
        End Sub
        
        Public Overloads Sub ObtieneTicketAsync(ByVal Transaccion As Integer, ByVal Estacion As Integer, ByVal IVA As Decimal, ByVal DV As Integer, ByVal userState As Object)
            ' Caches the ObtieneTicket callback on first use.
            If (Me.ObtieneTicketOperationCompleted Is Nothing) Then
                Me.ObtieneTicketOperationCompleted = AddressOf Me.OnObtieneTicketOperationCompleted
            End If
            ' Sends the same four values as the blocking form, in the same order.
            Me.InvokeAsync("ObtieneTicket", New Object() {Transaccion, Estacion, IVA, DV}, Me.ObtieneTicketOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtieneTicketOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtieneTicketCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ObtieneTicketCompleted(Me, New ObtieneTicketCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a header object and an array of detail lines in one request. The serializer writes
        ''' the array as a wrapper element with one child per FacturaDet, so the message grows with
        ''' the number of lines.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaFactura", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaFactura(ByVal EncFactura As FacturaEnc, ByVal Detalles() As FacturaDet) As Resultado
            ' Both objects are serialized when Invoke runs. Changes made to them after this point
            ' in the synchronous form are not sent.
            Dim results() As Object = Me.Invoke("GuardaFactura", New Object() {EncFactura, Detalles})
            ' Resultado is the server's reply object. Faults throw instead of producing one.
            Return CType(results(0),Resultado)
        End Function
        
        Public Overloads Sub GuardaFacturaAsync(ByVal EncFactura As FacturaEnc, ByVal Detalles() As FacturaDet)
            ' Passes Nothing as userState.
            Me.GuardaFacturaAsync(EncFactura, Detalles, Nothing)
        End Sub
        
        Public Overloads Sub GuardaFacturaAsync(ByVal EncFactura As FacturaEnc, ByVal Detalles() As FacturaDet, ByVal userState As Object)
            If (Me.GuardaFacturaOperationCompleted Is Nothing) Then
                Me.GuardaFacturaOperationCompleted = AddressOf Me.OnGuardaFacturaOperationCompleted
            End If
            ' The header and array are referenced from the argument array and serialized when the
            ' request is built, so changing them while the async call is pending risks sending
            ' partly changed data.
            Me.InvokeAsync("GuardaFactura", New Object() {EncFactura, Detalles}, Me.GuardaFacturaOperationCompleted, userState)
        End Sub
        
        Private Sub OnGuardaFacturaOperationCompleted(ByVal arg As Object)
            ' GuardaFacturaCompleted must have a subscriber, or the Resultado is dropped.
            If (Not (Me.GuardaFacturaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GuardaFacturaCompleted(Me, New GuardaFacturaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaFacturaCredito", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaFacturaCredito(ByVal EncFactura As FacturaEnc, ByVal Detalles() As FacturaDet, ByVal ClienteWelridor As Integer, ByVal Area As Integer, ByVal Depto As Integer, ByVal DiasCredito As Integer) As Resultado
            ' There are six positional values. ClienteWelridor, Area, Depto and DiasCredito are
            ' all Integer, so swapping two of them here, or in the async form, compiles cleanly
            ' and sends wrong data.
            Dim results() As Object = Me.Invoke("GuardaFacturaCredito", New Object() {EncFactura, Detalles, ClienteWelridor, Area, Depto, DiasCredito})
            ' Resultado from element 0, the same reply type GuardaFactura uses.
            Return CType(results(0),Resultado)
        End Function
        
        Public Overloads Sub GuardaFacturaCreditoAsync(ByVal EncFactura As FacturaEnc, ByVal Detalles() As FacturaDet, ByVal ClienteWelridor As Integer, ByVal Area As Integer, ByVal Depto As Integer, ByVal DiasCredito As Integer)
            ' Forwards all six values unchanged with a Nothing userState.
            Me.GuardaFacturaCreditoAsync(EncFactura, Detalles, ClienteWelridor, Area, Depto, DiasCredito, Nothing)
        End Sub
        
        Public Overloads Sub GuardaFacturaCreditoAsync(ByVal EncFactura As FacturaEnc, ByVal Detalles() As FacturaDet, ByVal ClienteWelridor As Integer, ByVal Area As Integer, ByVal Depto As Integer, ByVal DiasCredito As Integer, ByVal userState As Object)
            If (Me.GuardaFacturaCreditoOperationCompleted Is Nothing) Then
                Me.GuardaFacturaCreditoOperationCompleted = AddressOf Me.OnGuardaFacturaCreditoOperationCompleted
            End If
            ' The same six-value order as the blocking form; a reorder in one of the two must be
            ' repeated in the other.
            Me.InvokeAsync("GuardaFacturaCredito", New Object() {EncFactura, Detalles, ClienteWelridor, Area, Depto, DiasCredito}, Me.GuardaFacturaCreditoOperationCompleted, userState)
        End Sub
        
        Private Sub OnGuardaFacturaCreditoOperationCompleted(ByVal arg As Object)
            ' Raised only for existing subscribers of GuardaFacturaCreditoCompleted.
            If (Not (Me.GuardaFacturaCreditoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GuardaFacturaCreditoCompleted(Me, New GuardaFacturaCreditoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Parameterless operation returning an array of TipoPago.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ListaTipos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListaTipos() As TipoPago()
            ' New Object(-1) {} declares an upper bound of -1, which makes a zero-length array, so
            ' the request holds only the empty operation element.
            Dim results() As Object = Me.Invoke("ListaTipos", New Object(-1) {})
            ' The cast to TipoPago() works because the serializer builds an array of exactly that
            ' element type.
            Return CType(results(0),TipoPago())
        End Function
        
        Public Overloads Sub ListaTiposAsync()
            Me.ListaTiposAsync(Nothing)
        End Sub
        
        Public Overloads Sub ListaTiposAsync(ByVal userState As Object)
            If (Me.ListaTiposOperationCompleted Is Nothing) Then
                Me.ListaTiposOperationCompleted = AddressOf Me.OnListaTiposOperationCompleted
            End If
            ' Also sends an empty argument array.
            Me.InvokeAsync("ListaTipos", New Object(-1) {}, Me.ListaTiposOperationCompleted, userState)
        End Sub
        
        Private Sub OnListaTiposOperationCompleted(ByVal arg As Object)
            ' With no ListaTiposCompleted subscriber, the list is dropped.
            If (Not (Me.ListaTiposCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ListaTiposCompleted(Me, New ListaTiposCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' All six values are sent on every call, whatever Filtro holds. How Filtro selects among
        ''' them is decided by the server. FI and FF are sent as xsd:dateTime values.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtieneHistorialFactura", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtieneHistorialFactura(ByVal Filtro As Integer, ByVal Factura As Integer, ByVal LetraFolio As String, ByVal RFC As String, ByVal FI As Date, ByVal FF As Date) As FacturaHistorial()
            ' Factura and Filtro are both Integer, and FI and FF are both Date, so swapping either
            ' pair compiles and sends a different query.
            Dim results() As Object = Me.Invoke("ObtieneHistorialFactura", New Object() {Filtro, Factura, LetraFolio, RFC, FI, FF})
            ' Returns FacturaHistorial rows as an array, which may hold no elements when nothing
            ' matches.
            Return CType(results(0),FacturaHistorial())
        End Function
        
        Public Overloads Sub ObtieneHistorialFacturaAsync(ByVal Filtro As Integer, ByVal Factura As Integer, ByVal LetraFolio As String, ByVal RFC As String, ByVal FI As Date, ByVal FF As Date)
            Me.ObtieneHistorialFacturaAsync(Filtro, Factura, LetraFolio, RFC, FI, FF, Nothing)
        End Sub
        
        Public Overloads Sub ObtieneHistorialFacturaAsync(ByVal Filtro As Integer, ByVal Factura As Integer, ByVal LetraFolio As String, ByVal RFC As String, ByVal FI As Date, ByVal FF As Date, ByVal userState As Object)
            If (Me.ObtieneHistorialFacturaOperationCompleted Is Nothing) Then
                Me.ObtieneHistorialFacturaOperationCompleted = AddressOf Me.OnObtieneHistorialFacturaOperationCompleted
            End If
            ' Same order as the blocking form.
            Me.InvokeAsync("ObtieneHistorialFactura", New Object() {Filtro, Factura, LetraFolio, RFC, FI, FF}, Me.ObtieneHistorialFacturaOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtieneHistorialFacturaOperationCompleted(ByVal arg As Object)
            ' Raised only when ObtieneHistorialFacturaCompleted has a handler.
            If (Not (Me.ObtieneHistorialFacturaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ObtieneHistorialFacturaCompleted(Me, New ObtieneHistorialFacturaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same three identifying values as EmiteFactura and returns detail rows as
        ''' FacturaHistorialDet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtieneDetalleHistorialFactura", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtieneDetalleHistorialFactura(ByVal Factura As Integer, ByVal LetraFolio As String, ByVal RFCEmpresa As String) As FacturaHistorialDet()
            ' Factura, LetraFolio and RFCEmpresa go in that order, matching the other per-invoice
            ' operations.
            Dim results() As Object = Me.Invoke("ObtieneDetalleHistorialFactura", New Object() {Factura, LetraFolio, RFCEmpresa})
            Return CType(results(0),FacturaHistorialDet())
        End Function
        
        Public Overloads Sub ObtieneDetalleHistorialFacturaAsync(ByVal Factura As Integer, ByVal LetraFolio As String, ByVal RFCEmpresa As String)
            Me.ObtieneDetalleHistorialFacturaAsync(Factura, LetraFolio, RFCEmpresa, Nothing)
        End Sub
        
        Public Overloads Sub ObtieneDetalleHistorialFacturaAsync(ByVal Factura As Integer, ByVal LetraFolio As String, ByVal RFCEmpresa As String, ByVal userState As Object)
            ' Caches the detail-history callback on first use.
            If (Me.ObtieneDetalleHistorialFacturaOperationCompleted Is Nothing) Then
                Me.ObtieneDetalleHistorialFacturaOperationCompleted = AddressOf Me.OnObtieneDetalleHistorialFacturaOperationCompleted
            End If
            Me.InvokeAsync("ObtieneDetalleHistorialFactura", New Object() {Factura, LetraFolio, RFCEmpresa}, Me.ObtieneDetalleHistorialFacturaOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtieneDetalleHistorialFacturaOperationCompleted(ByVal arg As Object)
            ' Without subscribers, the detail rows are discarded.
            If (Not (Me.ObtieneDetalleHistorialFacturaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ObtieneDetalleHistorialFacturaCompleted(Me, New ObtieneDetalleHistorialFacturaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Queries history by RFC with a month and a year. Mes and Anio are both Integer, so
        ''' passing them in swapped order compiles and asks for a different period.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtieneHistorialFacturaWEB", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtieneHistorialFacturaWEB(ByVal RFC As String, ByVal Mes As Integer, ByVal Anio As Integer) As FacturaHistorial()
            ' The returned shape is the same FacturaHistorial array as ObtieneHistorialFactura,
            ' but it goes through its own operation name and SOAPAction.
            Dim results() As Object = Me.Invoke("ObtieneHistorialFacturaWEB", New Object() {RFC, Mes, Anio})
            Return CType(results(0),FacturaHistorial())
        End Function
        
        Public Overloads Sub ObtieneHistorialFacturaWEBAsync(ByVal RFC As String, ByVal Mes As Integer, ByVal Anio As Integer)
            Me.ObtieneHistorialFacturaWEBAsync(RFC, Mes, Anio, Nothing)
        End Sub
        
        Public Overloads Sub ObtieneHistorialFacturaWEBAsync(ByVal RFC As String, ByVal Mes As Integer, ByVal Anio As Integer, ByVal userState As Object)
            If (Me.ObtieneHistorialFacturaWEBOperationCompleted Is Nothing) Then
                Me.ObtieneHistorialFacturaWEBOperationCompleted = AddressOf Me.OnObtieneHistorialFacturaWEBOperationCompleted
            End If
            ' Sends RFC, Mes and Anio in declared order.
            Me.InvokeAsync("ObtieneHistorialFacturaWEB", New Object() {RFC, Mes, Anio}, Me.ObtieneHistorialFacturaWEBOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtieneHistorialFacturaWEBOperationCompleted(ByVal arg As Object)
            ' Raised only for subscribers of ObtieneHistorialFacturaWEBCompleted.
            If (Not (Me.ObtieneHistorialFacturaWEBCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ObtieneHistorialFacturaWEBCompleted(Me, New ObtieneHistorialFacturaWEBCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns FacturaIMP rows for one invoice, identified the same way as in EmiteFactura.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtieneDatosFacturaImp", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtieneDatosFacturaImp(ByVal Factura As Integer, ByVal LetraFolio As String, ByVal RFCEmpresa As String) As FacturaIMP()
            ' Blocks until the server replies.
            Dim results() As Object = Me.Invoke("ObtieneDatosFacturaImp", New Object() {Factura, LetraFolio, RFCEmpresa})
            Return CType(results(0),FacturaIMP())
        End Function
        
        Public Overloads Sub ObtieneDatosFacturaImpAsync(ByVal Factura As Integer, ByVal LetraFolio As String, ByVal RFCEmpresa As String)
            Me.ObtieneDatosFacturaImpAsync(Factura, LetraFolio, RFCEmpresa, Nothing)
        End Sub
        
        Public Overloads Sub ObtieneDatosFacturaImpAsync(ByVal Factura As Integer, ByVal LetraFolio As String, ByVal RFCEmpresa As String, ByVal userState As Object)
            ' Caches the callback on first use.
            If (Me.ObtieneDatosFacturaImpOperationCompleted Is Nothing) Then
                Me.ObtieneDatosFacturaImpOperationCompleted = AddressOf Me.OnObtieneDatosFacturaImpOperationCompleted
            End If
            Me.InvokeAsync("ObtieneDatosFacturaImp", New Object() {Factura, LetraFolio, RFCEmpresa}, Me.ObtieneDatosFacturaImpOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtieneDatosFacturaImpOperationCompleted(ByVal arg As Object)
            ' With no ObtieneDatosFacturaImpCompleted subscriber, the rows are dropped.
            If (Not (Me.ObtieneDatosFacturaImpCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ObtieneDatosFacturaImpCompleted(Me, New ObtieneDatosFacturaImpCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A Sub: the operation returns no value, but the request still uses the wrapped
        ''' document/literal form.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RegistrarMovimientos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RegistrarMovimientos(ByVal Usuario As String, ByVal Movimiento As String, ByVal Datos As String)
            ' The returned array is ignored, yet Invoke still waits for the reply and throws on a
            ' fault, so a logging call can block or fail the caller.
            Me.Invoke("RegistrarMovimientos", New Object() {Usuario, Movimiento, Datos})
        End Sub
        
        Public Overloads Sub RegistrarMovimientosAsync(ByVal Usuario As String, ByVal Movimiento As String, ByVal Datos As String)
            ' Passes Nothing as userState.
            Me.RegistrarMovimientosAsync(Usuario, Movimiento, Datos, Nothing)
        End Sub
        
        Public Overloads Sub RegistrarMovimientosAsync(ByVal Usuario As String, ByVal Movimiento As String, ByVal Datos As String, ByVal userState As Object)
            If (Me.RegistrarMovimientosOperationCompleted Is Nothing) Then
                Me.RegistrarMovimientosOperationCompleted = AddressOf Me.OnRegistrarMovimientosOperationCompleted
            End If
            ' Its reply carries no data, so a completion only reports whether the call failed or
            ' was cancelled.
            Me.InvokeAsync("RegistrarMovimientos", New Object() {Usuario, Movimiento, Datos}, Me.RegistrarMovimientosOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace

' Client-side SOAP calls for customer, address, email, shipment, file and invoice operations. Each
' operation is offered as a blocking method and as a pair of event-based asynchronous overloads. A
' blocking method packs its arguments into an object array, passes it to the inherited Invoke
' under the operation's name, and casts the first reply element to its declared return type. The
' shorter async overload forwards a Nothing user state. The longer one stores a completion
' callback in a per-operation field on first use, then starts InvokeAsync. When the reply arrives,
' the matching private handler repacks the base-class completion data and raises the public
' completed event, but only if something has subscribed.
Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsFactura
    
    Partial Public Class wsFactura
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' This is the only handler in the file that builds a plain AsyncCompletedEventArgs with no
        ''' Results. Subscribers to RegistrarMovimientosCompleted therefore get error, cancellation
        ''' and user state, but no reply value.
        ''' </summary>
        Private Sub OnRegistrarMovimientosOperationCompleted(ByVal arg As Object)
            ' Visual Basic creates a hidden field named after each event with an Event suffix, and
            ' it stays Nothing until a handler is attached. With no subscriber, the reply is
            ' silently dropped and no event arguments are built.
            If (Not (Me.RegistrarMovimientosCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands its callback an InvokeCompletedEventArgs boxed as Object. The
                ' cast recovers Error, Cancelled and UserState from it.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' No exception reaches the code that started an async call. A failure shows up
                ' only as a non-Nothing Error in these arguments, so subscribers must check Error
                ' before relying on anything else.
                RaiseEvent RegistrarMovimientosCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AltaCliente", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AltaCliente(ByVal Cliente As Cliente, ByVal Direccion As Direccion, ByVal Correo As Correo) As Resultado
            ' Invoke uses the string to look up this method's SOAP metadata, so the literal must
            ' match the function's own name exactly. Invoke maps the array to the parameters by
            ' position, so the array order must follow the parameter list. The call blocks until
            ' the reply arrives and throws on a SOAP fault, in which case no Resultado is
            ' returned.
            Dim results() As Object = Me.Invoke("AltaCliente", New Object() {Cliente, Direccion, Correo})
            ' Element 0 of the reply array holds the return value; any out parameters would follow
            ' it. A reply of an unexpected type fails at this cast with an InvalidCastException.
            Return CType(results(0),Resultado)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AltaClienteAsync(ByVal Cliente As Cliente, ByVal Direccion As Direccion, ByVal Correo As Correo)
            ' Calls started through this overload complete with UserState Nothing. If several
            ' AltaCliente calls are in flight at once, their completed events cannot be told
            ' apart, so use the overload that takes a user state.
            Me.AltaClienteAsync(Cliente, Direccion, Correo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AltaClienteAsync(ByVal Cliente As Cliente, ByVal Direccion As Direccion, ByVal Correo As Correo, ByVal userState As Object)
            ' The callback delegate is created on the first asynchronous call on this instance and
            ' reused for every later call. Later calls find the field already set and skip the
            ' assignment.
            If (Me.AltaClienteOperationCompleted Is Nothing) Then
                Me.AltaClienteOperationCompleted = AddressOf Me.OnAltaClienteOperationCompleted
            End If
            ' InvokeAsync returns at once. The base class rejects a non-Nothing user state that is
            ' already in use by a pending call, so each concurrent call needs its own state
            ' object. The reply is delivered to the stored callback through the synchronization
            ' context captured when the call started.
            Me.InvokeAsync("AltaCliente", New Object() {Cliente, Direccion, Correo}, Me.AltaClienteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished AltaClienteAsync call, whether it succeeded, failed or was
        ''' cancelled.
        ''' </summary>
        Private Sub OnAltaClienteOperationCompleted(ByVal arg As Object)
            If (Not (Me.AltaClienteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Unlike the RegistrarMovimientos handler, this one passes Results on, so
                ' subscribers can reach the Resultado that AltaCliente returns. Cancelled is true
                ' only when CancelAsync was called with this call's user state.
                RaiseEvent AltaClienteCompleted(Me, New AltaClienteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AltaSoloCliente", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AltaSoloCliente(ByVal Cliente As Cliente) As Integer
            ' Sends only the customer, with no address or email, and expects a bare Integer
            ' instead of a Resultado.
            Dim results() As Object = Me.Invoke("AltaSoloCliente", New Object() {Cliente})
            ' CType unboxes the Integer. If element 0 were Nothing, Visual Basic would convert it
            ' to 0 rather than throw, so a 0 here cannot be told apart from an empty reply.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AltaSoloClienteAsync(ByVal Cliente As Cliente)
            ' Completion for calls started here arrives with UserState Nothing.
            Me.AltaSoloClienteAsync(Cliente, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AltaSoloClienteAsync(ByVal Cliente As Cliente, ByVal userState As Object)
            ' Same one-time setup of the callback field as in AltaClienteAsync, kept separately
            ' for this operation.
            If (Me.AltaSoloClienteOperationCompleted Is Nothing) Then
                Me.AltaSoloClienteOperationCompleted = AddressOf Me.OnAltaSoloClienteOperationCompleted
            End If
            ' The array holds a single element matching the one parameter of the blocking method.
            Me.InvokeAsync("AltaSoloCliente", New Object() {Cliente}, Me.AltaSoloClienteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Element 0 of Results carries the boxed Integer reply, which subscribers unwrap through
        ''' the event arguments.
        ''' </summary>
        Private Sub OnAltaSoloClienteOperationCompleted(ByVal arg As Object)
            If (Not (Me.AltaSoloClienteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AltaSoloClienteCompleted(Me, New AltaSoloClienteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AltaDireccion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AltaDireccion(ByVal Direcciones() As Direccion) As Resultado
            ' The whole address array is one element of the argument array, not spread out. All
            ' addresses travel as one parameter in a single request and receive one Resultado
            ' back.
            Dim results() As Object = Me.Invoke("AltaDireccion", New Object() {Direcciones})
            Return CType(results(0),Resultado)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AltaDireccionAsync(ByVal Direcciones() As Direccion)
            ' Forwards with Nothing as user state, so concurrent calls through this overload share
            ' no distinguishing tag.
            Me.AltaDireccionAsync(Direcciones, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AltaDireccionAsync(ByVal Direcciones() As Direccion, ByVal userState As Object)
            If (Me.AltaDireccionOperationCompleted Is Nothing) Then
                Me.AltaDireccionOperationCompleted = AddressOf Me.OnAltaDireccionOperationCompleted
            End If
            ' Passes the address array under the same single-parameter layout as the blocking
            ' AltaDireccion.
            Me.InvokeAsync("AltaDireccion", New Object() {Direcciones}, Me.AltaDireccionOperationCompleted, userState)
        End Sub
        
        Private Sub OnAltaDireccionOperationCompleted(ByVal arg As Object)
            If (Not (Me.AltaDireccionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Results array is passed on whole; the Resultado sits at index 0, as in the
                ' blocking call.
                RaiseEvent AltaDireccionCompleted(Me, New AltaDireccionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ModificaDireccion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ModificaDireccion(ByVal Direcciones() As Direccion) As Resultado
            ' Same signature and wire shape as AltaDireccion; only the operation name differs.
            ' Calling one in place of the other compiles cleanly but reaches the other server
            ' operation.
            Dim results() As Object = Me.Invoke("ModificaDireccion", New Object() {Direcciones})
            Return CType(results(0),Resultado)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ModificaDireccionAsync(ByVal Direcciones() As Direccion)
            ' Forwards with a Nothing user state, like the other short overloads.
            Me.ModificaDireccionAsync(Direcciones, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ModificaDireccionAsync(ByVal Direcciones() As Direccion, ByVal userState As Object)
            If (Me.ModificaDireccionOperationCompleted Is Nothing) Then
                Me.ModificaDireccionOperationCompleted = AddressOf Me.OnModificaDireccionOperationCompleted
            End If
            ' Uses the ModificaDireccion name in both the string and the callback field. Copying
            ' this line for a new operation without changing both would route completions to the
            ' wrong event.
            Me.InvokeAsync("ModificaDireccion", New Object() {Direcciones}, Me.ModificaDireccionOperationCompleted, userState)
        End Sub
        
        Private Sub OnModificaDireccionOperationCompleted(ByVal arg As Object)
            If (Not (Me.ModificaDireccionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises only ModificaDireccionCompleted. AltaDireccion subscribers are not
                ' notified, even though the two share argument types.
                RaiseEvent ModificaDireccionCompleted(Me, New ModificaDireccionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AltaCorreo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AltaCorreo(ByVal Correos() As Correo) As Resultado
            ' Like AltaDireccion, the email array is sent as one parameter and gets one Resultado
            ' for the whole batch.
            Dim results() As Object = Me.Invoke("AltaCorreo", New Object() {Correos})
            Return CType(results(0),Resultado)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AltaCorreoAsync(ByVal Correos() As Correo)
            ' Forwards with Nothing as user state.
            Me.AltaCorreoAsync(Correos, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AltaCorreoAsync(ByVal Correos() As Correo, ByVal userState As Object)
            If (Me.AltaCorreoOperationCompleted Is Nothing) Then
                Me.AltaCorreoOperationCompleted = AddressOf Me.OnAltaCorreoOperationCompleted
            End If
            ' The Correos array goes out as a single argument, mirroring the blocking AltaCorreo.
            Me.InvokeAsync("AltaCorreo", New Object() {Correos}, Me.AltaCorreoOperationCompleted, userState)
        End Sub
        
        Private Sub OnAltaCorreoOperationCompleted(ByVal arg As Object)
            If (Not (Me.AltaCorreoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers read the Resultado through AltaCorreoCompletedEventArgs, after
                ' checking Error and Cancelled.
                RaiseEvent AltaCorreoCompleted(Me, New AltaCorreoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ModificaCorreos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ModificaCorreos(ByVal Correos() As Correo) As Resultado
            ' Same shape as AltaCorreo. The plural operation name must stay exactly as written,
            ' because Invoke matches the string against this method's name.
            Dim results() As Object = Me.Invoke("ModificaCorreos", New Object() {Correos})
            Return CType(results(0),Resultado)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ModificaCorreosAsync(ByVal Correos() As Correo)
            ' Forwards with a Nothing user state.
            Me.ModificaCorreosAsync(Correos, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ModificaCorreosAsync(ByVal Correos() As Correo, ByVal userState As Object)
            If (Me.ModificaCorreosOperationCompleted Is Nothing) Then
                Me.ModificaCorreosOperationCompleted = AddressOf Me.OnModificaCorreosOperationCompleted
            End If
            ' Callback field and operation name are both specific to ModificaCorreos, so
            ' completions never mix with AltaCorreo's.
            Me.InvokeAsync("ModificaCorreos", New Object() {Correos}, Me.ModificaCorreosOperationCompleted, userState)
        End Sub
        
        Private Sub OnModificaCorreosOperationCompleted(ByVal arg As Object)
            If (Not (Me.ModificaCorreosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ModificaCorreosCompleted(Me, New ModificaCorreosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AltaCorreoInd", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AltaCorreoInd(ByVal mail As Correo) As Resultado
            ' Sends a single Correo rather than an array. Under the wrapped literal style the
            ' parameter name mail becomes the request's child element name, so renaming the
            ' parameter changes the XML the server receives.
            Dim results() As Object = Me.Invoke("AltaCorreoInd", New Object() {mail})
            Return CType(results(0),Resultado)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AltaCorreoIndAsync(ByVal mail As Correo)
            ' Forwards with Nothing as user state.
            Me.AltaCorreoIndAsync(mail, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AltaCorreoIndAsync(ByVal mail As Correo, ByVal userState As Object)
            If (Me.AltaCorreoIndOperationCompleted Is Nothing) Then
                Me.AltaCorreoIndOperationCompleted = AddressOf Me.OnAltaCorreoIndOperationCompleted
            End If
            ' The lone mail argument fills the one-element array, matching the blocking call.
            Me.InvokeAsync("AltaCorreoInd", New Object() {mail}, Me.AltaCorreoIndOperationCompleted, userState)
        End Sub
        
        Private Sub OnAltaCorreoIndOperationCompleted(ByVal arg As Object)
            If (Not (Me.AltaCorreoIndCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results index 0 carries the Resultado for this single email.
                RaiseEvent AltaCorreoIndCompleted(Me, New AltaCorreoIndCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ModificaCliente", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ModificaCliente(ByVal Cliente As Cliente) As Resultado
            ' Sends the customer alone, like AltaSoloCliente, but returns a Resultado instead of
            ' an Integer.
            Dim results() As Object = Me.Invoke("ModificaCliente", New Object() {Cliente})
            Return CType(results(0),Resultado)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ModificaClienteAsync(ByVal Cliente As Cliente)
            ' Forwards with Nothing as user state.
            Me.ModificaClienteAsync(Cliente, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ModificaClienteAsync(ByVal Cliente As Cliente, ByVal userState As Object)
            If (Me.ModificaClienteOperationCompleted Is Nothing) Then
                Me.ModificaClienteOperationCompleted = AddressOf Me.OnModificaClienteOperationCompleted
            End If
            ' Same one-element argument array as the blocking ModificaCliente.
            Me.InvokeAsync("ModificaCliente", New Object() {Cliente}, Me.ModificaClienteOperationCompleted, userState)
        End Sub
        
        Private Sub OnModificaClienteOperationCompleted(ByVal arg As Object)
            If (Not (Me.ModificaClienteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers get the Resultado through ModificaClienteCompletedEventArgs.
                RaiseEvent ModificaClienteCompleted(Me, New ModificaClienteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AgregarEnvio", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AgregarEnvio(ByVal strLetraFolio As String, ByVal intFactura As Integer, ByVal strcorreo As String, ByVal strRFCEmpresa As String) As Resultado
            ' Four scalars go out in declared order: strLetraFolio, intFactura, strcorreo,
            ' strRFCEmpresa. Because the mapping is positional, reordering this array without
            ' reordering the parameters would send values under the wrong element names.
            Dim results() As Object = Me.Invoke("AgregarEnvio", New Object() {strLetraFolio, intFactura, strcorreo, strRFCEmpresa})
            Return CType(results(0),Resultado)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AgregarEnvioAsync(ByVal strLetraFolio As String, ByVal intFactura As Integer, ByVal strcorreo As String, ByVal strRFCEmpresa As String)
            ' Forwards all four values unchanged, plus a Nothing user state.
            Me.AgregarEnvioAsync(strLetraFolio, intFactura, strcorreo, strRFCEmpresa, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AgregarEnvioAsync(ByVal strLetraFolio As String, ByVal intFactura As Integer, ByVal strcorreo As String, ByVal strRFCEmpresa As String, ByVal userState As Object)
            If (Me.AgregarEnvioOperationCompleted Is Nothing) Then
                Me.AgregarEnvioOperationCompleted = AddressOf Me.OnAgregarEnvioOperationCompleted
            End If
            ' Argument order must match the blocking AgregarEnvio for the same reason: the base
            ' class maps by position.
            Me.InvokeAsync("AgregarEnvio", New Object() {strLetraFolio, intFactura, strcorreo, strRFCEmpresa}, Me.AgregarEnvioOperationCompleted, userState)
        End Sub
        
        Private Sub OnAgregarEnvioOperationCompleted(ByVal arg As Object)
            If (Not (Me.AgregarEnvioCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Resultado for the shipment request arrives in Results index 0.
                RaiseEvent AgregarEnvioCompleted(Me, New AgregarEnvioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerArchivo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerArchivo(ByVal FileName As String, ByVal TipoArchivo As TipoArchivos) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The reply is base64 text in the XML. The attribute on the return type tells the
            ' serializer to decode it, so element 0 is already a Byte array.
            Dim results() As Object = Me.Invoke("ObtenerArchivo", New Object() {FileName, TipoArchivo})
            ' The whole file arrives in one response and is held in memory at once.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ObtenerArchivoAsync(ByVal FileName As String, ByVal TipoArchivo As TipoArchivos)
            ' Forwards with Nothing as user state.
            Me.ObtenerArchivoAsync(FileName, TipoArchivo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ObtenerArchivoAsync(ByVal FileName As String, ByVal TipoArchivo As TipoArchivos, ByVal userState As Object)
            If (Me.ObtenerArchivoOperationCompleted Is Nothing) Then
                Me.ObtenerArchivoOperationCompleted = AddressOf Me.OnObtenerArchivoOperationCompleted
            End If
            ' FileName and TipoArchivo are sent in that order, matching the blocking call.
            Me.InvokeAsync("ObtenerArchivo", New Object() {FileName, TipoArchivo}, Me.ObtenerArchivoOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerArchivoOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtenerArchivoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers obtain the decoded bytes through ObtenerArchivoCompletedEventArgs.
                ' They should read them only when Error is Nothing and Cancelled is False.
                RaiseEvent ObtenerArchivoCompleted(Me, New ObtenerArchivoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerArchivoZIP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerArchivoZIP(ByVal Archivos() As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Archivos is a string array sent as one parameter. The reply is one base64-decoded
            ' Byte array, so everything requested comes back in a single buffer.
            Dim results() As Object = Me.Invoke("ObtenerArchivoZIP", New Object() {Archivos})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ObtenerArchivoZIPAsync(ByVal Archivos() As String)
            ' Forwards with Nothing as user state.
            Me.ObtenerArchivoZIPAsync(Archivos, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ObtenerArchivoZIPAsync(ByVal Archivos() As String, ByVal userState As Object)
            If (Me.ObtenerArchivoZIPOperationCompleted Is Nothing) Then
                Me.ObtenerArchivoZIPOperationCompleted = AddressOf Me.OnObtenerArchivoZIPOperationCompleted
            End If
            ' The name array is the only argument, as in the blocking call.
            Me.InvokeAsync("ObtenerArchivoZIP", New Object() {Archivos}, Me.ObtenerArchivoZIPOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerArchivoZIPOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtenerArchivoZIPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The single Byte array reply is carried in Results index 0.
                RaiseEvent ObtenerArchivoZIPCompleted(Me, New ObtenerArchivoZIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CrearXMLPDF", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CrearXMLPDF(ByVal RFC As String, ByVal LetraFolio As String, ByVal Factura As Integer) As Resultado
            ' The argument order here is RFC, LetraFolio, Factura, while EmiteFacturaWEB takes
            ' Factura, LetraFolio, RFCEmpresa. Code moved between the two must reorder its
            ' arguments.
            Dim results() As Object = Me.Invoke("CrearXMLPDF", New Object() {RFC, LetraFolio, Factura})
            Return CType(results(0),Resultado)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CrearXMLPDFAsync(ByVal RFC As String, ByVal LetraFolio As String, ByVal Factura As Integer)
            ' Forwards with Nothing as user state.
            Me.CrearXMLPDFAsync(RFC, LetraFolio, Factura, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CrearXMLPDFAsync(ByVal RFC As String, ByVal LetraFolio As String, ByVal Factura As Integer, ByVal userState As Object)
            If (Me.CrearXMLPDFOperationCompleted Is Nothing) Then
                Me.CrearXMLPDFOperationCompleted = AddressOf Me.OnCrearXMLPDFOperationCompleted
            End If
            ' Same three values in the same order as the blocking CrearXMLPDF, then the callback
            ' and user state. The base class keeps the callback and user state out of the SOAP
            ' payload.
            Me.InvokeAsync("CrearXMLPDF", New Object() {RFC, LetraFolio, Factura}, Me.CrearXMLPDFOperationCompleted, userState)
        End Sub
        
        Private Sub OnCrearXMLPDFOperationCompleted(ByVal arg As Object)
            If (Not (Me.CrearXMLPDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Resultado for the XML and PDF request is reached through
                ' CrearXMLPDFCompletedEventArgs.
                RaiseEvent CrearXMLPDFCompleted(Me, New CrearXMLPDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EmiteFacturaWEB", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EmiteFacturaWEB(ByVal Factura As Integer, ByVal LetraFolio As String, ByVal RFCEmpresa As String) As Boolean
            ' Sends Factura first, unlike CrearXMLPDF and CancelarFactura, which put the company
            ' string first.
            Dim results() As Object = Me.Invoke("EmiteFacturaWEB", New Object() {Factura, LetraFolio, RFCEmpresa})
            ' CType unboxes the Boolean. A Nothing element would become False in Visual Basic,
            ' which cannot be told apart from a negative reply.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EmiteFacturaWEBAsync(ByVal Factura As Integer, ByVal LetraFolio As String, ByVal RFCEmpresa As String)
            ' Forwards with Nothing as user state.
            Me.EmiteFacturaWEBAsync(Factura, LetraFolio, RFCEmpresa, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub EmiteFacturaWEBAsync(ByVal Factura As Integer, ByVal LetraFolio As String, ByVal RFCEmpresa As String, ByVal userState As Object)
            If (Me.EmiteFacturaWEBOperationCompleted Is Nothing) Then
                Me.EmiteFacturaWEBOperationCompleted = AddressOf Me.OnEmiteFacturaWEBOperationCompleted
            End If
            ' Argument order matches the blocking EmiteFacturaWEB: Factura, LetraFolio,
            ' RFCEmpresa.
            Me.InvokeAsync("EmiteFacturaWEB", New Object() {Factura, LetraFolio, RFCEmpresa}, Me.EmiteFacturaWEBOperationCompleted, userState)
        End Sub
        
        Private Sub OnEmiteFacturaWEBOperationCompleted(ByVal arg As Object)
            If (Not (Me.EmiteFacturaWEBCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers read the Boolean through EmiteFacturaWEBCompletedEventArgs, after
                ' checking Error.
                RaiseEvent EmiteFacturaWEBCompleted(Me, New EmiteFacturaWEBCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CancelarFactura", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CancelarFactura(ByVal RFCEmpresa As String, ByVal LetraFolio As String, ByVal Factura As Integer, ByVal UsuarioCancelacion As String, ByVal MaquinaCancelacion As String, ByVal Tipo As Integer) As Resultado
            ' Six arguments, with the integers Factura and Tipo among four strings. No value is
            ' checked on the client; each goes to the server exactly as passed.
            Dim results() As Object = Me.Invoke("CancelarFactura", New Object() {RFCEmpresa, LetraFolio, Factura, UsuarioCancelacion, MaquinaCancelacion, Tipo})
            Return CType(results(0),Resultado)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CancelarFacturaAsync(ByVal RFCEmpresa As String, ByVal LetraFolio As String, ByVal Factura As Integer, ByVal UsuarioCancelacion As String, ByVal MaquinaCancelacion As String, ByVal Tipo As Integer)
            ' Forwards all six values plus a Nothing user state, so concurrent cancellations
            ' started here cannot be told apart on completion.
            Me.CancelarFacturaAsync(RFCEmpresa, LetraFolio, Factura, UsuarioCancelacion, MaquinaCancelacion, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CancelarFacturaAsync(ByVal RFCEmpresa As String, ByVal LetraFolio As String, ByVal Factura As Integer, ByVal UsuarioCancelacion As String, ByVal MaquinaCancelacion As String, ByVal Tipo As Integer, ByVal userState As Object)
            If (Me.CancelarFacturaOperationCompleted Is Nothing) Then
                Me.CancelarFacturaOperationCompleted = AddressOf Me.OnCancelarFacturaOperationCompleted
            End If
            ' Same six values in the same order as the blocking call. Passing a distinct user
            ' state also lets CancelAsync target this one call.
            Me.InvokeAsync("CancelarFactura", New Object() {RFCEmpresa, LetraFolio, Factura, UsuarioCancelacion, MaquinaCancelacion, Tipo}, Me.CancelarFacturaOperationCompleted, userState)
        End Sub
        
        Private Sub OnCancelarFacturaOperationCompleted(ByVal arg As Object)
            If (Not (Me.CancelarFacturaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The cancellation's Resultado is read from CancelarFacturaCompletedEventArgs, and
                ' only when Error is Nothing and Cancelled is False.
                RaiseEvent CancelarFacturaCompleted(Me, New CancelarFacturaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace

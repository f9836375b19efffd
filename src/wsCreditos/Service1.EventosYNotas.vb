' Exposes operations of a remote SOAP web service as methods on a SoapHttpClientProtocol subclass,
' and declares completion events for many of those operations. Four operations are implemented
' here (EstaActivo, qrySIO8_VentasA30_APP_Act, qrySIO8_App_CapturaNotas_Eliminar and
' qrySIO8_App_CapturaNotas), and all four follow one pattern. A blocking function passes its
' arguments to the inherited Invoke and returns the first element of the reply. A short Async
' overload forwards with a Nothing user state, and the long Async overload hands a cached callback
' delegate to InvokeAsync. A private callback then converts the library's InvokeCompletedEventArgs
' into the operation's own typed Completed event.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsCreditos

    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        '''<remarks/>
        Public Event sp_Envio_Pendientes_1Completed As sp_Envio_Pendientes_1CompletedEventHandler

        '''<remarks/>
        Public Event sp_Transacciones_que_no_han_viajadoCompleted As sp_Transacciones_que_no_han_viajadoCompletedEventHandler

        '''<remarks/>
        Public Event sp_Envio_Pendientes_2Completed As sp_Envio_Pendientes_2CompletedEventHandler

        '''<remarks/>
        Public Event Transaccion_bitTransmitido_a_ceroCompleted As Transaccion_bitTransmitido_a_ceroCompletedEventHandler

        '''<remarks/>
        Public Event Transaccion_Acualiza_DatosCompleted As Transaccion_Acualiza_DatosCompletedEventHandler

        '''<remarks/>
        Public Event Consulta_SucursalesClientesCompleted As Consulta_SucursalesClientesCompletedEventHandler

        '''<remarks/>
        Public Event Consulta_Clientes_NombreCompleted As Consulta_Clientes_NombreCompletedEventHandler

        '''<remarks/>
        Public Event Consulta_Estacion_ValesCompleted As Consulta_Estacion_ValesCompletedEventHandler

        '''<remarks/>
        Public Event qrySIO8_Sel_ValesxDevengarCompleted As qrySIO8_Sel_ValesxDevengarCompletedEventHandler

        '''<remarks/>
        Public Event Consulta_ClienteNotasCompleted As Consulta_ClienteNotasCompletedEventHandler

        '''<remarks/>
        Public Event Consulta_Poliza_VentaCombustibleCompleted As Consulta_Poliza_VentaCombustibleCompletedEventHandler

        '''<remarks/>
        Public Event Consulta_DepositosCompleted As Consulta_DepositosCompletedEventHandler

        '''<remarks/>
        Public Event Poliza_CapturadaCompleted As Poliza_CapturadaCompletedEventHandler

        '''<remarks/>
        Public Event Precios_TransmitidosCompleted As Precios_TransmitidosCompletedEventHandler

        '''<remarks/>
        Public Event qrySIO8_EXVT4130_Sel_Rep_ValesDetCompleted As qrySIO8_EXVT4130_Sel_Rep_ValesDetCompletedEventHandler

        '''<remarks/>
        Public Event Cliente_GuardayManejaCompleted As Cliente_GuardayManejaCompletedEventHandler

        '''<remarks/>
        Public Event Notas_CapturadasCompleted As Notas_CapturadasCompletedEventHandler

        '''<remarks/>
        Public Event Poliza_TransmitidaCompleted As Poliza_TransmitidaCompletedEventHandler

        '''<remarks/>
        Public Event Proceso_PolizaCompleted As Proceso_PolizaCompletedEventHandler

        '''<remarks/>
        Public Event Proceso_Poliza_V2Completed As Proceso_Poliza_V2CompletedEventHandler

        '''<remarks/>
        Public Event TiposCuentasCompleted As TiposCuentasCompletedEventHandler

        '''<remarks/>
        Public Event Reporte_PolizaCompleted As Reporte_PolizaCompletedEventHandler

        '''<remarks/>
        Public Event qrySIO8_Rep_ListadoNotasCondensadoCompleted As qrySIO8_Rep_ListadoNotasCondensadoCompletedEventHandler

        '''<remarks/>
        Public Event qrySIO8EXVT4120_Sel_Rep_Facturas03Completed As qrySIO8EXVT4120_Sel_Rep_Facturas03CompletedEventHandler

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EstaActivo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function EstaActivo() As Boolean
            ' An upper bound of -1 gives an empty argument array because the remote EstaActivo
            ' takes no parameters. Invoke sends the request, blocks until the reply arrives and
            ' returns the return value followed by any out values, so index 0 is the return value.
            Dim results() As Object = Me.Invoke("EstaActivo", New Object(-1) {})
            ' Unboxes the first result. If Invoke threw on a SOAP fault or a transport error, this
            ' line is never reached and the exception goes to the caller.
            Return CType(results(0), Boolean)
        End Function

        '''<remarks/>
        Public Overloads Sub EstaActivoAsync()
            ' Passing Nothing as the user state means handlers of EstaActivoCompleted cannot use
            ' the state to tell this call apart from other EstaActivo calls on the same instance.
            Me.EstaActivoAsync(Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub EstaActivoAsync(ByVal userState As Object)
            ' The callback delegate is created on first use and then reused, so every asynchronous
            ' EstaActivo call on this instance routes through the same handler.
            If (Me.EstaActivoOperationCompleted Is Nothing) Then
                Me.EstaActivoOperationCompleted = AddressOf Me.OnEstaActivoOperationCompleted
            End If
            ' InvokeAsync returns at once. The reply later reaches OnEstaActivoOperationCompleted,
            ' and userState travels with the call so that it comes back in the event arguments.
            Me.InvokeAsync("EstaActivo", New Object(-1) {}, Me.EstaActivoOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Runs when the asynchronous call ends by success, error or cancellation. The argument is
        ''' typed Object to fit the callback delegate, but it holds an InvokeCompletedEventArgs.
        ''' </summary>
        Private Sub OnEstaActivoOperationCompleted(ByVal arg As Object)
            ' EstaActivoCompletedEvent is the backing delegate that Visual Basic creates for the
            ' EstaActivoCompleted event. It is Nothing when no handler is attached, and in that
            ' case the reply is dropped without building event arguments.
            If (Not (Me.EstaActivoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the typed arguments.
                ' When the call failed, handlers find the exception in Error rather than receiving
                ' a thrown error.
                RaiseEvent EstaActivoCompleted(Me, New EstaActivoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qrySIO8_VentasA30_APP_Act", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function qrySIO8_VentasA30_APP_Act(ByVal Estacion As String, ByVal Fecha As Date, ByVal accion As Integer, ByVal celular As String, ByVal strPoliza As String, ByVal IdVenta As Integer) As Object
            ' The six values are placed in the same order as the method's parameters, Estacion
            ' through IdVenta. Invoke pairs array positions with the parameters of the named
            ' method, so reordering them would send values under the wrong elements.
            Dim results() As Object = Me.Invoke("qrySIO8_VentasA30_APP_Act", New Object() {Estacion, Fecha, accion, celular, strPoliza, IdVenta})
            ' The reply is returned as Object without a cast, so the caller must know what type
            ' the deserialized value has.
            Return results(0)
        End Function

        '''<remarks/>
        Public Overloads Sub qrySIO8_VentasA30_APP_ActAsync(ByVal Estacion As String, ByVal Fecha As Date, ByVal accion As Integer, ByVal celular As String, ByVal strPoliza As String, ByVal IdVenta As Integer)
            ' Forwards with a Nothing user state, keeping the six arguments in signature order.
            Me.qrySIO8_VentasA30_APP_ActAsync(Estacion, Fecha, accion, celular, strPoliza, IdVenta, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub qrySIO8_VentasA30_APP_ActAsync(ByVal Estacion As String, ByVal Fecha As Date, ByVal accion As Integer, ByVal celular As String, ByVal strPoliza As String, ByVal IdVenta As Integer, ByVal userState As Object)
            ' Uses the same one-time, per-instance delegate setup as EstaActivoAsync.
            If (Me.qrySIO8_VentasA30_APP_ActOperationCompleted Is Nothing) Then
                Me.qrySIO8_VentasA30_APP_ActOperationCompleted = AddressOf Me.OnqrySIO8_VentasA30_APP_ActOperationCompleted
            End If
            ' This array is built separately from the one in the synchronous function, so a change
            ' to the parameter list has to be made in both places.
            Me.InvokeAsync("qrySIO8_VentasA30_APP_Act", New Object() {Estacion, Fecha, accion, celular, strPoliza, IdVenta}, Me.qrySIO8_VentasA30_APP_ActOperationCompleted, userState)
        End Sub

        Private Sub OnqrySIO8_VentasA30_APP_ActOperationCompleted(ByVal arg As Object)
            ' Raises qrySIO8_VentasA30_APP_ActCompleted only when a handler is attached. Otherwise
            ' the completed reply is discarded.
            If (Not (Me.qrySIO8_VentasA30_APP_ActCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed arguments carry the raw Results array, so the handler reads the same
                ' first element that the synchronous call would return.
                RaiseEvent qrySIO8_VentasA30_APP_ActCompleted(Me, New qrySIO8_VentasA30_APP_ActCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qrySIO8_App_CapturaNotas_Eliminar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function qrySIO8_App_CapturaNotas_Eliminar(ByVal strEstacion As String, ByVal lngcliente As Integer, ByVal dblFolioRef As Integer, ByVal inttipoConsumo As Integer, ByVal dbltransaccion As Integer) As Object
            ' Five values are sent in signature order, strEstacion through dbltransaccion. The
            ' dbl- and lng-prefixed parameters are declared Integer, so they are serialized as
            ' integers whatever their prefixes suggest.
            Dim results() As Object = Me.Invoke("qrySIO8_App_CapturaNotas_Eliminar", New Object() {strEstacion, lngcliente, dblFolioRef, inttipoConsumo, dbltransaccion})
            ' The result is passed through uncast, as in the other Object-returning operations.
            Return results(0)
        End Function

        '''<remarks/>
        Public Overloads Sub qrySIO8_App_CapturaNotas_EliminarAsync(ByVal strEstacion As String, ByVal lngcliente As Integer, ByVal dblFolioRef As Integer, ByVal inttipoConsumo As Integer, ByVal dbltransaccion As Integer)
            ' Forwards with a Nothing user state and the same five arguments.
            Me.qrySIO8_App_CapturaNotas_EliminarAsync(strEstacion, lngcliente, dblFolioRef, inttipoConsumo, dbltransaccion, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub qrySIO8_App_CapturaNotas_EliminarAsync(ByVal strEstacion As String, ByVal lngcliente As Integer, ByVal dblFolioRef As Integer, ByVal inttipoConsumo As Integer, ByVal dbltransaccion As Integer, ByVal userState As Object)
            ' The delegate is cached in a field on first use, so repeated deletions share one
            ' completion handler.
            If (Me.qrySIO8_App_CapturaNotas_EliminarOperationCompleted Is Nothing) Then
                Me.qrySIO8_App_CapturaNotas_EliminarOperationCompleted = AddressOf Me.OnqrySIO8_App_CapturaNotas_EliminarOperationCompleted
            End If
            ' Keep this five-value array in step with the one in the synchronous function; the two
            ' must list the same parameters in the same order.
            Me.InvokeAsync("qrySIO8_App_CapturaNotas_Eliminar", New Object() {strEstacion, lngcliente, dblFolioRef, inttipoConsumo, dbltransaccion}, Me.qrySIO8_App_CapturaNotas_EliminarOperationCompleted, userState)
        End Sub

        Private Sub OnqrySIO8_App_CapturaNotas_EliminarOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the completed call raises nothing and its outcome,
            ' including any Error, goes unobserved.
            If (Not (Me.qrySIO8_App_CapturaNotas_EliminarCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies the outcome and the caller's user state into the typed event arguments
                ' before raising the event.
                RaiseEvent qrySIO8_App_CapturaNotas_EliminarCompleted(Me, New qrySIO8_App_CapturaNotas_EliminarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qrySIO8_App_CapturaNotas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function qrySIO8_App_CapturaNotas(ByVal strEstacion As String, ByVal fecha As Date, ByVal lngcliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal dblFolioRef As Integer, ByVal intTipodocto As Integer, ByVal datFechahora As Date, ByVal intproducto As Integer, ByVal dblPrecio As Decimal, ByVal dblTotal As Decimal, ByVal intVehiculo As Integer, ByVal placas As String, ByVal tiponotas As Integer) As Object
            ' Fourteen values are sent in signature order. The values dblPrecio and dblTotal are
            ' Decimal, fecha and datFechahora are Date, placas and strEstacion are String, and the
            ' remaining ten are Integer.
            Dim results() As Object = Me.Invoke("qrySIO8_App_CapturaNotas", New Object() {strEstacion, fecha, lngcliente, intArea, intDepto, dblFolioRef, intTipodocto, datFechahora, intproducto, dblPrecio, dblTotal, intVehiculo, placas, tiponotas})
            ' Index 0 holds the return value, and any extra elements would be out values, of which
            ' this method declares none.
            Return results(0)
        End Function

        '''<remarks/>
        Public Overloads Sub qrySIO8_App_CapturaNotasAsync(ByVal strEstacion As String, ByVal fecha As Date, ByVal lngcliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal dblFolioRef As Integer, ByVal intTipodocto As Integer, ByVal datFechahora As Date, ByVal intproducto As Integer, ByVal dblPrecio As Decimal, ByVal dblTotal As Decimal, ByVal intVehiculo As Integer, ByVal placas As String, ByVal tiponotas As Integer)
            ' Forwards all fourteen arguments unchanged with a Nothing user state.
            Me.qrySIO8_App_CapturaNotasAsync(strEstacion, fecha, lngcliente, intArea, intDepto, dblFolioRef, intTipodocto, datFechahora, intproducto, dblPrecio, dblTotal, intVehiculo, placas, tiponotas, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub qrySIO8_App_CapturaNotasAsync(ByVal strEstacion As String, ByVal fecha As Date, ByVal lngcliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal dblFolioRef As Integer, ByVal intTipodocto As Integer, ByVal datFechahora As Date, ByVal intproducto As Integer, ByVal dblPrecio As Decimal, ByVal dblTotal As Decimal, ByVal intVehiculo As Integer, ByVal placas As String, ByVal tiponotas As Integer, ByVal userState As Object)
            ' The callback is created once per instance and reused for every asynchronous capture
            ' call.
            If (Me.qrySIO8_App_CapturaNotasOperationCompleted Is Nothing) Then
                Me.qrySIO8_App_CapturaNotasOperationCompleted = AddressOf Me.OnqrySIO8_App_CapturaNotasOperationCompleted
            End If
            ' This array duplicates the fourteen-value array of the synchronous call; a parameter
            ' added to one must be added to the other in the same position.
            Me.InvokeAsync("qrySIO8_App_CapturaNotas", New Object() {strEstacion, fecha, lngcliente, intArea, intDepto, dblFolioRef, intTipodocto, datFechahora, intproducto, dblPrecio, dblTotal, intVehiculo, placas, tiponotas}, Me.qrySIO8_App_CapturaNotasOperationCompleted, userState)
        End Sub

    End Class

End Namespace

' Calls the operations of a SOAP web service from the client side, on top of
' SoapHttpClientProtocol. Each operation gets a blocking method that sends its arguments through
' Invoke and casts the first returned value, plus event-based async overloads. The async path
' always runs in one order: the short overload forwards with a Nothing userState, the full
' overload creates its completion delegate once and passes it to InvokeAsync, and a private
' handler turns the raw InvokeCompletedEventArgs into a typed event. Each operation keeps its own
' delegate field and event, so completions of different operations never share state.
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
        Public Overloads Sub PrecioUnitarioAsync(ByVal Producto As Integer, ByVal IVA As Decimal, ByVal Fecha As Date, ByVal Monto As Decimal, ByVal userState As Object)
            ' The completion delegate is created on the first async call and cached in its field.
            ' Later calls reuse the same delegate instead of allocating a new one each time.
            If (Me.PrecioUnitarioOperationCompleted Is Nothing) Then
                ' AddressOf binds the handler to this instance. The completion therefore reaches
                ' the same proxy, and the same event subscribers, that started the call.
                Me.PrecioUnitarioOperationCompleted = AddressOf Me.OnPrecioUnitarioOperationCompleted
            End If
            ' The operation name must match a method of this class that carries
            ' SoapDocumentMethodAttribute, because the base class reads the SOAP action and
            ' namespaces from that method. The argument array must follow that method's parameter
            ' order: Producto, IVA, Fecha, Monto. userState comes back unchanged in the event
            ' args, so a caller can tell overlapping calls apart.
            Me.InvokeAsync("PrecioUnitario", New Object() {Producto, IVA, Fecha, Monto}, Me.PrecioUnitarioOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' InvokeAsync calls this handler when the request ends, whether it succeeded, failed or
        ''' was cancelled. In the event-based async model it is posted through the context captured
        ''' when the call started, so in a UI application it normally runs on the thread that began
        ''' the call.
        ''' </summary>
        Private Sub OnPrecioUnitarioOperationCompleted(ByVal arg As Object)
            ' The event is raised only when somebody has subscribed. With no handlers attached,
            ' the result, including any error, is dropped silently.
            If (Not (Me.PrecioUnitarioCompletedEvent) Is Nothing) Then
                ' The base class always passes an InvokeCompletedEventArgs here. The cast recovers
                ' its Results, Error, Cancelled and UserState values.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into a typed args object, so
                ' subscribers can read the priced value without casting the raw results array
                ' themselves.
                RaiseEvent PrecioUnitarioCompleted(Me, New PrecioUnitarioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PrecioProducto", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PrecioProducto(ByVal Producto As Integer, ByVal Estacion As Integer, ByVal Fecha As Date) As Decimal
            ' Invoke blocks until the response arrives and returns one slot per output value. A
            ' SOAP fault or transport failure surfaces here as an exception rather than as a
            ' return value.
            Dim results() As Object = Me.Invoke("PrecioProducto", New Object() {Producto, Estacion, Fecha})
            ' Index 0 holds the operation's return value. For example, if the service answers
            ' 12.5, then results(0) holds 12.5 boxed as Decimal and the cast unboxes it.
            Return CType(results(0),Decimal)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PrecioProductoAsync(ByVal Producto As Integer, ByVal Estacion As Integer, ByVal Fecha As Date)
            ' This convenience overload passes Nothing as userState. Callers that start several
            ' PrecioProducto requests at once should use the four-argument overload, with a
            ' distinct state for each call, to match each result to its request.
            Me.PrecioProductoAsync(Producto, Estacion, Fecha, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PrecioProductoAsync(ByVal Producto As Integer, ByVal Estacion As Integer, ByVal Fecha As Date, ByVal userState As Object)
            ' The check runs the same way as for PrecioUnitario, but against PrecioProducto's own
            ' field, so the two operations never share a completion delegate.
            If (Me.PrecioProductoOperationCompleted Is Nothing) Then
                Me.PrecioProductoOperationCompleted = AddressOf Me.OnPrecioProductoOperationCompleted
            End If
            ' Producto, Estacion and Fecha go into the array in the same order as the blocking
            ' PrecioProducto signature. Reordering them would bind values to the wrong SOAP
            ' elements.
            Me.InvokeAsync("PrecioProducto", New Object() {Producto, Estacion, Fecha}, Me.PrecioProductoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handler is reached only through the delegate registered in PrecioProductoAsync, and
        ''' only after that call has finished.
        ''' </summary>
        Private Sub OnPrecioProductoOperationCompleted(ByVal arg As Object)
            If (Not (Me.PrecioProductoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' PrecioProductoCompletedEventArgs receives the raw Results array, so subscribers
                ' read the Decimal price from it rather than from the proxy.
                RaiseEvent PrecioProductoCompleted(Me, New PrecioProductoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AgregarPago", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AgregarPago(ByVal RFC As String, ByVal Letra As String, ByVal Factura As Integer, ByVal TipoPago As Integer, ByVal Banco As Integer, ByVal Cuenta As String, ByVal Referencia As String, ByVal Total As Double)
            ' AgregarPago is a Sub, so whatever Invoke returns is discarded. Success means only
            ' that no exception was thrown. The eight values must stay in signature order, with
            ' Total sent last as a Double.
            Me.Invoke("AgregarPago", New Object() {RFC, Letra, Factura, TipoPago, Banco, Cuenta, Referencia, Total})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AgregarPagoAsync(ByVal RFC As String, ByVal Letra As String, ByVal Factura As Integer, ByVal TipoPago As Integer, ByVal Banco As Integer, ByVal Cuenta As String, ByVal Referencia As String, ByVal Total As Double)
            ' This overload forwards all eight values unchanged and adds Nothing as the userState.
            Me.AgregarPagoAsync(RFC, Letra, Factura, TipoPago, Banco, Cuenta, Referencia, Total, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AgregarPagoAsync(ByVal RFC As String, ByVal Letra As String, ByVal Factura As Integer, ByVal TipoPago As Integer, ByVal Banco As Integer, ByVal Cuenta As String, ByVal Referencia As String, ByVal Total As Double, ByVal userState As Object)
            If (Me.AgregarPagoOperationCompleted Is Nothing) Then
                Me.AgregarPagoOperationCompleted = AddressOf Me.OnAgregarPagoOperationCompleted
            End If
            ' This call uses the same argument order as the blocking AgregarPago: RFC, Letra,
            ' Factura, TipoPago, Banco, Cuenta, Referencia, Total. Keep the two arrays in step
            ' whenever one of them changes.
            Me.InvokeAsync("AgregarPago", New Object() {RFC, Letra, Factura, TipoPago, Banco, Cuenta, Referencia, Total}, Me.AgregarPagoOperationCompleted, userState)
        End Sub
        
        Private Sub OnAgregarPagoOperationCompleted(ByVal arg As Object)
            If (Not (Me.AgregarPagoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The operation returns nothing, so a plain AsyncCompletedEventArgs carries only
                ' Error, Cancelled and UserState. invokeArgs.Results is deliberately not passed
                ' on.
                RaiseEvent AgregarPagoCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardarVales", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub GuardarVales(ByVal ListaVales As Vales)
            ' The whole Vales object is sent as the single wrapped parameter. XmlSerializer turns
            ' it into the request body, so only members it can serialize reach the service.
            Me.Invoke("GuardarVales", New Object() {ListaVales})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GuardarValesAsync(ByVal ListaVales As Vales)
            ' This overload forwards the list with a Nothing userState.
            Me.GuardarValesAsync(ListaVales, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GuardarValesAsync(ByVal ListaVales As Vales, ByVal userState As Object)
            If (Me.GuardarValesOperationCompleted Is Nothing) Then
                Me.GuardarValesOperationCompleted = AddressOf Me.OnGuardarValesOperationCompleted
            End If
            ' Exactly one element is sent, the Vales object, which matches the single parameter of
            ' the blocking GuardarVales.
            Me.InvokeAsync("GuardarVales", New Object() {ListaVales}, Me.GuardarValesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGuardarValesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GuardarValesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' As with AgregarPago, no result is returned, so subscribers can only check Error
                ' and Cancelled to learn whether saving worked.
                RaiseEvent GuardarValesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerValesXEstacion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerValesXEstacion(ByVal NoEstacion As Integer) As DatoVale()
            ' NoEstacion is the only argument. It is boxed as Integer and serialized under the
            ' parameter name declared on the blocking method.
            Dim results() As Object = Me.Invoke("ObtenerValesXEstacion", New Object() {NoEstacion})
            ' The first result slot holds the deserialized array of DatoVale. If the response
            ' carries no array element, the cast yields Nothing, so callers should check for
            ' Nothing before looping.
            Return CType(results(0),DatoVale())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ObtenerValesXEstacionAsync(ByVal NoEstacion As Integer)
            ' This overload forwards with a Nothing userState.
            Me.ObtenerValesXEstacionAsync(NoEstacion, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ObtenerValesXEstacionAsync(ByVal NoEstacion As Integer, ByVal userState As Object)
            If (Me.ObtenerValesXEstacionOperationCompleted Is Nothing) Then
                Me.ObtenerValesXEstacionOperationCompleted = AddressOf Me.OnObtenerValesXEstacionOperationCompleted
            End If
            ' The array contains only NoEstacion, matching the blocking method.
            Me.InvokeAsync("ObtenerValesXEstacion", New Object() {NoEstacion}, Me.ObtenerValesXEstacionOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerValesXEstacionOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtenerValesXEstacionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args keep the raw Results, so the DatoVale array is read from index 0
                ' inside ObtenerValesXEstacionCompletedEventArgs rather than here.
                RaiseEvent ObtenerValesXEstacionCompleted(Me, New ObtenerValesXEstacionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerBancos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerBancos() As Banco()
            ' New Object(-1) {} is an empty array, because an upper bound of -1 means zero
            ' elements. The operation takes no parameters, yet Invoke still needs an array
            ' argument.
            Dim results() As Object = Me.Invoke("ObtenerBancos", New Object(-1) {})
            ' The returned value is cast to an array of Banco. A null response element gives
            ' Nothing rather than an empty array.
            Return CType(results(0),Banco())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ObtenerBancosAsync()
            ' This overload passes Nothing as userState to the overload that does the work.
            Me.ObtenerBancosAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ObtenerBancosAsync(ByVal userState As Object)
            If (Me.ObtenerBancosOperationCompleted Is Nothing) Then
                Me.ObtenerBancosOperationCompleted = AddressOf Me.OnObtenerBancosOperationCompleted
            End If
            ' The same empty argument array as the blocking call is used here. The element count
            ' must match the parameterless ObtenerBancos, which has no parameters.
            Me.InvokeAsync("ObtenerBancos", New Object(-1) {}, Me.ObtenerBancosOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerBancosOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtenerBancosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The bank list reaches subscribers inside ObtenerBancosCompletedEventArgs, built
                ' from the raw Results.
                RaiseEvent ObtenerBancosCompleted(Me, New ObtenerBancosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtieneValesDatosImp", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtieneValesDatosImp(ByVal Factura As Integer, ByVal LetraFolio As String, ByVal RFCEmpresa As String) As DatoValeImp()
            ' Factura, LetraFolio and RFCEmpresa are sent in that order. The remote parameters are
            ' matched by the names declared here, so renaming a parameter changes the XML element
            ' sent.
            Dim results() As Object = Me.Invoke("ObtieneValesDatosImp", New Object() {Factura, LetraFolio, RFCEmpresa})
            ' The first result slot is cast to an array of DatoValeImp, one element per record the
            ' service returned.
            Return CType(results(0),DatoValeImp())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ObtieneValesDatosImpAsync(ByVal Factura As Integer, ByVal LetraFolio As String, ByVal RFCEmpresa As String)
            ' This overload forwards the three identifying values with a Nothing userState.
            Me.ObtieneValesDatosImpAsync(Factura, LetraFolio, RFCEmpresa, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ObtieneValesDatosImpAsync(ByVal Factura As Integer, ByVal LetraFolio As String, ByVal RFCEmpresa As String, ByVal userState As Object)
            If (Me.ObtieneValesDatosImpOperationCompleted Is Nothing) Then
                Me.ObtieneValesDatosImpOperationCompleted = AddressOf Me.OnObtieneValesDatosImpOperationCompleted
            End If
            ' The argument order matches the blocking ObtieneValesDatosImp exactly.
            Me.InvokeAsync("ObtieneValesDatosImp", New Object() {Factura, LetraFolio, RFCEmpresa}, Me.ObtieneValesDatosImpOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtieneValesDatosImpOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtieneValesDatosImpCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results are wrapped in ObtieneValesDatosImpCompletedEventArgs for
                ' subscribers.
                RaiseEvent ObtieneValesDatosImpCompleted(Me, New ObtieneValesDatosImpCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ListaEstaciones", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListaEstaciones() As Estacion()
            ' ListaEstaciones takes no input and sends an empty array. Compare
            ' ListaEstaciones_Desktop below, which uses the same Estacion return type but needs a
            ' Usuario argument.
            Dim results() As Object = Me.Invoke("ListaEstaciones", New Object(-1) {})
            Return CType(results(0),Estacion())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ListaEstacionesAsync()
            ' This overload forwards with a Nothing userState.
            Me.ListaEstacionesAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ListaEstacionesAsync(ByVal userState As Object)
            If (Me.ListaEstacionesOperationCompleted Is Nothing) Then
                Me.ListaEstacionesOperationCompleted = AddressOf Me.OnListaEstacionesOperationCompleted
            End If
            ' An empty argument array is passed, just as in the blocking call.
            Me.InvokeAsync("ListaEstaciones", New Object(-1) {}, Me.ListaEstacionesOperationCompleted, userState)
        End Sub
        
        Private Sub OnListaEstacionesOperationCompleted(ByVal arg As Object)
            If (Not (Me.ListaEstacionesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args wrap the Estacion array taken from Results.
                RaiseEvent ListaEstacionesCompleted(Me, New ListaEstacionesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ListaEstaciones_Desktop", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListaEstaciones_Desktop(ByVal Usuario As String) As Estacion()
            ' Usuario is the only value sent. It is a separate operation from ListaEstaciones,
            ' with its own SOAP action, even though both return Estacion arrays.
            Dim results() As Object = Me.Invoke("ListaEstaciones_Desktop", New Object() {Usuario})
            Return CType(results(0),Estacion())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ListaEstaciones_DesktopAsync(ByVal Usuario As String)
            ' This overload forwards Usuario with a Nothing userState.
            Me.ListaEstaciones_DesktopAsync(Usuario, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ListaEstaciones_DesktopAsync(ByVal Usuario As String, ByVal userState As Object)
            If (Me.ListaEstaciones_DesktopOperationCompleted Is Nothing) Then
                Me.ListaEstaciones_DesktopOperationCompleted = AddressOf Me.OnListaEstaciones_DesktopOperationCompleted
            End If
            ' This call uses the ListaEstaciones_Desktop delegate field, so its completions never
            ' fire ListaEstacionesCompleted.
            Me.InvokeAsync("ListaEstaciones_Desktop", New Object() {Usuario}, Me.ListaEstaciones_DesktopOperationCompleted, userState)
        End Sub
        
        Private Sub OnListaEstaciones_DesktopOperationCompleted(ByVal arg As Object)
            If (Not (Me.ListaEstaciones_DesktopCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ListaEstaciones_DesktopCompleted(Me, New ListaEstaciones_DesktopCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ListaClientes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListaClientes() As BusquedaCliente()
            ' No arguments are sent. The result has the same BusquedaCliente element type that
            ' BuscaClientes returns, so the same caller code can display either list.
            Dim results() As Object = Me.Invoke("ListaClientes", New Object(-1) {})
            Return CType(results(0),BusquedaCliente())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ListaClientesAsync()
            Me.ListaClientesAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ListaClientesAsync(ByVal userState As Object)
            If (Me.ListaClientesOperationCompleted Is Nothing) Then
                Me.ListaClientesOperationCompleted = AddressOf Me.OnListaClientesOperationCompleted
            End If
            ' The empty argument array matches the parameterless ListaClientes.
            Me.InvokeAsync("ListaClientes", New Object(-1) {}, Me.ListaClientesOperationCompleted, userState)
        End Sub
        
        Private Sub OnListaClientesOperationCompleted(ByVal arg As Object)
            If (Not (Me.ListaClientesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers receive the client list through ListaClientesCompletedEventArgs.
                RaiseEvent ListaClientesCompleted(Me, New ListaClientesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ListaFacturaCreditos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListaFacturaCreditos(ByVal strEstacion As String, ByVal fecha_inicial As Date, ByVal fecha_final As Date, ByVal folio_inicial As Integer, ByVal folio_final As Integer, ByVal serie As String, ByVal rfccliente As String) As FacturaEnc()
            ' The seven filter values are sent positionally: station, date range, folio range,
            ' serie, then client RFC. Swapping fecha_inicial and fecha_final, or the two folios,
            ' would send a different range without any compile error, since both values in each
            ' pair share a type.
            Dim results() As Object = Me.Invoke("ListaFacturaCreditos", New Object() {strEstacion, fecha_inicial, fecha_final, folio_inicial, folio_final, serie, rfccliente})
            ' The response is cast to an array of FacturaEnc, one header per matching record.
            Return CType(results(0),FacturaEnc())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ListaFacturaCreditosAsync(ByVal strEstacion As String, ByVal fecha_inicial As Date, ByVal fecha_final As Date, ByVal folio_inicial As Integer, ByVal folio_final As Integer, ByVal serie As String, ByVal rfccliente As String)
            ' This overload forwards all seven filters with a Nothing userState.
            Me.ListaFacturaCreditosAsync(strEstacion, fecha_inicial, fecha_final, folio_inicial, folio_final, serie, rfccliente, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ListaFacturaCreditosAsync(ByVal strEstacion As String, ByVal fecha_inicial As Date, ByVal fecha_final As Date, ByVal folio_inicial As Integer, ByVal folio_final As Integer, ByVal serie As String, ByVal rfccliente As String, ByVal userState As Object)
            If (Me.ListaFacturaCreditosOperationCompleted Is Nothing) Then
                Me.ListaFacturaCreditosOperationCompleted = AddressOf Me.OnListaFacturaCreditosOperationCompleted
            End If
            ' The seven values follow the same order as the blocking ListaFacturaCreditos. The two
            ' arrays must be changed together.
            Me.InvokeAsync("ListaFacturaCreditos", New Object() {strEstacion, fecha_inicial, fecha_final, folio_inicial, folio_final, serie, rfccliente}, Me.ListaFacturaCreditosOperationCompleted, userState)
        End Sub
        
        Private Sub OnListaFacturaCreditosOperationCompleted(ByVal arg As Object)
            If (Not (Me.ListaFacturaCreditosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The FacturaEnc array reaches subscribers through
                ' ListaFacturaCreditosCompletedEventArgs.
                RaiseEvent ListaFacturaCreditosCompleted(Me, New ListaFacturaCreditosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/BuscaClientes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function BuscaClientes(ByVal Filtro As String, ByVal Tipo As Integer) As BusquedaCliente()
            ' Filtro and Tipo are sent as given. How Tipo selects the search is decided by the
            ' service, not here.
            Dim results() As Object = Me.Invoke("BuscaClientes", New Object() {Filtro, Tipo})
            Return CType(results(0),BusquedaCliente())
        End Function
        
        '''<remarks/>
        Public Overloads Sub BuscaClientesAsync(ByVal Filtro As String, ByVal Tipo As Integer)
            Me.BuscaClientesAsync(Filtro, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub BuscaClientesAsync(ByVal Filtro As String, ByVal Tipo As Integer, ByVal userState As Object)
            If (Me.BuscaClientesOperationCompleted Is Nothing) Then
                Me.BuscaClientesOperationCompleted = AddressOf Me.OnBuscaClientesOperationCompleted
            End If
            ' Filtro and Tipo are passed in the same order as the blocking BuscaClientes.
            Me.InvokeAsync("BuscaClientes", New Object() {Filtro, Tipo}, Me.BuscaClientesOperationCompleted, userState)
        End Sub
        
        Private Sub OnBuscaClientesOperationCompleted(ByVal arg As Object)
            If (Not (Me.BuscaClientesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Matches are delivered inside BuscaClientesCompletedEventArgs.
                RaiseEvent BuscaClientesCompleted(Me, New BuscaClientesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ListaCiudades", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListaCiudades() As Ciudad()
            ' No arguments are sent. The result is cast to a Ciudad array.
            Dim results() As Object = Me.Invoke("ListaCiudades", New Object(-1) {})
            Return CType(results(0),Ciudad())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ListaCiudadesAsync()
            Me.ListaCiudadesAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ListaCiudadesAsync(ByVal userState As Object)
            If (Me.ListaCiudadesOperationCompleted Is Nothing) Then
                Me.ListaCiudadesOperationCompleted = AddressOf Me.OnListaCiudadesOperationCompleted
            End If
            ' The empty argument array matches the parameterless ListaCiudades.
            Me.InvokeAsync("ListaCiudades", New Object(-1) {}, Me.ListaCiudadesOperationCompleted, userState)
        End Sub
        
        Private Sub OnListaCiudadesOperationCompleted(ByVal arg As Object)
            If (Not (Me.ListaCiudadesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ListaCiudadesCompleted(Me, New ListaCiudadesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtieneDirecciones", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtieneDirecciones(ByVal Cliente As Integer) As Direccion()
            ' Cliente is sent as an Integer key, and the response is read as an array of
            ' Direccion.
            Dim results() As Object = Me.Invoke("ObtieneDirecciones", New Object() {Cliente})
            Return CType(results(0),Direccion())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ObtieneDireccionesAsync(ByVal Cliente As Integer)
            Me.ObtieneDireccionesAsync(Cliente, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ObtieneDireccionesAsync(ByVal Cliente As Integer, ByVal userState As Object)
            If (Me.ObtieneDireccionesOperationCompleted Is Nothing) Then
                Me.ObtieneDireccionesOperationCompleted = AddressOf Me.OnObtieneDireccionesOperationCompleted
            End If
            ' Only Cliente is sent, mirroring the blocking call.
            Me.InvokeAsync("ObtieneDirecciones", New Object() {Cliente}, Me.ObtieneDireccionesOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtieneDireccionesOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtieneDireccionesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ObtieneDireccionesCompleted(Me, New ObtieneDireccionesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtieneCorreos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtieneCorreos(ByVal Cliente As Integer) As Correo()
            ' ObtieneCorreos looks up by the integer Cliente, while ObtieneCorreosCB looks up by a
            ' string Codigo. Both return Correo arrays.
            Dim results() As Object = Me.Invoke("ObtieneCorreos", New Object() {Cliente})
            Return CType(results(0),Correo())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ObtieneCorreosAsync(ByVal Cliente As Integer)
            Me.ObtieneCorreosAsync(Cliente, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ObtieneCorreosAsync(ByVal Cliente As Integer, ByVal userState As Object)
            If (Me.ObtieneCorreosOperationCompleted Is Nothing) Then
                Me.ObtieneCorreosOperationCompleted = AddressOf Me.OnObtieneCorreosOperationCompleted
            End If
            ' This call uses the ObtieneCorreos delegate field, separate from the one used for
            ' ObtieneCorreosCB.
            Me.InvokeAsync("ObtieneCorreos", New Object() {Cliente}, Me.ObtieneCorreosOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtieneCorreosOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtieneCorreosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ObtieneCorreosCompleted(Me, New ObtieneCorreosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtieneCorreosCB", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtieneCorreosCB(ByVal Codigo As String) As Correo()
            ' Codigo is sent as a string under its own SOAP action. The result is cast to a Correo
            ' array.
            Dim results() As Object = Me.Invoke("ObtieneCorreosCB", New Object() {Codigo})
            Return CType(results(0),Correo())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ObtieneCorreosCBAsync(ByVal Codigo As String)
            ' This overload forwards Codigo with a Nothing userState to the two-argument overload.
            Me.ObtieneCorreosCBAsync(Codigo, Nothing)
        End Sub
        
    End Class
    
End Namespace

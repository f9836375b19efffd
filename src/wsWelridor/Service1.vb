' Acts as a client for a remote SOAP web service: each public operation packs its arguments into
' an object array and hands them, with the operation name, to the SoapHttpClientProtocol base,
' which builds a document/literal wrapped request, posts it to Url and deserializes the reply.
' Every operation has three entry points: a blocking Function, an Async overload without userState
' that forwards Nothing, and an Async overload that starts InvokeAsync with a completion callback
' created once and cached in a field. When an asynchronous call ends, the matching private
' On...OperationCompleted handler copies the base class's InvokeCompletedEventArgs into a typed
' args object and raises the matching public Completed event. The constructor takes the endpoint
' from application settings, and the shadowed Url and UseDefaultCredentials properties share the
' useDefaultCredentialsSetExplicitly flag to decide whether default credentials stay on when the
' endpoint moves away from a local host.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsWelridor
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these members, so a breakpoint inside the
    ''' class is needed to stop in it, and DesignerCategory("code") makes Visual Studio open the
    ''' file as code rather than in a designer; the binding name and namespace must match the
    ''' service description, because every request is qualified with that namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="Service1Soap", [Namespace]:="http://tempuri.org/")>  _
    Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion callback for the asynchronous qryEXCC4040_Sel_Rep_Antiguedad_Ctes_C call; it
        ''' stays Nothing until the first Async call that passes a userState, which creates it, and
        ''' later calls on this instance reuse that same delegate.
        ''' </summary>
        Private qryEXCC4040_Sel_Rep_Antiguedad_Ctes_COperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for qryEXCC4040_Sel_Rep_Antiguedad_CtesDet, created on the
        ''' first asynchronous call and then reused.
        ''' </summary>
        Private qryEXCC4040_Sel_Rep_Antiguedad_CtesDetOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for qryEXCC2130_Upd_RevisaTotalesEnc; Nothing until the first
        ''' asynchronous call.
        ''' </summary>
        Private qryEXCC2130_Upd_RevisaTotalesEncOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for ClaseEstadoCuenta, filled lazily by
        ''' ClaseEstadoCuentaAsync.
        ''' </summary>
        Private ClaseEstadoCuentaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for Importar_EdoCuenta, built on first use.
        ''' </summary>
        Private Importar_EdoCuentaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for qry_Guardar_Conciliacion, built on first use.
        ''' </summary>
        Private qry_Guardar_ConciliacionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for qry_Guardar_Conciliacion_Detalle, built on first use.
        ''' </summary>
        Private qry_Guardar_Conciliacion_DetalleOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for qryEXVT2130_App_PolizasEnc, built on first use.
        ''' </summary>
        Private qryEXVT2130_App_PolizasEncOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for qryEXVT2130_App_PolizasDetalle, built on first use.
        ''' </summary>
        Private qryEXVT2130_App_PolizasDetalleOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for qrySIO_App_CargaPolizasExternas_Cobranza; kept apart from
        ''' the next field so each operation raises only its own event.
        ''' </summary>
        Private qrySIO_App_CargaPolizasExternas_CobranzaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for qrySIO_App_CargaPolizasExternas, built on first use.
        ''' </summary>
        Private qrySIO_App_CargaPolizasExternasOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for qryEXCC2130_Sel_Poliza, built on first use.
        ''' </summary>
        Private qryEXCC2130_Sel_PolizaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for qryEXVT2135_Sel_Poliza, built on first use.
        ''' </summary>
        Private qryEXVT2135_Sel_PolizaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for qryEXCC2020_LetraFolio, built on first use.
        ''' </summary>
        Private qryEXCC2020_LetraFolioOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for qryEXCC2020_ValidacionRegistro, built on first use.
        ''' </summary>
        Private qryEXCC2020_ValidacionRegistroOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for qryEXCC2020_FacturasEnc, built on first use.
        ''' </summary>
        Private qryEXCC2020_FacturasEncOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for qryEXCC2020_LetraFolio_NotaCredito, built on first use.
        ''' </summary>
        Private qryEXCC2020_LetraFolio_NotaCreditoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for qryEXCC2020_Consultacliente, built on first use.
        ''' </summary>
        Private qryEXCC2020_ConsultaclienteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for qryEXCC2020_ConsultaclienteXNombre, built on first use.
        ''' </summary>
        Private qryEXCC2020_ConsultaclienteXNombreOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for qryEXCC2020_ConsultaEmpresas, built on first use.
        ''' </summary>
        Private qryEXCC2020_ConsultaEmpresasOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for qryEXCC2020_ConsultaEstatus, built on first use.
        ''' </summary>
        Private qryEXCC2020_ConsultaEstatusOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for qryEXCC2020_ConsultaFilial, built on first use.
        ''' </summary>
        Private qryEXCC2020_ConsultaFilialOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for qryEXCC2020_ConsultaTipoNota, built on first use.
        ''' </summary>
        Private qryEXCC2020_ConsultaTipoNotaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for qry_Conciliacion_dia, built on first use.
        ''' </summary>
        Private qry_Conciliacion_diaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for qry_Conciliacion_dia_V2, kept separate from the one above
        ''' so the two calls raise different events.
        ''' </summary>
        Private qry_Conciliacion_dia_V2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for qry_Monitoreo_Movimientos, built on first use.
        ''' </summary>
        Private qry_Monitoreo_MovimientosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for qryEXCC2020_ConsultaNotas, built on first use.
        ''' </summary>
        Private qryEXCC2020_ConsultaNotasOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for qryEXCC2020_GuardaEncabezado, built on first use.
        ''' </summary>
        Private qryEXCC2020_GuardaEncabezadoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for qryEXCC2020_EliminaDetalle, built on first use.
        ''' </summary>
        Private qryEXCC2020_EliminaDetalleOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for qryEXCC2020_GuardaDetalle, built on first use.
        ''' </summary>
        Private qryEXCC2020_GuardaDetalleOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for qryEXCC2020_GuardaMovimientosDetalle, built on first use.
        ''' </summary>
        Private qryEXCC2020_GuardaMovimientosDetalleOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for qryEXCC2020_UpdateMovimientosDetalle, built on first use.
        ''' </summary>
        Private qryEXCC2020_UpdateMovimientosDetalleOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for qryEXCC2020_Layout_NotasCred, built on first use.
        ''' </summary>
        Private qryEXCC2020_Layout_NotasCredOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once a credentials choice counts as made: by the caller through the shadowed
        ''' UseDefaultCredentials, or by the constructor for a non-local endpoint; while it is
        ''' False, moving Url from a local host to a remote one switches default credentials back
        ''' off.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            ' The base constructor has to run first, because the Url and credential properties set
            ' next are stored in the base class.
            MyBase.New
            ' The assignment goes through the shadowed Url setter rather than straight to
            ' MyBase.Url, so the configured endpoint passes through the same local-host rule as
            ' any later change.
            Me.Url = My.MySettings.Default.MellaLin_wsWelridor_Service1
            ' A local endpoint here means host localhost on a port of 1024 or above; only that
            ' case gets the current user's default credentials.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                ' Assigning through the shadowed property above set the flag to True, so it is
                ' reset here; the credentials then count as the constructor's choice, and a later
                ' move of Url to a remote host is still allowed to turn them off.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For any other endpoint, the flag is set so that later Url changes never touch
                ' UseDefaultCredentials and the base default stays in force.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows rather than overrides the base property, so the credential logic runs only when
        ''' the object is used through a Service1 reference; code holding a SoapHttpClientProtocol
        ''' reference reaches the base Url directly.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                ' Reads go straight to the base value; only assignment carries extra logic.
                Return MyBase.Url
            End Get
            Set
                ' Example: the constructor found localhost on port 8080, turned default
                ' credentials on and left the flag False; a new value naming a remote host makes
                ' all three tests true, so credentials go off before the address is stored,
                ' whereas a caller who had set UseDefaultCredentials earlier leaves the flag True
                ' and keeps that choice.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Written to MyBase rather than Me so the flag stays False; the setter only
                    ' ever turns credentials off, and moving back to a local host later does not
                    ' turn them on again.
                    MyBase.UseDefaultCredentials = false
                End If
                ' Stored only after the check, because the check has to compare the old value
                ' still held in MyBase.Url with the new one.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the base property so any assignment made through this class is recorded in the
        ''' flag, which then protects that choice from the Url setter.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' The base class holds the actual setting that is used on each request.
                MyBase.UseDefaultCredentials = value
                ' The flag is set even when value equals the current setting, so an explicit False
                ' also pins the choice against the Url setter.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event qryEXCC4040_Sel_Rep_Antiguedad_Ctes_CCompleted As qryEXCC4040_Sel_Rep_Antiguedad_Ctes_CCompletedEventHandler
        
        '''<remarks/>
        Public Event qryEXCC4040_Sel_Rep_Antiguedad_CtesDetCompleted As qryEXCC4040_Sel_Rep_Antiguedad_CtesDetCompletedEventHandler
        
        '''<remarks/>
        Public Event qryEXCC2130_Upd_RevisaTotalesEncCompleted As qryEXCC2130_Upd_RevisaTotalesEncCompletedEventHandler
        
        '''<remarks/>
        Public Event ClaseEstadoCuentaCompleted As ClaseEstadoCuentaCompletedEventHandler
        
        '''<remarks/>
        Public Event Importar_EdoCuentaCompleted As Importar_EdoCuentaCompletedEventHandler
        
        '''<remarks/>
        Public Event qry_Guardar_ConciliacionCompleted As qry_Guardar_ConciliacionCompletedEventHandler
        
        '''<remarks/>
        Public Event qry_Guardar_Conciliacion_DetalleCompleted As qry_Guardar_Conciliacion_DetalleCompletedEventHandler
        
        '''<remarks/>
        Public Event qryEXVT2130_App_PolizasEncCompleted As qryEXVT2130_App_PolizasEncCompletedEventHandler
        
        '''<remarks/>
        Public Event qryEXVT2130_App_PolizasDetalleCompleted As qryEXVT2130_App_PolizasDetalleCompletedEventHandler
        
        '''<remarks/>
        Public Event qrySIO_App_CargaPolizasExternas_CobranzaCompleted As qrySIO_App_CargaPolizasExternas_CobranzaCompletedEventHandler
        
        '''<remarks/>
        Public Event qrySIO_App_CargaPolizasExternasCompleted As qrySIO_App_CargaPolizasExternasCompletedEventHandler
        
        '''<remarks/>
        Public Event qryEXCC2130_Sel_PolizaCompleted As qryEXCC2130_Sel_PolizaCompletedEventHandler
        
        '''<remarks/>
        Public Event qryEXVT2135_Sel_PolizaCompleted As qryEXVT2135_Sel_PolizaCompletedEventHandler
        
        '''<remarks/>
        Public Event qryEXCC2020_LetraFolioCompleted As qryEXCC2020_LetraFolioCompletedEventHandler
        
        '''<remarks/>
        Public Event qryEXCC2020_ValidacionRegistroCompleted As qryEXCC2020_ValidacionRegistroCompletedEventHandler
        
        '''<remarks/>
        Public Event qryEXCC2020_FacturasEncCompleted As qryEXCC2020_FacturasEncCompletedEventHandler
        
        '''<remarks/>
        Public Event qryEXCC2020_LetraFolio_NotaCreditoCompleted As qryEXCC2020_LetraFolio_NotaCreditoCompletedEventHandler
        
        '''<remarks/>
        Public Event qryEXCC2020_ConsultaclienteCompleted As qryEXCC2020_ConsultaclienteCompletedEventHandler
        
        '''<remarks/>
        Public Event qryEXCC2020_ConsultaclienteXNombreCompleted As qryEXCC2020_ConsultaclienteXNombreCompletedEventHandler
        
        '''<remarks/>
        Public Event qryEXCC2020_ConsultaEmpresasCompleted As qryEXCC2020_ConsultaEmpresasCompletedEventHandler
        
        '''<remarks/>
        Public Event qryEXCC2020_ConsultaEstatusCompleted As qryEXCC2020_ConsultaEstatusCompletedEventHandler
        
        '''<remarks/>
        Public Event qryEXCC2020_ConsultaFilialCompleted As qryEXCC2020_ConsultaFilialCompletedEventHandler
        
        '''<remarks/>
        Public Event qryEXCC2020_ConsultaTipoNotaCompleted As qryEXCC2020_ConsultaTipoNotaCompletedEventHandler
        
        '''<remarks/>
        Public Event qry_Conciliacion_diaCompleted As qry_Conciliacion_diaCompletedEventHandler
        
        '''<remarks/>
        Public Event qry_Conciliacion_dia_V2Completed As qry_Conciliacion_dia_V2CompletedEventHandler
        
        '''<remarks/>
        Public Event qry_Monitoreo_MovimientosCompleted As qry_Monitoreo_MovimientosCompletedEventHandler
        
        '''<remarks/>
        Public Event qryEXCC2020_ConsultaNotasCompleted As qryEXCC2020_ConsultaNotasCompletedEventHandler
        
        '''<remarks/>
        Public Event qryEXCC2020_GuardaEncabezadoCompleted As qryEXCC2020_GuardaEncabezadoCompletedEventHandler
        
        '''<remarks/>
        Public Event qryEXCC2020_EliminaDetalleCompleted As qryEXCC2020_EliminaDetalleCompletedEventHandler
        
        '''<remarks/>
        Public Event qryEXCC2020_GuardaDetalleCompleted As qryEXCC2020_GuardaDetalleCompletedEventHandler
        
        '''<remarks/>
        Public Event qryEXCC2020_GuardaMovimientosDetalleCompleted As qryEXCC2020_GuardaMovimientosDetalleCompletedEventHandler
        
        '''<remarks/>
        Public Event qryEXCC2020_UpdateMovimientosDetalleCompleted As qryEXCC2020_UpdateMovimientosDetalleCompletedEventHandler
        
        '''<remarks/>
        Public Event qryEXCC2020_Layout_NotasCredCompleted As qryEXCC2020_Layout_NotasCredCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qryEXCC4040_Sel_Rep_Antiguedad_Ctes_C", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qryEXCC4040_Sel_Rep_Antiguedad_Ctes_C(ByVal intzona As Integer, ByVal intTipo As Integer, ByVal intTipo2 As Integer, ByVal intEstatus As Integer, ByVal lngCliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal intEmpresa As Integer, ByVal intEstacion As Integer, ByVal FechaCorte As String, ByVal intOrden As Integer, ByVal DiasVence As Integer, ByVal Incluir As Integer, ByVal nombre_zona As String) As clsqryEXCC4040_Sel_Rep_Antiguedad_Ctes_C()
            ' Blocks until the reply arrives; Invoke looks up this Function's
            ' SoapDocumentMethodAttribute by the name string, so the string must match the
            ' Function name exactly, and the fourteen arguments must stay in declared order
            ' because the request elements are written by position; a SOAP fault from the server
            ' surfaces as a SoapException and transport failures as WebException.
            Dim results() As Object = Me.Invoke("qryEXCC4040_Sel_Rep_Antiguedad_Ctes_C", New Object() {intzona, intTipo, intTipo2, intEstatus, lngCliente, intArea, intDepto, intEmpresa, intEstacion, FechaCorte, intOrden, DiasVence, Incluir, nombre_zona})
            ' The single return element sits in slot 0; if it is Nothing, CType passes Nothing
            ' through rather than throwing, so callers should test for Nothing as well as for a
            ' zero-length array.
            Return CType(results(0),clsqryEXCC4040_Sel_Rep_Antiguedad_Ctes_C())
        End Function
        
        '''<remarks/>
        Public Overloads Sub qryEXCC4040_Sel_Rep_Antiguedad_Ctes_CAsync(ByVal intzona As Integer, ByVal intTipo As Integer, ByVal intTipo2 As Integer, ByVal intEstatus As Integer, ByVal lngCliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal intEmpresa As Integer, ByVal intEstacion As Integer, ByVal FechaCorte As String, ByVal intOrden As Integer, ByVal DiasVence As Integer, ByVal Incluir As Integer, ByVal nombre_zona As String)
            ' Forwards Nothing as userState; use the longer overload when the Completed handler
            ' must tell overlapping calls apart or when CancelAsync must find this call.
            Me.qryEXCC4040_Sel_Rep_Antiguedad_Ctes_CAsync(intzona, intTipo, intTipo2, intEstatus, lngCliente, intArea, intDepto, intEmpresa, intEstacion, FechaCorte, intOrden, DiasVence, Incluir, nombre_zona, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub qryEXCC4040_Sel_Rep_Antiguedad_Ctes_CAsync(ByVal intzona As Integer, ByVal intTipo As Integer, ByVal intTipo2 As Integer, ByVal intEstatus As Integer, ByVal lngCliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal intEmpresa As Integer, ByVal intEstacion As Integer, ByVal FechaCorte As String, ByVal intOrden As Integer, ByVal DiasVence As Integer, ByVal Incluir As Integer, ByVal nombre_zona As String, ByVal userState As Object)
            ' The delegate is created on first use and cached in the field, so repeated calls
            ' share one delegate; the check and the assignment are not locked, so starting the
            ' first calls from several threads at once may build it more than once, with the same
            ' effect.
            If (Me.qryEXCC4040_Sel_Rep_Antiguedad_Ctes_COperationCompleted Is Nothing) Then
                Me.qryEXCC4040_Sel_Rep_Antiguedad_Ctes_COperationCompleted = AddressOf Me.OnqryEXCC4040_Sel_Rep_Antiguedad_Ctes_COperationCompleted
            End If
            ' Returns at once; the base class runs the callback through the synchronization
            ' context captured when the call started, so from a UI thread the Completed event is
            ' raised back on the UI thread; the argument order must match the synchronous Function
            ' above, because the base class reads that Function's metadata through the same name
            ' string.
            Me.InvokeAsync("qryEXCC4040_Sel_Rep_Antiguedad_Ctes_C", New Object() {intzona, intTipo, intTipo2, intEstatus, lngCliente, intArea, intDepto, intEmpresa, intEstacion, FechaCorte, intOrden, DiasVence, Incluir, nombre_zona}, Me.qryEXCC4040_Sel_Rep_Antiguedad_Ctes_COperationCompleted, userState)
        End Sub
        
        Private Sub OnqryEXCC4040_Sel_Rep_Antiguedad_Ctes_COperationCompleted(ByVal arg As Object)
            ' VB exposes the Completed event's delegate as the hidden field with the Event suffix;
            ' with no handler attached, the outcome, including any error, is dropped without
            ' notice.
            If (Not (Me.qryEXCC4040_Sel_Rep_Antiguedad_Ctes_CCompletedEvent) Is Nothing) Then
                ' The base class hands its InvokeCompletedEventArgs in as Object, so it is cast
                ' back before its parts are copied.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed on unchanged, so a handler
                ' should check Error and Cancelled before reading any result.
                RaiseEvent qryEXCC4040_Sel_Rep_Antiguedad_Ctes_CCompleted(Me, New qryEXCC4040_Sel_Rep_Antiguedad_Ctes_CCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qryEXCC4040_Sel_Rep_Antiguedad_CtesDet", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qryEXCC4040_Sel_Rep_Antiguedad_CtesDet(ByVal intzona As Integer, ByVal intTipo As Integer, ByVal intTipo2 As Integer, ByVal intEstatus As Integer, ByVal lngCliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal intEmpresa As Integer, ByVal intEstacion As Integer, ByVal FechaCorte As String, ByVal intOrden As Integer, ByVal DiasVence As Integer, ByVal Incluir As Integer, ByVal fecha_corte_estado_cuenta As Date, ByVal dias_periodo As String, ByVal incluir_tipo As String, ByVal fecha_generacion As String) As qryEXCC4040_Sel_Rep_Antiguedad_CtesDet()
            ' Sends seventeen values in declared order; FechaCorte is a String and goes out
            ' exactly as the caller formatted it, while fecha_corte_estado_cuenta is a Date that
            ' the serializer writes as an XML dateTime, so the two dates follow different
            ' formatting rules.
            Dim results() As Object = Me.Invoke("qryEXCC4040_Sel_Rep_Antiguedad_CtesDet", New Object() {intzona, intTipo, intTipo2, intEstatus, lngCliente, intArea, intDepto, intEmpresa, intEstacion, FechaCorte, intOrden, DiasVence, Incluir, fecha_corte_estado_cuenta, dias_periodo, incluir_tipo, fecha_generacion})
            ' The element array type has the same name as this operation; the cast of slot 0
            ' passes Nothing through when the response holds no result.
            Return CType(results(0),qryEXCC4040_Sel_Rep_Antiguedad_CtesDet())
        End Function
        
        '''<remarks/>
        Public Overloads Sub qryEXCC4040_Sel_Rep_Antiguedad_CtesDetAsync(ByVal intzona As Integer, ByVal intTipo As Integer, ByVal intTipo2 As Integer, ByVal intEstatus As Integer, ByVal lngCliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal intEmpresa As Integer, ByVal intEstacion As Integer, ByVal FechaCorte As String, ByVal intOrden As Integer, ByVal DiasVence As Integer, ByVal Incluir As Integer, ByVal fecha_corte_estado_cuenta As Date, ByVal dias_periodo As String, ByVal incluir_tipo As String, ByVal fecha_generacion As String)
            ' Supplies Nothing as userState to the longer overload, which does the actual work.
            Me.qryEXCC4040_Sel_Rep_Antiguedad_CtesDetAsync(intzona, intTipo, intTipo2, intEstatus, lngCliente, intArea, intDepto, intEmpresa, intEstacion, FechaCorte, intOrden, DiasVence, Incluir, fecha_corte_estado_cuenta, dias_periodo, incluir_tipo, fecha_generacion, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub qryEXCC4040_Sel_Rep_Antiguedad_CtesDetAsync(ByVal intzona As Integer, ByVal intTipo As Integer, ByVal intTipo2 As Integer, ByVal intEstatus As Integer, ByVal lngCliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal intEmpresa As Integer, ByVal intEstacion As Integer, ByVal FechaCorte As String, ByVal intOrden As Integer, ByVal DiasVence As Integer, ByVal Incluir As Integer, ByVal fecha_corte_estado_cuenta As Date, ByVal dias_periodo As String, ByVal incluir_tipo As String, ByVal fecha_generacion As String, ByVal userState As Object)
            ' The completion delegate is created once and cached for later CtesDet calls.
            If (Me.qryEXCC4040_Sel_Rep_Antiguedad_CtesDetOperationCompleted Is Nothing) Then
                Me.qryEXCC4040_Sel_Rep_Antiguedad_CtesDetOperationCompleted = AddressOf Me.OnqryEXCC4040_Sel_Rep_Antiguedad_CtesDetOperationCompleted
            End If
            ' Starts the request without waiting; the seventeen arguments must keep the order of
            ' the synchronous Function, whose metadata the base class reads through the name
            ' string.
            Me.InvokeAsync("qryEXCC4040_Sel_Rep_Antiguedad_CtesDet", New Object() {intzona, intTipo, intTipo2, intEstatus, lngCliente, intArea, intDepto, intEmpresa, intEstacion, FechaCorte, intOrden, DiasVence, Incluir, fecha_corte_estado_cuenta, dias_periodo, incluir_tipo, fecha_generacion}, Me.qryEXCC4040_Sel_Rep_Antiguedad_CtesDetOperationCompleted, userState)
        End Sub
        
        Private Sub OnqryEXCC4040_Sel_Rep_Antiguedad_CtesDetOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the finished call is discarded, and any server error is lost
            ' with it.
            If (Not (Me.qryEXCC4040_Sel_Rep_Antiguedad_CtesDetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The base class's four completion parts are wrapped in this operation's own args
                ' type for the Completed event.
                RaiseEvent qryEXCC4040_Sel_Rep_Antiguedad_CtesDetCompleted(Me, New qryEXCC4040_Sel_Rep_Antiguedad_CtesDetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qryEXCC2130_Upd_RevisaTotalesEnc", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qryEXCC2130_Upd_RevisaTotalesEnc(ByVal intZona As Integer, ByVal intPeriodo As Integer, ByVal bytMes As Integer) As clsqryEXCC2020_ValidacionRegistro()
            ' Three Integer values go out in order; bytMes is a full Integer here, so values
            ' beyond a byte's range are not stopped on this side.
            Dim results() As Object = Me.Invoke("qryEXCC2130_Upd_RevisaTotalesEnc", New Object() {intZona, intPeriodo, bytMes})
            ' Returns the same clsqryEXCC2020_ValidacionRegistro array type as the save and delete
            ' operations further down, so callers can read all of their outcomes the same way.
            Return CType(results(0),clsqryEXCC2020_ValidacionRegistro())
        End Function
        
        '''<remarks/>
        Public Overloads Sub qryEXCC2130_Upd_RevisaTotalesEncAsync(ByVal intZona As Integer, ByVal intPeriodo As Integer, ByVal bytMes As Integer)
            ' Defaults userState to Nothing.
            Me.qryEXCC2130_Upd_RevisaTotalesEncAsync(intZona, intPeriodo, bytMes, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub qryEXCC2130_Upd_RevisaTotalesEncAsync(ByVal intZona As Integer, ByVal intPeriodo As Integer, ByVal bytMes As Integer, ByVal userState As Object)
            ' The delegate is built on the first asynchronous call and reused afterwards.
            If (Me.qryEXCC2130_Upd_RevisaTotalesEncOperationCompleted Is Nothing) Then
                Me.qryEXCC2130_Upd_RevisaTotalesEncOperationCompleted = AddressOf Me.OnqryEXCC2130_Upd_RevisaTotalesEncOperationCompleted
            End If
            ' Starts the request and returns at once; the outcome arrives through
            ' qryEXCC2130_Upd_RevisaTotalesEncCompleted.
            Me.InvokeAsync("qryEXCC2130_Upd_RevisaTotalesEnc", New Object() {intZona, intPeriodo, bytMes}, Me.qryEXCC2130_Upd_RevisaTotalesEncOperationCompleted, userState)
        End Sub
        
        Private Sub OnqryEXCC2130_Upd_RevisaTotalesEncOperationCompleted(ByVal arg As Object)
            ' Skips the work entirely when nobody listens to the Completed event.
            If (Not (Me.qryEXCC2130_Upd_RevisaTotalesEncCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies the base outcome into this operation's typed args before raising the
                ' event.
                RaiseEvent qryEXCC2130_Upd_RevisaTotalesEncCompleted(Me, New qryEXCC2130_Upd_RevisaTotalesEncCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ClaseEstadoCuenta", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ClaseEstadoCuenta() As clsEstado_Cuenta()
            ' New Object(-1) {} has an upper bound of -1, which in VB gives a zero-length array,
            ' because this operation takes no parameters; the request wrapper is still sent, just
            ' empty.
            Dim results() As Object = Me.Invoke("ClaseEstadoCuenta", New Object(-1) {})
            ' Slot 0 holds the deserialized clsEstado_Cuenta array, the same element type that
            ' Importar_EdoCuenta accepts, so a result from here can be sent back there.
            Return CType(results(0),clsEstado_Cuenta())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ClaseEstadoCuentaAsync()
            ' Starts the call with no userState.
            Me.ClaseEstadoCuentaAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ClaseEstadoCuentaAsync(ByVal userState As Object)
            ' The callback is created lazily and kept for later calls.
            If (Me.ClaseEstadoCuentaOperationCompleted Is Nothing) Then
                Me.ClaseEstadoCuentaOperationCompleted = AddressOf Me.OnClaseEstadoCuentaOperationCompleted
            End If
            ' Sends the same empty argument array as the synchronous call.
            Me.InvokeAsync("ClaseEstadoCuenta", New Object(-1) {}, Me.ClaseEstadoCuentaOperationCompleted, userState)
        End Sub
        
        Private Sub OnClaseEstadoCuentaOperationCompleted(ByVal arg As Object)
            ' The check on the hidden event field avoids building args when there is no
            ' subscriber.
            If (Not (Me.ClaseEstadoCuentaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises ClaseEstadoCuentaCompleted with the copied outcome.
                RaiseEvent ClaseEstadoCuentaCompleted(Me, New ClaseEstadoCuentaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Importar_EdoCuenta", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Importar_EdoCuenta(ByVal maquina As String, ByVal usuario As String, ByVal EstadoCuenta() As clsEstado_Cuenta) As String
            ' The clsEstado_Cuenta array is serialized element by element into the request
            ' together with the two strings, in the order maquina, usuario, EstadoCuenta; the
            ' whole array travels in one message, so its size directly sets the request size.
            Dim results() As Object = Me.Invoke("Importar_EdoCuenta", New Object() {maquina, usuario, EstadoCuenta})
            ' The service answers with a single String, cast from slot 0.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Importar_EdoCuentaAsync(ByVal maquina As String, ByVal usuario As String, ByVal EstadoCuenta() As clsEstado_Cuenta)
            ' Defaults userState to Nothing.
            Me.Importar_EdoCuentaAsync(maquina, usuario, EstadoCuenta, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Importar_EdoCuentaAsync(ByVal maquina As String, ByVal usuario As String, ByVal EstadoCuenta() As clsEstado_Cuenta, ByVal userState As Object)
            ' The completion delegate is built once and cached.
            If (Me.Importar_EdoCuentaOperationCompleted Is Nothing) Then
                Me.Importar_EdoCuentaOperationCompleted = AddressOf Me.OnImportar_EdoCuentaOperationCompleted
            End If
            ' The array reference is placed in the argument array as it stands; it is serialized
            ' when the request is sent.
            Me.InvokeAsync("Importar_EdoCuenta", New Object() {maquina, usuario, EstadoCuenta}, Me.Importar_EdoCuentaOperationCompleted, userState)
        End Sub
        
        Private Sub OnImportar_EdoCuentaOperationCompleted(ByVal arg As Object)
            ' Ignores the outcome when no handler is attached.
            If (Not (Me.Importar_EdoCuentaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the base outcome for Importar_EdoCuentaCompleted.
                RaiseEvent Importar_EdoCuentaCompleted(Me, New Importar_EdoCuentaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qry_Guardar_Conciliacion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qry_Guardar_Conciliacion(ByVal strestacion As String, ByVal intActivo As Integer, ByVal maquina As String, ByVal usuario As String) As String
            ' Four arguments in the order strestacion, intActivo, maquina, usuario; the reply is a
            ' single String.
            Dim results() As Object = Me.Invoke("qry_Guardar_Conciliacion", New Object() {strestacion, intActivo, maquina, usuario})
            ' Cast from slot 0; a missing element gives Nothing rather than an empty string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub qry_Guardar_ConciliacionAsync(ByVal strestacion As String, ByVal intActivo As Integer, ByVal maquina As String, ByVal usuario As String)
            ' Forwards to the overload with userState, passing Nothing.
            Me.qry_Guardar_ConciliacionAsync(strestacion, intActivo, maquina, usuario, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub qry_Guardar_ConciliacionAsync(ByVal strestacion As String, ByVal intActivo As Integer, ByVal maquina As String, ByVal usuario As String, ByVal userState As Object)
            ' The callback is created on first use.
            If (Me.qry_Guardar_ConciliacionOperationCompleted Is Nothing) Then
                Me.qry_Guardar_ConciliacionOperationCompleted = AddressOf Me.Onqry_Guardar_ConciliacionOperationCompleted
            End If
            ' Returns at once; the String result arrives in the Completed event args.
            Me.InvokeAsync("qry_Guardar_Conciliacion", New Object() {strestacion, intActivo, maquina, usuario}, Me.qry_Guardar_ConciliacionOperationCompleted, userState)
        End Sub
        
        Private Sub Onqry_Guardar_ConciliacionOperationCompleted(ByVal arg As Object)
            ' Without subscribers the outcome is discarded.
            If (Not (Me.qry_Guardar_ConciliacionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises qry_Guardar_ConciliacionCompleted with the copied outcome.
                RaiseEvent qry_Guardar_ConciliacionCompleted(Me, New qry_Guardar_ConciliacionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qry_Guardar_Conciliacion_Detalle", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qry_Guardar_Conciliacion_Detalle(ByVal intID As Integer, ByVal montocargo As Decimal, ByVal montoabono As Decimal, ByVal strestacion As String, ByVal intMovimiento As Integer) As String
            ' montocargo and montoabono are Decimal, so they are written as xs:decimal and keep
            ' their exact decimal digits; for example, 1234.50 is not turned into a binary
            ' approximation on the way out.
            Dim results() As Object = Me.Invoke("qry_Guardar_Conciliacion_Detalle", New Object() {intID, montocargo, montoabono, strestacion, intMovimiento})
            ' Returns the String from slot 0.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub qry_Guardar_Conciliacion_DetalleAsync(ByVal intID As Integer, ByVal montocargo As Decimal, ByVal montoabono As Decimal, ByVal strestacion As String, ByVal intMovimiento As Integer)
            ' Defaults userState to Nothing.
            Me.qry_Guardar_Conciliacion_DetalleAsync(intID, montocargo, montoabono, strestacion, intMovimiento, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub qry_Guardar_Conciliacion_DetalleAsync(ByVal intID As Integer, ByVal montocargo As Decimal, ByVal montoabono As Decimal, ByVal strestacion As String, ByVal intMovimiento As Integer, ByVal userState As Object)
            ' The completion delegate is created once and reused.
            If (Me.qry_Guardar_Conciliacion_DetalleOperationCompleted Is Nothing) Then
                Me.qry_Guardar_Conciliacion_DetalleOperationCompleted = AddressOf Me.Onqry_Guardar_Conciliacion_DetalleOperationCompleted
            End If
            ' Argument order must match the synchronous method: intID, montocargo, montoabono,
            ' strestacion, intMovimiento.
            Me.InvokeAsync("qry_Guardar_Conciliacion_Detalle", New Object() {intID, montocargo, montoabono, strestacion, intMovimiento}, Me.qry_Guardar_Conciliacion_DetalleOperationCompleted, userState)
        End Sub
        
        Private Sub Onqry_Guardar_Conciliacion_DetalleOperationCompleted(ByVal arg As Object)
            ' Nothing happens when no handler is attached.
            If (Not (Me.qry_Guardar_Conciliacion_DetalleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises qry_Guardar_Conciliacion_DetalleCompleted.
                RaiseEvent qry_Guardar_Conciliacion_DetalleCompleted(Me, New qry_Guardar_Conciliacion_DetalleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qryEXVT2130_App_PolizasEnc", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qryEXVT2130_App_PolizasEnc(ByVal intZona As Integer, ByVal intEmpresa As Integer, ByVal intEstacion As Integer, ByVal intPeriodo As Integer, ByVal bytMes As Integer, ByVal strTipoPoliza As String, ByVal strFoliopoliza As String, ByVal strPoliza As String, ByVal dtmFecha As Date, ByVal strDescripcion As String, ByVal dblCargos As Decimal, ByVal dblAbonos As Decimal, ByVal strUsuarioAlta As String) As clsqryEXCC2020_ValidacionRegistro()
            ' Thirteen values in declared order; dblCargos and dblAbonos are Decimal despite their
            ' prefix and go out as exact decimals, and dtmFecha is written as an XML dateTime.
            Dim results() As Object = Me.Invoke("qryEXVT2130_App_PolizasEnc", New Object() {intZona, intEmpresa, intEstacion, intPeriodo, bytMes, strTipoPoliza, strFoliopoliza, strPoliza, dtmFecha, strDescripcion, dblCargos, dblAbonos, strUsuarioAlta})
            ' Like the other write operations, the reply is read as a
            ' clsqryEXCC2020_ValidacionRegistro array.
            Return CType(results(0),clsqryEXCC2020_ValidacionRegistro())
        End Function
        
        '''<remarks/>
        Public Overloads Sub qryEXVT2130_App_PolizasEncAsync(ByVal intZona As Integer, ByVal intEmpresa As Integer, ByVal intEstacion As Integer, ByVal intPeriodo As Integer, ByVal bytMes As Integer, ByVal strTipoPoliza As String, ByVal strFoliopoliza As String, ByVal strPoliza As String, ByVal dtmFecha As Date, ByVal strDescripcion As String, ByVal dblCargos As Decimal, ByVal dblAbonos As Decimal, ByVal strUsuarioAlta As String)
            ' Supplies Nothing as userState.
            Me.qryEXVT2130_App_PolizasEncAsync(intZona, intEmpresa, intEstacion, intPeriodo, bytMes, strTipoPoliza, strFoliopoliza, strPoliza, dtmFecha, strDescripcion, dblCargos, dblAbonos, strUsuarioAlta, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub qryEXVT2130_App_PolizasEncAsync(ByVal intZona As Integer, ByVal intEmpresa As Integer, ByVal intEstacion As Integer, ByVal intPeriodo As Integer, ByVal bytMes As Integer, ByVal strTipoPoliza As String, ByVal strFoliopoliza As String, ByVal strPoliza As String, ByVal dtmFecha As Date, ByVal strDescripcion As String, ByVal dblCargos As Decimal, ByVal dblAbonos As Decimal, ByVal strUsuarioAlta As String, ByVal userState As Object)
            ' The callback is built on the first call and cached.
            If (Me.qryEXVT2130_App_PolizasEncOperationCompleted Is Nothing) Then
                Me.qryEXVT2130_App_PolizasEncOperationCompleted = AddressOf Me.OnqryEXVT2130_App_PolizasEncOperationCompleted
            End If
            ' Same thirteen arguments in the same order as the synchronous call; any mismatch
            ' would send values under the wrong element names.
            Me.InvokeAsync("qryEXVT2130_App_PolizasEnc", New Object() {intZona, intEmpresa, intEstacion, intPeriodo, bytMes, strTipoPoliza, strFoliopoliza, strPoliza, dtmFecha, strDescripcion, dblCargos, dblAbonos, strUsuarioAlta}, Me.qryEXVT2130_App_PolizasEncOperationCompleted, userState)
        End Sub
        
        Private Sub OnqryEXVT2130_App_PolizasEncOperationCompleted(ByVal arg As Object)
            ' Skipped when nobody subscribes.
            If (Not (Me.qryEXVT2130_App_PolizasEncCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises qryEXVT2130_App_PolizasEncCompleted with the copied outcome.
                RaiseEvent qryEXVT2130_App_PolizasEncCompleted(Me, New qryEXVT2130_App_PolizasEncCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qryEXVT2130_App_PolizasDetalle", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qryEXVT2130_App_PolizasDetalle(ByVal intZona As Integer, ByVal intEmpresa As Integer, ByVal intEstacion As Integer, ByVal intPeriodo As Integer, ByVal bytMes As Integer, ByVal intPartida As Integer, ByVal strTipoPoliza As String, ByVal strFoliopoliza As String, ByVal strPoliza As String, ByVal strCuenta As String, ByVal strDescripcion As String, ByVal strreferencia As String, ByVal intCargo As Integer, ByVal dblImporte As Decimal, ByVal dtmFecha As Date) As clsqryEXCC2020_ValidacionRegistro()
            ' Fifteen values, with intPartida sixth and intCargo thirteenth; dblImporte is
            ' Decimal, so the amount travels exactly, and dtmFecha is last.
            Dim results() As Object = Me.Invoke("qryEXVT2130_App_PolizasDetalle", New Object() {intZona, intEmpresa, intEstacion, intPeriodo, bytMes, intPartida, strTipoPoliza, strFoliopoliza, strPoliza, strCuenta, strDescripcion, strreferencia, intCargo, dblImporte, dtmFecha})
            ' Reply read as a clsqryEXCC2020_ValidacionRegistro array, as for the header operation
            ' above.
            Return CType(results(0),clsqryEXCC2020_ValidacionRegistro())
        End Function
        
        '''<remarks/>
        Public Overloads Sub qryEXVT2130_App_PolizasDetalleAsync(ByVal intZona As Integer, ByVal intEmpresa As Integer, ByVal intEstacion As Integer, ByVal intPeriodo As Integer, ByVal bytMes As Integer, ByVal intPartida As Integer, ByVal strTipoPoliza As String, ByVal strFoliopoliza As String, ByVal strPoliza As String, ByVal strCuenta As String, ByVal strDescripcion As String, ByVal strreferencia As String, ByVal intCargo As Integer, ByVal dblImporte As Decimal, ByVal dtmFecha As Date)
            ' Defaults userState to Nothing.
            Me.qryEXVT2130_App_PolizasDetalleAsync(intZona, intEmpresa, intEstacion, intPeriodo, bytMes, intPartida, strTipoPoliza, strFoliopoliza, strPoliza, strCuenta, strDescripcion, strreferencia, intCargo, dblImporte, dtmFecha, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub qryEXVT2130_App_PolizasDetalleAsync(ByVal intZona As Integer, ByVal intEmpresa As Integer, ByVal intEstacion As Integer, ByVal intPeriodo As Integer, ByVal bytMes As Integer, ByVal intPartida As Integer, ByVal strTipoPoliza As String, ByVal strFoliopoliza As String, ByVal strPoliza As String, ByVal strCuenta As String, ByVal strDescripcion As String, ByVal strreferencia As String, ByVal intCargo As Integer, ByVal dblImporte As Decimal, ByVal dtmFecha As Date, ByVal userState As Object)
            ' The completion delegate is created once.
            If (Me.qryEXVT2130_App_PolizasDetalleOperationCompleted Is Nothing) Then
                Me.qryEXVT2130_App_PolizasDetalleOperationCompleted = AddressOf Me.OnqryEXVT2130_App_PolizasDetalleOperationCompleted
            End If
            ' Starts the request without blocking; the argument order mirrors the synchronous
            ' method.
            Me.InvokeAsync("qryEXVT2130_App_PolizasDetalle", New Object() {intZona, intEmpresa, intEstacion, intPeriodo, bytMes, intPartida, strTipoPoliza, strFoliopoliza, strPoliza, strCuenta, strDescripcion, strreferencia, intCargo, dblImporte, dtmFecha}, Me.qryEXVT2130_App_PolizasDetalleOperationCompleted, userState)
        End Sub
        
        Private Sub OnqryEXVT2130_App_PolizasDetalleOperationCompleted(ByVal arg As Object)
            ' The outcome is dropped when no handler is attached.
            If (Not (Me.qryEXVT2130_App_PolizasDetalleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises qryEXVT2130_App_PolizasDetalleCompleted.
                RaiseEvent qryEXVT2130_App_PolizasDetalleCompleted(Me, New qryEXVT2130_App_PolizasDetalleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qrySIO_App_CargaPolizasExternas_Cobranza", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qrySIO_App_CargaPolizasExternas_Cobranza(ByVal intzona As Integer, ByVal intestacion As Integer, ByVal strTipopoliza As String, ByVal fecha_inicial As Date, ByVal fecha_final As Date) As clsqrySIO_App_CargaPolizasExternas()
            ' Shares its signature and result type with qrySIO_App_CargaPolizasExternas below;
            ' only the operation name string tells the two remote methods apart, so mixing up the
            ' strings would silently call the other one.
            Dim results() As Object = Me.Invoke("qrySIO_App_CargaPolizasExternas_Cobranza", New Object() {intzona, intestacion, strTipopoliza, fecha_inicial, fecha_final})
            ' Slot 0 is cast to the clsqrySIO_App_CargaPolizasExternas array used by both
            ' operations.
            Return CType(results(0),clsqrySIO_App_CargaPolizasExternas())
        End Function
        
        '''<remarks/>
        Public Overloads Sub qrySIO_App_CargaPolizasExternas_CobranzaAsync(ByVal intzona As Integer, ByVal intestacion As Integer, ByVal strTipopoliza As String, ByVal fecha_inicial As Date, ByVal fecha_final As Date)
            ' Defaults userState to Nothing.
            Me.qrySIO_App_CargaPolizasExternas_CobranzaAsync(intzona, intestacion, strTipopoliza, fecha_inicial, fecha_final, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub qrySIO_App_CargaPolizasExternas_CobranzaAsync(ByVal intzona As Integer, ByVal intestacion As Integer, ByVal strTipopoliza As String, ByVal fecha_inicial As Date, ByVal fecha_final As Date, ByVal userState As Object)
            ' The callback is built lazily and then reused.
            If (Me.qrySIO_App_CargaPolizasExternas_CobranzaOperationCompleted Is Nothing) Then
                Me.qrySIO_App_CargaPolizasExternas_CobranzaOperationCompleted = AddressOf Me.OnqrySIO_App_CargaPolizasExternas_CobranzaOperationCompleted
            End If
            ' fecha_inicial and fecha_final are Dates and are serialized as XML dateTime values.
            Me.InvokeAsync("qrySIO_App_CargaPolizasExternas_Cobranza", New Object() {intzona, intestacion, strTipopoliza, fecha_inicial, fecha_final}, Me.qrySIO_App_CargaPolizasExternas_CobranzaOperationCompleted, userState)
        End Sub
        
        Private Sub OnqrySIO_App_CargaPolizasExternas_CobranzaOperationCompleted(ByVal arg As Object)
            ' Ignored without subscribers.
            If (Not (Me.qrySIO_App_CargaPolizasExternas_CobranzaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises qrySIO_App_CargaPolizasExternas_CobranzaCompleted with the copied
                ' outcome.
                RaiseEvent qrySIO_App_CargaPolizasExternas_CobranzaCompleted(Me, New qrySIO_App_CargaPolizasExternas_CobranzaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qrySIO_App_CargaPolizasExternas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qrySIO_App_CargaPolizasExternas(ByVal intzona As Integer, ByVal intestacion As Integer, ByVal strTipopoliza As String, ByVal fecha_inicial As Date, ByVal fecha_final As Date) As clsqrySIO_App_CargaPolizasExternas()
            ' Same five arguments as the _Cobranza variant, sent to a different remote operation
            ' by name.
            Dim results() As Object = Me.Invoke("qrySIO_App_CargaPolizasExternas", New Object() {intzona, intestacion, strTipopoliza, fecha_inicial, fecha_final})
            ' Cast from slot 0; Nothing passes through unchanged.
            Return CType(results(0),clsqrySIO_App_CargaPolizasExternas())
        End Function
        
        '''<remarks/>
        Public Overloads Sub qrySIO_App_CargaPolizasExternasAsync(ByVal intzona As Integer, ByVal intestacion As Integer, ByVal strTipopoliza As String, ByVal fecha_inicial As Date, ByVal fecha_final As Date)
            ' Defaults userState to Nothing.
            Me.qrySIO_App_CargaPolizasExternasAsync(intzona, intestacion, strTipopoliza, fecha_inicial, fecha_final, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub qrySIO_App_CargaPolizasExternasAsync(ByVal intzona As Integer, ByVal intestacion As Integer, ByVal strTipopoliza As String, ByVal fecha_inicial As Date, ByVal fecha_final As Date, ByVal userState As Object)
            ' The completion delegate is created on first use.
            If (Me.qrySIO_App_CargaPolizasExternasOperationCompleted Is Nothing) Then
                Me.qrySIO_App_CargaPolizasExternasOperationCompleted = AddressOf Me.OnqrySIO_App_CargaPolizasExternasOperationCompleted
            End If
            ' Returns at once; results come through qrySIO_App_CargaPolizasExternasCompleted.
            Me.InvokeAsync("qrySIO_App_CargaPolizasExternas", New Object() {intzona, intestacion, strTipopoliza, fecha_inicial, fecha_final}, Me.qrySIO_App_CargaPolizasExternasOperationCompleted, userState)
        End Sub
        
        Private Sub OnqrySIO_App_CargaPolizasExternasOperationCompleted(ByVal arg As Object)
            ' Skipped when nobody listens.
            If (Not (Me.qrySIO_App_CargaPolizasExternasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the Completed event with the base outcome.
                RaiseEvent qrySIO_App_CargaPolizasExternasCompleted(Me, New qrySIO_App_CargaPolizasExternasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qryEXCC2130_Sel_Poliza", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qryEXCC2130_Sel_Poliza(ByVal intzona As Integer, ByVal intempresa As Integer, ByVal intestacion As Integer, ByVal fecha_inicial As Date, ByVal fecha_final As Date, ByVal nombreEstacion As String) As clsqryEXCC2130_Sel_Poliza()
            ' Six values: three integers, the two dates of the range and the station name as a
            ' String.
            Dim results() As Object = Me.Invoke("qryEXCC2130_Sel_Poliza", New Object() {intzona, intempresa, intestacion, fecha_inicial, fecha_final, nombreEstacion})
            ' Returns a clsqryEXCC2130_Sel_Poliza array, the same type that qryEXVT2135_Sel_Poliza
            ' returns.
            Return CType(results(0),clsqryEXCC2130_Sel_Poliza())
        End Function
        
        '''<remarks/>
        Public Overloads Sub qryEXCC2130_Sel_PolizaAsync(ByVal intzona As Integer, ByVal intempresa As Integer, ByVal intestacion As Integer, ByVal fecha_inicial As Date, ByVal fecha_final As Date, ByVal nombreEstacion As String)
            ' Defaults userState to Nothing.
            Me.qryEXCC2130_Sel_PolizaAsync(intzona, intempresa, intestacion, fecha_inicial, fecha_final, nombreEstacion, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub qryEXCC2130_Sel_PolizaAsync(ByVal intzona As Integer, ByVal intempresa As Integer, ByVal intestacion As Integer, ByVal fecha_inicial As Date, ByVal fecha_final As Date, ByVal nombreEstacion As String, ByVal userState As Object)
            ' The callback is built once.
            If (Me.qryEXCC2130_Sel_PolizaOperationCompleted Is Nothing) Then
                Me.qryEXCC2130_Sel_PolizaOperationCompleted = AddressOf Me.OnqryEXCC2130_Sel_PolizaOperationCompleted
            End If
            ' Starts the request; the argument order follows the synchronous Function.
            Me.InvokeAsync("qryEXCC2130_Sel_Poliza", New Object() {intzona, intempresa, intestacion, fecha_inicial, fecha_final, nombreEstacion}, Me.qryEXCC2130_Sel_PolizaOperationCompleted, userState)
        End Sub
        
        Private Sub OnqryEXCC2130_Sel_PolizaOperationCompleted(ByVal arg As Object)
            ' Outcome discarded when no handler is attached.
            If (Not (Me.qryEXCC2130_Sel_PolizaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises qryEXCC2130_Sel_PolizaCompleted.
                RaiseEvent qryEXCC2130_Sel_PolizaCompleted(Me, New qryEXCC2130_Sel_PolizaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qryEXVT2135_Sel_Poliza", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qryEXVT2135_Sel_Poliza(ByVal intzona As Integer, ByVal intempresa As Integer, ByVal intestacion As Integer, ByVal intPeriodo As Integer, ByVal strPoliza As String, ByVal fecha_inicial As Date, ByVal fecha_final As Date, ByVal TipoDePoliza As String, ByVal NombreEstacion As String) As clsqryEXCC2130_Sel_Poliza()
            ' Nine values, adding intPeriodo, strPoliza and TipoDePoliza to the Sel_Poliza
            ' arguments; they are sent in declared order.
            Dim results() As Object = Me.Invoke("qryEXVT2135_Sel_Poliza", New Object() {intzona, intempresa, intestacion, intPeriodo, strPoliza, fecha_inicial, fecha_final, TipoDePoliza, NombreEstacion})
            ' Read as the clsqryEXCC2130_Sel_Poliza array shared with qryEXCC2130_Sel_Poliza, so
            ' one display routine can handle both results.
            Return CType(results(0),clsqryEXCC2130_Sel_Poliza())
        End Function
        
        '''<remarks/>
        Public Overloads Sub qryEXVT2135_Sel_PolizaAsync(ByVal intzona As Integer, ByVal intempresa As Integer, ByVal intestacion As Integer, ByVal intPeriodo As Integer, ByVal strPoliza As String, ByVal fecha_inicial As Date, ByVal fecha_final As Date, ByVal TipoDePoliza As String, ByVal NombreEstacion As String)
            ' Defaults userState to Nothing.
            Me.qryEXVT2135_Sel_PolizaAsync(intzona, intempresa, intestacion, intPeriodo, strPoliza, fecha_inicial, fecha_final, TipoDePoliza, NombreEstacion, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub qryEXVT2135_Sel_PolizaAsync(ByVal intzona As Integer, ByVal intempresa As Integer, ByVal intestacion As Integer, ByVal intPeriodo As Integer, ByVal strPoliza As String, ByVal fecha_inicial As Date, ByVal fecha_final As Date, ByVal TipoDePoliza As String, ByVal NombreEstacion As String, ByVal userState As Object)
            ' The completion delegate is cached after the first call.
            If (Me.qryEXVT2135_Sel_PolizaOperationCompleted Is Nothing) Then
                Me.qryEXVT2135_Sel_PolizaOperationCompleted = AddressOf Me.OnqryEXVT2135_Sel_PolizaOperationCompleted
            End If
            ' Asynchronous counterpart with the same nine arguments.
            Me.InvokeAsync("qryEXVT2135_Sel_Poliza", New Object() {intzona, intempresa, intestacion, intPeriodo, strPoliza, fecha_inicial, fecha_final, TipoDePoliza, NombreEstacion}, Me.qryEXVT2135_Sel_PolizaOperationCompleted, userState)
        End Sub
        
        Private Sub OnqryEXVT2135_Sel_PolizaOperationCompleted(ByVal arg As Object)
            ' Skipped without subscribers.
            If (Not (Me.qryEXVT2135_Sel_PolizaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises qryEXVT2135_Sel_PolizaCompleted with the copied outcome.
                RaiseEvent qryEXVT2135_Sel_PolizaCompleted(Me, New qryEXVT2135_Sel_PolizaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qryEXCC2020_LetraFolio", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qryEXCC2020_LetraFolio(ByVal intzona As Integer, ByVal intEstacion As Integer) As clsqryEXCC2020_LetraFolio()
            ' Two Integer arguments, intzona then intEstacion.
            Dim results() As Object = Me.Invoke("qryEXCC2020_LetraFolio", New Object() {intzona, intEstacion})
            ' Slot 0 is cast to the clsqryEXCC2020_LetraFolio array.
            Return CType(results(0),clsqryEXCC2020_LetraFolio())
        End Function
        
        '''<remarks/>
        Public Overloads Sub qryEXCC2020_LetraFolioAsync(ByVal intzona As Integer, ByVal intEstacion As Integer)
            ' Defaults userState to Nothing.
            Me.qryEXCC2020_LetraFolioAsync(intzona, intEstacion, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub qryEXCC2020_LetraFolioAsync(ByVal intzona As Integer, ByVal intEstacion As Integer, ByVal userState As Object)
            ' The callback is created on first use.
            If (Me.qryEXCC2020_LetraFolioOperationCompleted Is Nothing) Then
                Me.qryEXCC2020_LetraFolioOperationCompleted = AddressOf Me.OnqryEXCC2020_LetraFolioOperationCompleted
            End If
            ' Returns immediately; the result arrives in the event args.
            Me.InvokeAsync("qryEXCC2020_LetraFolio", New Object() {intzona, intEstacion}, Me.qryEXCC2020_LetraFolioOperationCompleted, userState)
        End Sub
        
        Private Sub OnqryEXCC2020_LetraFolioOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when no handler is attached.
            If (Not (Me.qryEXCC2020_LetraFolioCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises qryEXCC2020_LetraFolioCompleted.
                RaiseEvent qryEXCC2020_LetraFolioCompleted(Me, New qryEXCC2020_LetraFolioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qryEXCC2020_ValidacionRegistro", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qryEXCC2020_ValidacionRegistro(ByVal intzona As Integer, ByVal strLetraFolio As String, ByVal dblNota As String, ByVal intEstacion As String) As clsqryEXCC2020_ValidacionRegistro()
            ' dblNota and intEstacion are declared String, so they travel as text; under Option
            ' Strict Off a caller may pass numbers and VB converts them implicitly, for example 42
            ' becomes "42".
            Dim results() As Object = Me.Invoke("qryEXCC2020_ValidacionRegistro", New Object() {intzona, strLetraFolio, dblNota, intEstacion})
            ' The reply is the shared clsqryEXCC2020_ValidacionRegistro array.
            Return CType(results(0),clsqryEXCC2020_ValidacionRegistro())
        End Function
        
        '''<remarks/>
        Public Overloads Sub qryEXCC2020_ValidacionRegistroAsync(ByVal intzona As Integer, ByVal strLetraFolio As String, ByVal dblNota As String, ByVal intEstacion As String)
            ' Defaults userState to Nothing.
            Me.qryEXCC2020_ValidacionRegistroAsync(intzona, strLetraFolio, dblNota, intEstacion, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub qryEXCC2020_ValidacionRegistroAsync(ByVal intzona As Integer, ByVal strLetraFolio As String, ByVal dblNota As String, ByVal intEstacion As String, ByVal userState As Object)
            ' The completion delegate is built once.
            If (Me.qryEXCC2020_ValidacionRegistroOperationCompleted Is Nothing) Then
                Me.qryEXCC2020_ValidacionRegistroOperationCompleted = AddressOf Me.OnqryEXCC2020_ValidacionRegistroOperationCompleted
            End If
            ' The String-typed values are sent exactly as they were converted at the call.
            Me.InvokeAsync("qryEXCC2020_ValidacionRegistro", New Object() {intzona, strLetraFolio, dblNota, intEstacion}, Me.qryEXCC2020_ValidacionRegistroOperationCompleted, userState)
        End Sub
        
        Private Sub OnqryEXCC2020_ValidacionRegistroOperationCompleted(ByVal arg As Object)
            ' Skipped without subscribers.
            If (Not (Me.qryEXCC2020_ValidacionRegistroCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises qryEXCC2020_ValidacionRegistroCompleted.
                RaiseEvent qryEXCC2020_ValidacionRegistroCompleted(Me, New qryEXCC2020_ValidacionRegistroCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qryEXCC2020_FacturasEnc", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qryEXCC2020_FacturasEnc(ByVal intzona As Integer, ByVal strLetrafolio As String, ByVal dblFactura As String, ByVal lngCliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer) As clsqryEXCC2020_FacturasEnc()
            ' dblFactura is a String while lngCliente, intArea and intDepto are Integers, so an
            ' invoice number is sent as whatever text the caller converted it to.
            Dim results() As Object = Me.Invoke("qryEXCC2020_FacturasEnc", New Object() {intzona, strLetrafolio, dblFactura, lngCliente, intArea, intDepto})
            ' Cast from slot 0 to the clsqryEXCC2020_FacturasEnc array.
            Return CType(results(0),clsqryEXCC2020_FacturasEnc())
        End Function
        
        '''<remarks/>
        Public Overloads Sub qryEXCC2020_FacturasEncAsync(ByVal intzona As Integer, ByVal strLetrafolio As String, ByVal dblFactura As String, ByVal lngCliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer)
            ' Defaults userState to Nothing.
            Me.qryEXCC2020_FacturasEncAsync(intzona, strLetrafolio, dblFactura, lngCliente, intArea, intDepto, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub qryEXCC2020_FacturasEncAsync(ByVal intzona As Integer, ByVal strLetrafolio As String, ByVal dblFactura As String, ByVal lngCliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal userState As Object)
            ' The callback is created lazily.
            If (Me.qryEXCC2020_FacturasEncOperationCompleted Is Nothing) Then
                Me.qryEXCC2020_FacturasEncOperationCompleted = AddressOf Me.OnqryEXCC2020_FacturasEncOperationCompleted
            End If
            ' The argument order matches the synchronous method.
            Me.InvokeAsync("qryEXCC2020_FacturasEnc", New Object() {intzona, strLetrafolio, dblFactura, lngCliente, intArea, intDepto}, Me.qryEXCC2020_FacturasEncOperationCompleted, userState)
        End Sub
        
        Private Sub OnqryEXCC2020_FacturasEncOperationCompleted(ByVal arg As Object)
            ' Outcome ignored when no handler exists.
            If (Not (Me.qryEXCC2020_FacturasEncCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises qryEXCC2020_FacturasEncCompleted.
                RaiseEvent qryEXCC2020_FacturasEncCompleted(Me, New qryEXCC2020_FacturasEncCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qryEXCC2020_LetraFolio_NotaCredito", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qryEXCC2020_LetraFolio_NotaCredito(ByVal intzona As Integer) As clsqryEXCC2020_LetraFolio_NotaCredito()
            ' Takes only the zone number, wrapped in a one-element argument array.
            Dim results() As Object = Me.Invoke("qryEXCC2020_LetraFolio_NotaCredito", New Object() {intzona})
            ' Returns the clsqryEXCC2020_LetraFolio_NotaCredito array from slot 0.
            Return CType(results(0),clsqryEXCC2020_LetraFolio_NotaCredito())
        End Function
        
        '''<remarks/>
        Public Overloads Sub qryEXCC2020_LetraFolio_NotaCreditoAsync(ByVal intzona As Integer)
            ' Defaults userState to Nothing.
            Me.qryEXCC2020_LetraFolio_NotaCreditoAsync(intzona, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub qryEXCC2020_LetraFolio_NotaCreditoAsync(ByVal intzona As Integer, ByVal userState As Object)
            ' The completion delegate is built once.
            If (Me.qryEXCC2020_LetraFolio_NotaCreditoOperationCompleted Is Nothing) Then
                Me.qryEXCC2020_LetraFolio_NotaCreditoOperationCompleted = AddressOf Me.OnqryEXCC2020_LetraFolio_NotaCreditoOperationCompleted
            End If
            ' Sends the single argument asynchronously.
            Me.InvokeAsync("qryEXCC2020_LetraFolio_NotaCredito", New Object() {intzona}, Me.qryEXCC2020_LetraFolio_NotaCreditoOperationCompleted, userState)
        End Sub
        
        Private Sub OnqryEXCC2020_LetraFolio_NotaCreditoOperationCompleted(ByVal arg As Object)
            ' Skipped without subscribers.
            If (Not (Me.qryEXCC2020_LetraFolio_NotaCreditoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises qryEXCC2020_LetraFolio_NotaCreditoCompleted.
                RaiseEvent qryEXCC2020_LetraFolio_NotaCreditoCompleted(Me, New qryEXCC2020_LetraFolio_NotaCreditoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qryEXCC2020_Consultacliente", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qryEXCC2020_Consultacliente(ByVal intzona As Integer, ByVal lngCliente As String) As clsqryEXCC2020_Consultacliente()
            ' lngCliente is a String here, unlike the Integer lngCliente of the FacturasEnc call,
            ' so numeric client codes are converted to text at the call.
            Dim results() As Object = Me.Invoke("qryEXCC2020_Consultacliente", New Object() {intzona, lngCliente})
            ' Returns a clsqryEXCC2020_Consultacliente array, the same type that the name-based
            ' lookup below returns.
            Return CType(results(0),clsqryEXCC2020_Consultacliente())
        End Function
        
        '''<remarks/>
        Public Overloads Sub qryEXCC2020_ConsultaclienteAsync(ByVal intzona As Integer, ByVal lngCliente As String)
            ' Defaults userState to Nothing.
            Me.qryEXCC2020_ConsultaclienteAsync(intzona, lngCliente, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub qryEXCC2020_ConsultaclienteAsync(ByVal intzona As Integer, ByVal lngCliente As String, ByVal userState As Object)
            ' The callback is created on first use.
            If (Me.qryEXCC2020_ConsultaclienteOperationCompleted Is Nothing) Then
                Me.qryEXCC2020_ConsultaclienteOperationCompleted = AddressOf Me.OnqryEXCC2020_ConsultaclienteOperationCompleted
            End If
            ' Starts the lookup without blocking.
            Me.InvokeAsync("qryEXCC2020_Consultacliente", New Object() {intzona, lngCliente}, Me.qryEXCC2020_ConsultaclienteOperationCompleted, userState)
        End Sub
        
        Private Sub OnqryEXCC2020_ConsultaclienteOperationCompleted(ByVal arg As Object)
            ' Outcome dropped when no handler is attached.
            If (Not (Me.qryEXCC2020_ConsultaclienteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises qryEXCC2020_ConsultaclienteCompleted.
                RaiseEvent qryEXCC2020_ConsultaclienteCompleted(Me, New qryEXCC2020_ConsultaclienteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qryEXCC2020_ConsultaclienteXNombre", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qryEXCC2020_ConsultaclienteXNombre(ByVal intzona As Integer, ByVal strNombre As String) As clsqryEXCC2020_Consultacliente()
            ' Looks clients up by strNombre instead of by code; the text is sent as given, with no
            ' trimming or case change on this side.
            Dim results() As Object = Me.Invoke("qryEXCC2020_ConsultaclienteXNombre", New Object() {intzona, strNombre})
            ' Same result type as qryEXCC2020_Consultacliente.
            Return CType(results(0),clsqryEXCC2020_Consultacliente())
        End Function
        
        '''<remarks/>
        Public Overloads Sub qryEXCC2020_ConsultaclienteXNombreAsync(ByVal intzona As Integer, ByVal strNombre As String)
            ' Defaults userState to Nothing.
            Me.qryEXCC2020_ConsultaclienteXNombreAsync(intzona, strNombre, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub qryEXCC2020_ConsultaclienteXNombreAsync(ByVal intzona As Integer, ByVal strNombre As String, ByVal userState As Object)
            ' The completion delegate is built once.
            If (Me.qryEXCC2020_ConsultaclienteXNombreOperationCompleted Is Nothing) Then
                Me.qryEXCC2020_ConsultaclienteXNombreOperationCompleted = AddressOf Me.OnqryEXCC2020_ConsultaclienteXNombreOperationCompleted
            End If
            ' Asynchronous form with the same two arguments.
            Me.InvokeAsync("qryEXCC2020_ConsultaclienteXNombre", New Object() {intzona, strNombre}, Me.qryEXCC2020_ConsultaclienteXNombreOperationCompleted, userState)
        End Sub
        
        Private Sub OnqryEXCC2020_ConsultaclienteXNombreOperationCompleted(ByVal arg As Object)
            ' Skipped without subscribers.
            If (Not (Me.qryEXCC2020_ConsultaclienteXNombreCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises qryEXCC2020_ConsultaclienteXNombreCompleted.
                RaiseEvent qryEXCC2020_ConsultaclienteXNombreCompleted(Me, New qryEXCC2020_ConsultaclienteXNombreCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qryEXCC2020_ConsultaEmpresas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qryEXCC2020_ConsultaEmpresas(ByVal intzona As Integer) As clsEmpresas()
            ' Takes only the zone and returns a list of companies.
            Dim results() As Object = Me.Invoke("qryEXCC2020_ConsultaEmpresas", New Object() {intzona})
            ' Cast to a clsEmpresas array; Nothing passes through unchanged.
            Return CType(results(0),clsEmpresas())
        End Function
        
        '''<remarks/>
        Public Overloads Sub qryEXCC2020_ConsultaEmpresasAsync(ByVal intzona As Integer)
            ' Defaults userState to Nothing.
            Me.qryEXCC2020_ConsultaEmpresasAsync(intzona, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub qryEXCC2020_ConsultaEmpresasAsync(ByVal intzona As Integer, ByVal userState As Object)
            ' The callback is created lazily.
            If (Me.qryEXCC2020_ConsultaEmpresasOperationCompleted Is Nothing) Then
                Me.qryEXCC2020_ConsultaEmpresasOperationCompleted = AddressOf Me.OnqryEXCC2020_ConsultaEmpresasOperationCompleted
            End If
            ' Returns at once; the list arrives in the event args.
            Me.InvokeAsync("qryEXCC2020_ConsultaEmpresas", New Object() {intzona}, Me.qryEXCC2020_ConsultaEmpresasOperationCompleted, userState)
        End Sub
        
        Private Sub OnqryEXCC2020_ConsultaEmpresasOperationCompleted(ByVal arg As Object)
            ' Ignored without subscribers.
            If (Not (Me.qryEXCC2020_ConsultaEmpresasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises qryEXCC2020_ConsultaEmpresasCompleted.
                RaiseEvent qryEXCC2020_ConsultaEmpresasCompleted(Me, New qryEXCC2020_ConsultaEmpresasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qryEXCC2020_ConsultaEstatus", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qryEXCC2020_ConsultaEstatus(ByVal intzona As Integer) As clsEstatus()
            ' Takes only the zone and returns status entries.
            Dim results() As Object = Me.Invoke("qryEXCC2020_ConsultaEstatus", New Object() {intzona})
            ' Cast to a clsEstatus array.
            Return CType(results(0),clsEstatus())
        End Function
        
        '''<remarks/>
        Public Overloads Sub qryEXCC2020_ConsultaEstatusAsync(ByVal intzona As Integer)
            ' Defaults userState to Nothing.
            Me.qryEXCC2020_ConsultaEstatusAsync(intzona, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub qryEXCC2020_ConsultaEstatusAsync(ByVal intzona As Integer, ByVal userState As Object)
            ' The completion delegate is built once.
            If (Me.qryEXCC2020_ConsultaEstatusOperationCompleted Is Nothing) Then
                Me.qryEXCC2020_ConsultaEstatusOperationCompleted = AddressOf Me.OnqryEXCC2020_ConsultaEstatusOperationCompleted
            End If
            ' Starts the request asynchronously.
            Me.InvokeAsync("qryEXCC2020_ConsultaEstatus", New Object() {intzona}, Me.qryEXCC2020_ConsultaEstatusOperationCompleted, userState)
        End Sub
        
        Private Sub OnqryEXCC2020_ConsultaEstatusOperationCompleted(ByVal arg As Object)
            ' Skipped when nobody listens.
            If (Not (Me.qryEXCC2020_ConsultaEstatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises qryEXCC2020_ConsultaEstatusCompleted.
                RaiseEvent qryEXCC2020_ConsultaEstatusCompleted(Me, New qryEXCC2020_ConsultaEstatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qryEXCC2020_ConsultaFilial", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qryEXCC2020_ConsultaFilial(ByVal intzona As Integer, ByVal lngCliente As String, ByVal intDepto As String, ByVal intArea As String) As clsqryEXCC2020_ConsultaFilial()
            ' lngCliente, intDepto and intArea are all Strings despite their prefixes and are sent
            ' in that order, which differs from the area-before-department order of FacturasEnc,
            ' so positional calls need care.
            Dim results() As Object = Me.Invoke("qryEXCC2020_ConsultaFilial", New Object() {intzona, lngCliente, intDepto, intArea})
            ' Cast to the clsqryEXCC2020_ConsultaFilial array.
            Return CType(results(0),clsqryEXCC2020_ConsultaFilial())
        End Function
        
        '''<remarks/>
        Public Overloads Sub qryEXCC2020_ConsultaFilialAsync(ByVal intzona As Integer, ByVal lngCliente As String, ByVal intDepto As String, ByVal intArea As String)
            ' Defaults userState to Nothing.
            Me.qryEXCC2020_ConsultaFilialAsync(intzona, lngCliente, intDepto, intArea, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub qryEXCC2020_ConsultaFilialAsync(ByVal intzona As Integer, ByVal lngCliente As String, ByVal intDepto As String, ByVal intArea As String, ByVal userState As Object)
            ' The callback is created on first use.
            If (Me.qryEXCC2020_ConsultaFilialOperationCompleted Is Nothing) Then
                Me.qryEXCC2020_ConsultaFilialOperationCompleted = AddressOf Me.OnqryEXCC2020_ConsultaFilialOperationCompleted
            End If
            ' The argument order matches the synchronous call, department before area.
            Me.InvokeAsync("qryEXCC2020_ConsultaFilial", New Object() {intzona, lngCliente, intDepto, intArea}, Me.qryEXCC2020_ConsultaFilialOperationCompleted, userState)
        End Sub
        
        Private Sub OnqryEXCC2020_ConsultaFilialOperationCompleted(ByVal arg As Object)
            ' The outcome is dropped without a handler.
            If (Not (Me.qryEXCC2020_ConsultaFilialCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises qryEXCC2020_ConsultaFilialCompleted.
                RaiseEvent qryEXCC2020_ConsultaFilialCompleted(Me, New qryEXCC2020_ConsultaFilialCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qryEXCC2020_ConsultaTipoNota", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qryEXCC2020_ConsultaTipoNota(ByVal intzona As Integer, ByVal intNota As Integer) As clsqryEXCC2020_ConsultaTipoNota()
            ' Two Integers, the zone and the note number.
            Dim results() As Object = Me.Invoke("qryEXCC2020_ConsultaTipoNota", New Object() {intzona, intNota})
            ' Cast to the clsqryEXCC2020_ConsultaTipoNota array.
            Return CType(results(0),clsqryEXCC2020_ConsultaTipoNota())
        End Function
        
        '''<remarks/>
        Public Overloads Sub qryEXCC2020_ConsultaTipoNotaAsync(ByVal intzona As Integer, ByVal intNota As Integer)
            ' Defaults userState to Nothing.
            Me.qryEXCC2020_ConsultaTipoNotaAsync(intzona, intNota, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub qryEXCC2020_ConsultaTipoNotaAsync(ByVal intzona As Integer, ByVal intNota As Integer, ByVal userState As Object)
            ' The completion delegate is built once.
            If (Me.qryEXCC2020_ConsultaTipoNotaOperationCompleted Is Nothing) Then
                Me.qryEXCC2020_ConsultaTipoNotaOperationCompleted = AddressOf Me.OnqryEXCC2020_ConsultaTipoNotaOperationCompleted
            End If
            ' Starts the request without waiting.
            Me.InvokeAsync("qryEXCC2020_ConsultaTipoNota", New Object() {intzona, intNota}, Me.qryEXCC2020_ConsultaTipoNotaOperationCompleted, userState)
        End Sub
        
        Private Sub OnqryEXCC2020_ConsultaTipoNotaOperationCompleted(ByVal arg As Object)
            ' Skipped without subscribers.
            If (Not (Me.qryEXCC2020_ConsultaTipoNotaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises qryEXCC2020_ConsultaTipoNotaCompleted.
                RaiseEvent qryEXCC2020_ConsultaTipoNotaCompleted(Me, New qryEXCC2020_ConsultaTipoNotaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qry_Conciliacion_dia", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qry_Conciliacion_dia(ByVal intestacion As String, ByVal intempresa As Integer, ByVal fecha As Date, ByVal cuenta As String, ByVal referencia As String, ByVal ligado As Integer) As clsqry_Conciliacion_dia()
            ' intestacion is a String here while intempresa is an Integer; fecha is written as an
            ' XML dateTime, and the six values go out in declared order.
            Dim results() As Object = Me.Invoke("qry_Conciliacion_dia", New Object() {intestacion, intempresa, fecha, cuenta, referencia, ligado})
            ' Returns the clsqry_Conciliacion_dia array, the same type that the _V2 operation
            ' returns.
            Return CType(results(0),clsqry_Conciliacion_dia())
        End Function
        
        '''<remarks/>
        Public Overloads Sub qry_Conciliacion_diaAsync(ByVal intestacion As String, ByVal intempresa As Integer, ByVal fecha As Date, ByVal cuenta As String, ByVal referencia As String, ByVal ligado As Integer)
            ' Defaults userState to Nothing.
            Me.qry_Conciliacion_diaAsync(intestacion, intempresa, fecha, cuenta, referencia, ligado, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub qry_Conciliacion_diaAsync(ByVal intestacion As String, ByVal intempresa As Integer, ByVal fecha As Date, ByVal cuenta As String, ByVal referencia As String, ByVal ligado As Integer, ByVal userState As Object)
            ' The callback is created lazily.
            If (Me.qry_Conciliacion_diaOperationCompleted Is Nothing) Then
                Me.qry_Conciliacion_diaOperationCompleted = AddressOf Me.Onqry_Conciliacion_diaOperationCompleted
            End If
            ' Asynchronous form with the same six arguments.
            Me.InvokeAsync("qry_Conciliacion_dia", New Object() {intestacion, intempresa, fecha, cuenta, referencia, ligado}, Me.qry_Conciliacion_diaOperationCompleted, userState)
        End Sub
        
        Private Sub Onqry_Conciliacion_diaOperationCompleted(ByVal arg As Object)
            ' Outcome discarded when no handler is attached.
            If (Not (Me.qry_Conciliacion_diaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises qry_Conciliacion_diaCompleted.
                RaiseEvent qry_Conciliacion_diaCompleted(Me, New qry_Conciliacion_diaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qry_Conciliacion_dia_V2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qry_Conciliacion_dia_V2(ByVal intestacion As String, ByVal intempresa As Integer, ByVal fecha As Date, ByVal cuenta As String, ByVal referencia As String, ByVal ligado As Integer, ByVal filtro_monto As String, ByVal fecha_inicio_edo_cuenta As String, ByVal fecha_fin_edo_cuenta As String, ByVal folio As String) As clsqry_Conciliacion_dia()
            ' Sends the six arguments of qry_Conciliacion_dia followed by four Strings; the two
            ' statement dates here are Strings, unlike the Date-typed fecha, so their format is
            ' whatever the caller passes.
            Dim results() As Object = Me.Invoke("qry_Conciliacion_dia_V2", New Object() {intestacion, intempresa, fecha, cuenta, referencia, ligado, filtro_monto, fecha_inicio_edo_cuenta, fecha_fin_edo_cuenta, folio})
            ' Shares the clsqry_Conciliacion_dia result type with the first version, so existing
            ' result handling applies.
            Return CType(results(0),clsqry_Conciliacion_dia())
        End Function
        
        '''<remarks/>
        Public Overloads Sub qry_Conciliacion_dia_V2Async(ByVal intestacion As String, ByVal intempresa As Integer, ByVal fecha As Date, ByVal cuenta As String, ByVal referencia As String, ByVal ligado As Integer, ByVal filtro_monto As String, ByVal fecha_inicio_edo_cuenta As String, ByVal fecha_fin_edo_cuenta As String, ByVal folio As String)
            ' Defaults userState to Nothing.
            Me.qry_Conciliacion_dia_V2Async(intestacion, intempresa, fecha, cuenta, referencia, ligado, filtro_monto, fecha_inicio_edo_cuenta, fecha_fin_edo_cuenta, folio, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub qry_Conciliacion_dia_V2Async(ByVal intestacion As String, ByVal intempresa As Integer, ByVal fecha As Date, ByVal cuenta As String, ByVal referencia As String, ByVal ligado As Integer, ByVal filtro_monto As String, ByVal fecha_inicio_edo_cuenta As String, ByVal fecha_fin_edo_cuenta As String, ByVal folio As String, ByVal userState As Object)
            ' The completion delegate is built once and kept separate from the first version's.
            If (Me.qry_Conciliacion_dia_V2OperationCompleted Is Nothing) Then
                Me.qry_Conciliacion_dia_V2OperationCompleted = AddressOf Me.Onqry_Conciliacion_dia_V2OperationCompleted
            End If
            ' All ten arguments follow the order of the synchronous method.
            Me.InvokeAsync("qry_Conciliacion_dia_V2", New Object() {intestacion, intempresa, fecha, cuenta, referencia, ligado, filtro_monto, fecha_inicio_edo_cuenta, fecha_fin_edo_cuenta, folio}, Me.qry_Conciliacion_dia_V2OperationCompleted, userState)
        End Sub
        
        Private Sub Onqry_Conciliacion_dia_V2OperationCompleted(ByVal arg As Object)
            ' Skipped without subscribers.
            If (Not (Me.qry_Conciliacion_dia_V2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises qry_Conciliacion_dia_V2Completed, not the first version's event.
                RaiseEvent qry_Conciliacion_dia_V2Completed(Me, New qry_Conciliacion_dia_V2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qry_Monitoreo_Movimientos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qry_Monitoreo_Movimientos() As clsMonitoreoMovimientos()
            ' Takes no parameters, so the argument array is empty (an upper bound of -1 gives zero
            ' elements).
            Dim results() As Object = Me.Invoke("qry_Monitoreo_Movimientos", New Object(-1) {})
            ' Cast to the clsMonitoreoMovimientos array.
            Return CType(results(0),clsMonitoreoMovimientos())
        End Function
        
        '''<remarks/>
        Public Overloads Sub qry_Monitoreo_MovimientosAsync()
            ' Defaults userState to Nothing.
            Me.qry_Monitoreo_MovimientosAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub qry_Monitoreo_MovimientosAsync(ByVal userState As Object)
            ' The callback is created on first use.
            If (Me.qry_Monitoreo_MovimientosOperationCompleted Is Nothing) Then
                Me.qry_Monitoreo_MovimientosOperationCompleted = AddressOf Me.Onqry_Monitoreo_MovimientosOperationCompleted
            End If
            ' Sends the same empty argument array asynchronously.
            Me.InvokeAsync("qry_Monitoreo_Movimientos", New Object(-1) {}, Me.qry_Monitoreo_MovimientosOperationCompleted, userState)
        End Sub
        
        Private Sub Onqry_Monitoreo_MovimientosOperationCompleted(ByVal arg As Object)
            ' Outcome ignored without subscribers.
            If (Not (Me.qry_Monitoreo_MovimientosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises qry_Monitoreo_MovimientosCompleted.
                RaiseEvent qry_Monitoreo_MovimientosCompleted(Me, New qry_Monitoreo_MovimientosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qryEXCC2020_ConsultaNotas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qryEXCC2020_ConsultaNotas(ByVal intzona As Integer, ByVal lngcliente As String, ByVal strLetrafolio As String, ByVal dblNota As String) As clsqryEXCC2020_NotasCredito()
            ' lngcliente, strLetrafolio and dblNota are all sent as Strings after the Integer
            ' zone.
            Dim results() As Object = Me.Invoke("qryEXCC2020_ConsultaNotas", New Object() {intzona, lngcliente, strLetrafolio, dblNota})
            ' Cast to the clsqryEXCC2020_NotasCredito array.
            Return CType(results(0),clsqryEXCC2020_NotasCredito())
        End Function
        
        '''<remarks/>
        Public Overloads Sub qryEXCC2020_ConsultaNotasAsync(ByVal intzona As Integer, ByVal lngcliente As String, ByVal strLetrafolio As String, ByVal dblNota As String)
            ' Defaults userState to Nothing.
            Me.qryEXCC2020_ConsultaNotasAsync(intzona, lngcliente, strLetrafolio, dblNota, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub qryEXCC2020_ConsultaNotasAsync(ByVal intzona As Integer, ByVal lngcliente As String, ByVal strLetrafolio As String, ByVal dblNota As String, ByVal userState As Object)
            ' The completion delegate is built once.
            If (Me.qryEXCC2020_ConsultaNotasOperationCompleted Is Nothing) Then
                Me.qryEXCC2020_ConsultaNotasOperationCompleted = AddressOf Me.OnqryEXCC2020_ConsultaNotasOperationCompleted
            End If
            ' Starts the query without blocking.
            Me.InvokeAsync("qryEXCC2020_ConsultaNotas", New Object() {intzona, lngcliente, strLetrafolio, dblNota}, Me.qryEXCC2020_ConsultaNotasOperationCompleted, userState)
        End Sub
        
        Private Sub OnqryEXCC2020_ConsultaNotasOperationCompleted(ByVal arg As Object)
            ' Skipped when nobody listens.
            If (Not (Me.qryEXCC2020_ConsultaNotasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises qryEXCC2020_ConsultaNotasCompleted.
                RaiseEvent qryEXCC2020_ConsultaNotasCompleted(Me, New qryEXCC2020_ConsultaNotasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qryEXCC2020_GuardaEncabezado", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qryEXCC2020_GuardaEncabezado(ByVal intZona As Integer, ByVal dblNota As Integer, ByVal intEstacion As Integer, ByVal lngCliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal dblFactura As Integer, ByVal datFecha As Date, ByVal intTipoNota As Integer, ByVal strConcepto As String, ByVal dblSubtotal As Decimal, ByVal dblIVANota As Decimal, ByVal dblMontoNota As Decimal, ByVal strCantidadLetra As String, ByVal strUsuario As String, ByVal strMaquina As String, ByVal TipoCte As Integer, ByVal strLetraFactura As String, ByVal strNoEntrada As String) As clsqryEXCC2020_ValidacionRegistro()
            ' Nineteen values in declared order; dblNota and dblFactura are Integers, so under
            ' Option Strict Off a fractional number passed at the call is rounded half to even
            ' first, for example 12.5 becomes 12 and 13.5 becomes 14, while the three amounts are
            ' Decimal and stay exact.
            Dim results() As Object = Me.Invoke("qryEXCC2020_GuardaEncabezado", New Object() {intZona, dblNota, intEstacion, lngCliente, intArea, intDepto, dblFactura, datFecha, intTipoNota, strConcepto, dblSubtotal, dblIVANota, dblMontoNota, strCantidadLetra, strUsuario, strMaquina, TipoCte, strLetraFactura, strNoEntrada})
            ' The save outcome comes back as the shared clsqryEXCC2020_ValidacionRegistro array.
            Return CType(results(0),clsqryEXCC2020_ValidacionRegistro())
        End Function
        
        '''<remarks/>
        Public Overloads Sub qryEXCC2020_GuardaEncabezadoAsync(ByVal intZona As Integer, ByVal dblNota As Integer, ByVal intEstacion As Integer, ByVal lngCliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal dblFactura As Integer, ByVal datFecha As Date, ByVal intTipoNota As Integer, ByVal strConcepto As String, ByVal dblSubtotal As Decimal, ByVal dblIVANota As Decimal, ByVal dblMontoNota As Decimal, ByVal strCantidadLetra As String, ByVal strUsuario As String, ByVal strMaquina As String, ByVal TipoCte As Integer, ByVal strLetraFactura As String, ByVal strNoEntrada As String)
            ' Defaults userState to Nothing.
            Me.qryEXCC2020_GuardaEncabezadoAsync(intZona, dblNota, intEstacion, lngCliente, intArea, intDepto, dblFactura, datFecha, intTipoNota, strConcepto, dblSubtotal, dblIVANota, dblMontoNota, strCantidadLetra, strUsuario, strMaquina, TipoCte, strLetraFactura, strNoEntrada, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub qryEXCC2020_GuardaEncabezadoAsync(ByVal intZona As Integer, ByVal dblNota As Integer, ByVal intEstacion As Integer, ByVal lngCliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal dblFactura As Integer, ByVal datFecha As Date, ByVal intTipoNota As Integer, ByVal strConcepto As String, ByVal dblSubtotal As Decimal, ByVal dblIVANota As Decimal, ByVal dblMontoNota As Decimal, ByVal strCantidadLetra As String, ByVal strUsuario As String, ByVal strMaquina As String, ByVal TipoCte As Integer, ByVal strLetraFactura As String, ByVal strNoEntrada As String, ByVal userState As Object)
            ' The callback is created lazily.
            If (Me.qryEXCC2020_GuardaEncabezadoOperationCompleted Is Nothing) Then
                Me.qryEXCC2020_GuardaEncabezadoOperationCompleted = AddressOf Me.OnqryEXCC2020_GuardaEncabezadoOperationCompleted
            End If
            ' Same nineteen arguments in the same order; a transposition would store values in the
            ' wrong fields on the server, since elements are named by position.
            Me.InvokeAsync("qryEXCC2020_GuardaEncabezado", New Object() {intZona, dblNota, intEstacion, lngCliente, intArea, intDepto, dblFactura, datFecha, intTipoNota, strConcepto, dblSubtotal, dblIVANota, dblMontoNota, strCantidadLetra, strUsuario, strMaquina, TipoCte, strLetraFactura, strNoEntrada}, Me.qryEXCC2020_GuardaEncabezadoOperationCompleted, userState)
        End Sub
        
        Private Sub OnqryEXCC2020_GuardaEncabezadoOperationCompleted(ByVal arg As Object)
            ' Skipped without subscribers.
            If (Not (Me.qryEXCC2020_GuardaEncabezadoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises qryEXCC2020_GuardaEncabezadoCompleted.
                RaiseEvent qryEXCC2020_GuardaEncabezadoCompleted(Me, New qryEXCC2020_GuardaEncabezadoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qryEXCC2020_EliminaDetalle", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qryEXCC2020_EliminaDetalle(ByVal intZona As Integer, ByVal dblNota As Integer, ByVal intEstacion As Integer, ByVal strLetraFolio As String) As clsqryEXCC2020_ValidacionRegistro()
            ' Four values, with dblNota an Integer and strLetraFolio last.
            Dim results() As Object = Me.Invoke("qryEXCC2020_EliminaDetalle", New Object() {intZona, dblNota, intEstacion, strLetraFolio})
            ' The delete outcome is read as the shared validation array.
            Return CType(results(0),clsqryEXCC2020_ValidacionRegistro())
        End Function
        
        '''<remarks/>
        Public Overloads Sub qryEXCC2020_EliminaDetalleAsync(ByVal intZona As Integer, ByVal dblNota As Integer, ByVal intEstacion As Integer, ByVal strLetraFolio As String)
            ' Defaults userState to Nothing.
            Me.qryEXCC2020_EliminaDetalleAsync(intZona, dblNota, intEstacion, strLetraFolio, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub qryEXCC2020_EliminaDetalleAsync(ByVal intZona As Integer, ByVal dblNota As Integer, ByVal intEstacion As Integer, ByVal strLetraFolio As String, ByVal userState As Object)
            ' The completion delegate is built once.
            If (Me.qryEXCC2020_EliminaDetalleOperationCompleted Is Nothing) Then
                Me.qryEXCC2020_EliminaDetalleOperationCompleted = AddressOf Me.OnqryEXCC2020_EliminaDetalleOperationCompleted
            End If
            ' Starts the delete asynchronously; the result arrives in the event args.
            Me.InvokeAsync("qryEXCC2020_EliminaDetalle", New Object() {intZona, dblNota, intEstacion, strLetraFolio}, Me.qryEXCC2020_EliminaDetalleOperationCompleted, userState)
        End Sub
        
        Private Sub OnqryEXCC2020_EliminaDetalleOperationCompleted(ByVal arg As Object)
            ' Outcome dropped without a handler.
            If (Not (Me.qryEXCC2020_EliminaDetalleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises qryEXCC2020_EliminaDetalleCompleted.
                RaiseEvent qryEXCC2020_EliminaDetalleCompleted(Me, New qryEXCC2020_EliminaDetalleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qryEXCC2020_GuardaDetalle", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qryEXCC2020_GuardaDetalle(ByVal intZona As Integer, ByVal dblNota As Integer, ByVal intEstacion As Integer, ByVal intTipoNota As Integer, ByVal intPartida As Integer, ByVal dblCantidad As Integer, ByVal intProducto As Integer, ByVal dblPrecio As Double, ByVal dblPtajeIVA As Double, ByVal dblMontoIVA As Double, ByVal strLF As String, ByVal dblFactura As Double) As clsqryEXCC2020_ValidacionRegistro()
            ' Twelve values; dblPrecio, dblPtajeIVA, dblMontoIVA and dblFactura are Double and
            ' travel as xs:double rather than as exact decimals, while dblCantidad is an Integer,
            ' so fractional quantities are rounded at the call.
            Dim results() As Object = Me.Invoke("qryEXCC2020_GuardaDetalle", New Object() {intZona, dblNota, intEstacion, intTipoNota, intPartida, dblCantidad, intProducto, dblPrecio, dblPtajeIVA, dblMontoIVA, strLF, dblFactura})
            ' Read as the shared validation array.
            Return CType(results(0),clsqryEXCC2020_ValidacionRegistro())
        End Function
        
        '''<remarks/>
        Public Overloads Sub qryEXCC2020_GuardaDetalleAsync(ByVal intZona As Integer, ByVal dblNota As Integer, ByVal intEstacion As Integer, ByVal intTipoNota As Integer, ByVal intPartida As Integer, ByVal dblCantidad As Integer, ByVal intProducto As Integer, ByVal dblPrecio As Double, ByVal dblPtajeIVA As Double, ByVal dblMontoIVA As Double, ByVal strLF As String, ByVal dblFactura As Double)
            ' Defaults userState to Nothing.
            Me.qryEXCC2020_GuardaDetalleAsync(intZona, dblNota, intEstacion, intTipoNota, intPartida, dblCantidad, intProducto, dblPrecio, dblPtajeIVA, dblMontoIVA, strLF, dblFactura, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub qryEXCC2020_GuardaDetalleAsync(ByVal intZona As Integer, ByVal dblNota As Integer, ByVal intEstacion As Integer, ByVal intTipoNota As Integer, ByVal intPartida As Integer, ByVal dblCantidad As Integer, ByVal intProducto As Integer, ByVal dblPrecio As Double, ByVal dblPtajeIVA As Double, ByVal dblMontoIVA As Double, ByVal strLF As String, ByVal dblFactura As Double, ByVal userState As Object)
            ' The callback is created on first use.
            If (Me.qryEXCC2020_GuardaDetalleOperationCompleted Is Nothing) Then
                Me.qryEXCC2020_GuardaDetalleOperationCompleted = AddressOf Me.OnqryEXCC2020_GuardaDetalleOperationCompleted
            End If
            ' Asynchronous form with the same twelve arguments.
            Me.InvokeAsync("qryEXCC2020_GuardaDetalle", New Object() {intZona, dblNota, intEstacion, intTipoNota, intPartida, dblCantidad, intProducto, dblPrecio, dblPtajeIVA, dblMontoIVA, strLF, dblFactura}, Me.qryEXCC2020_GuardaDetalleOperationCompleted, userState)
        End Sub
        
        Private Sub OnqryEXCC2020_GuardaDetalleOperationCompleted(ByVal arg As Object)
            ' Skipped without subscribers.
            If (Not (Me.qryEXCC2020_GuardaDetalleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises qryEXCC2020_GuardaDetalleCompleted.
                RaiseEvent qryEXCC2020_GuardaDetalleCompleted(Me, New qryEXCC2020_GuardaDetalleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qryEXCC2020_GuardaMovimientosDetalle", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qryEXCC2020_GuardaMovimientosDetalle(ByVal intZona As Integer, ByVal consec As Double, ByVal par As Integer, ByVal emp As Integer, ByVal est As Integer, ByVal cte As Integer, ByVal area As Integer, ByVal dep As Integer, ByVal cyc As String, ByVal monto As Decimal, ByVal fecha As Date, ByVal numdocto As Double, ByVal moneda As Integer, ByVal banco As String, ByVal ref As String, ByVal letrafolio As String, ByVal fact As Integer, ByVal tc As Double, ByVal car As String, ByVal tipod As String, ByVal strUsuario As String, ByVal strMAquina As String) As clsqryEXCC2020_ValidacionRegistro()
            ' Twenty-two values in declared order, mixing Double (consec, numdocto, tc), Decimal
            ' (monto), Date (fecha), Integer and String; the short names must be passed in exactly
            ' this order because nothing here checks them.
            Dim results() As Object = Me.Invoke("qryEXCC2020_GuardaMovimientosDetalle", New Object() {intZona, consec, par, emp, est, cte, area, dep, cyc, monto, fecha, numdocto, moneda, banco, ref, letrafolio, fact, tc, car, tipod, strUsuario, strMAquina})
            ' Read as the shared validation array.
            Return CType(results(0),clsqryEXCC2020_ValidacionRegistro())
        End Function
        
        '''<remarks/>
        Public Overloads Sub qryEXCC2020_GuardaMovimientosDetalleAsync(ByVal intZona As Integer, ByVal consec As Double, ByVal par As Integer, ByVal emp As Integer, ByVal est As Integer, ByVal cte As Integer, ByVal area As Integer, ByVal dep As Integer, ByVal cyc As String, ByVal monto As Decimal, ByVal fecha As Date, ByVal numdocto As Double, ByVal moneda As Integer, ByVal banco As String, ByVal ref As String, ByVal letrafolio As String, ByVal fact As Integer, ByVal tc As Double, ByVal car As String, ByVal tipod As String, ByVal strUsuario As String, ByVal strMAquina As String)
            ' Defaults userState to Nothing.
            Me.qryEXCC2020_GuardaMovimientosDetalleAsync(intZona, consec, par, emp, est, cte, area, dep, cyc, monto, fecha, numdocto, moneda, banco, ref, letrafolio, fact, tc, car, tipod, strUsuario, strMAquina, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub qryEXCC2020_GuardaMovimientosDetalleAsync(ByVal intZona As Integer, ByVal consec As Double, ByVal par As Integer, ByVal emp As Integer, ByVal est As Integer, ByVal cte As Integer, ByVal area As Integer, ByVal dep As Integer, ByVal cyc As String, ByVal monto As Decimal, ByVal fecha As Date, ByVal numdocto As Double, ByVal moneda As Integer, ByVal banco As String, ByVal ref As String, ByVal letrafolio As String, ByVal fact As Integer, ByVal tc As Double, ByVal car As String, ByVal tipod As String, ByVal strUsuario As String, ByVal strMAquina As String, ByVal userState As Object)
            ' The completion delegate is built once.
            If (Me.qryEXCC2020_GuardaMovimientosDetalleOperationCompleted Is Nothing) Then
                Me.qryEXCC2020_GuardaMovimientosDetalleOperationCompleted = AddressOf Me.OnqryEXCC2020_GuardaMovimientosDetalleOperationCompleted
            End If
            ' Starts the save without blocking; the argument order mirrors the synchronous method.
            Me.InvokeAsync("qryEXCC2020_GuardaMovimientosDetalle", New Object() {intZona, consec, par, emp, est, cte, area, dep, cyc, monto, fecha, numdocto, moneda, banco, ref, letrafolio, fact, tc, car, tipod, strUsuario, strMAquina}, Me.qryEXCC2020_GuardaMovimientosDetalleOperationCompleted, userState)
        End Sub
        
        Private Sub OnqryEXCC2020_GuardaMovimientosDetalleOperationCompleted(ByVal arg As Object)
            ' Ignored when no handler is attached.
            If (Not (Me.qryEXCC2020_GuardaMovimientosDetalleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises qryEXCC2020_GuardaMovimientosDetalleCompleted.
                RaiseEvent qryEXCC2020_GuardaMovimientosDetalleCompleted(Me, New qryEXCC2020_GuardaMovimientosDetalleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qryEXCC2020_UpdateMovimientosDetalle", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qryEXCC2020_UpdateMovimientosDetalle(ByVal intZona As Integer, ByVal dblNota As Double, ByVal intEstacion As Integer, ByVal MS As Double, ByVal Letrafolio As String) As clsqryEXCC2020_ValidacionRegistro()
            ' dblNota and MS are Double here, unlike the Integer dblNota of the save operations,
            ' so the same note number travels as xs:double for this call.
            Dim results() As Object = Me.Invoke("qryEXCC2020_UpdateMovimientosDetalle", New Object() {intZona, dblNota, intEstacion, MS, Letrafolio})
            ' Read as the shared validation array.
            Return CType(results(0),clsqryEXCC2020_ValidacionRegistro())
        End Function
        
        '''<remarks/>
        Public Overloads Sub qryEXCC2020_UpdateMovimientosDetalleAsync(ByVal intZona As Integer, ByVal dblNota As Double, ByVal intEstacion As Integer, ByVal MS As Double, ByVal Letrafolio As String)
            ' Defaults userState to Nothing.
            Me.qryEXCC2020_UpdateMovimientosDetalleAsync(intZona, dblNota, intEstacion, MS, Letrafolio, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub qryEXCC2020_UpdateMovimientosDetalleAsync(ByVal intZona As Integer, ByVal dblNota As Double, ByVal intEstacion As Integer, ByVal MS As Double, ByVal Letrafolio As String, ByVal userState As Object)
            ' The callback is created lazily.
            If (Me.qryEXCC2020_UpdateMovimientosDetalleOperationCompleted Is Nothing) Then
                Me.qryEXCC2020_UpdateMovimientosDetalleOperationCompleted = AddressOf Me.OnqryEXCC2020_UpdateMovimientosDetalleOperationCompleted
            End If
            ' Asynchronous form with the same five arguments.
            Me.InvokeAsync("qryEXCC2020_UpdateMovimientosDetalle", New Object() {intZona, dblNota, intEstacion, MS, Letrafolio}, Me.qryEXCC2020_UpdateMovimientosDetalleOperationCompleted, userState)
        End Sub
        
        Private Sub OnqryEXCC2020_UpdateMovimientosDetalleOperationCompleted(ByVal arg As Object)
            ' Skipped without subscribers.
            If (Not (Me.qryEXCC2020_UpdateMovimientosDetalleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises qryEXCC2020_UpdateMovimientosDetalleCompleted.
                RaiseEvent qryEXCC2020_UpdateMovimientosDetalleCompleted(Me, New qryEXCC2020_UpdateMovimientosDetalleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qryEXCC2020_Layout_NotasCred", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qryEXCC2020_Layout_NotasCred(ByVal intZona As Integer, ByVal dblNota As Double, ByVal Serie As String, ByVal intEstacion As Integer) As clsqryEXCC2020_ValidacionRegistro()
            ' Sends the zone, a Double note number, the Serie text and the station, in that order.
            Dim results() As Object = Me.Invoke("qryEXCC2020_Layout_NotasCred", New Object() {intZona, dblNota, Serie, intEstacion})
            ' Read as the shared validation array.
            Return CType(results(0),clsqryEXCC2020_ValidacionRegistro())
        End Function
        
        '''<remarks/>
        Public Overloads Sub qryEXCC2020_Layout_NotasCredAsync(ByVal intZona As Integer, ByVal dblNota As Double, ByVal Serie As String, ByVal intEstacion As Integer)
            ' Defaults userState to Nothing.
            Me.qryEXCC2020_Layout_NotasCredAsync(intZona, dblNota, Serie, intEstacion, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub qryEXCC2020_Layout_NotasCredAsync(ByVal intZona As Integer, ByVal dblNota As Double, ByVal Serie As String, ByVal intEstacion As Integer, ByVal userState As Object)
            ' The completion delegate is built once.
            If (Me.qryEXCC2020_Layout_NotasCredOperationCompleted Is Nothing) Then
                Me.qryEXCC2020_Layout_NotasCredOperationCompleted = AddressOf Me.OnqryEXCC2020_Layout_NotasCredOperationCompleted
            End If
            ' Starts the request asynchronously.
            Me.InvokeAsync("qryEXCC2020_Layout_NotasCred", New Object() {intZona, dblNota, Serie, intEstacion}, Me.qryEXCC2020_Layout_NotasCredOperationCompleted, userState)
        End Sub
        
        Private Sub OnqryEXCC2020_Layout_NotasCredOperationCompleted(ByVal arg As Object)
            ' Outcome dropped without a handler.
            If (Not (Me.qryEXCC2020_Layout_NotasCredCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises qryEXCC2020_Layout_NotasCredCompleted.
                RaiseEvent qryEXCC2020_Layout_NotasCredCompleted(Me, New qryEXCC2020_Layout_NotasCredCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Passes through to the base class, which looks up the pending asynchronous call by
            ' the same userState object that was given to its Async overload; a cancelled call
            ' still reaches its Completed event, with Cancelled set to True.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Used by the constructor and the Url setter; it returns True only when the host is
        ''' localhost (compared without regard to case) and the port is 1024 or above.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A Nothing url gives False before any Uri is built.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' The Uri constructor throws UriFormatException for a string that is not an absolute
            ' URI, and that exception leaves the constructor or the Url setter unhandled.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Example: localhost on port 8080 passes both tests and returns True, localhost on
            ' port 80 fails the port test, and any other host name fails the second test whatever
            ' its port.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                ' Both conditions hold, so the endpoint counts as local.
                Return true
            End If
            ' Any other host or a port below 1024 counts as non-local.
            Return false
        End Function
    End Class
    
End Namespace

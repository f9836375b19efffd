' Acts as a SOAP-over-HTTP client for a remote credits service, holding the endpoint address, the
' credential choice and one completion slot per remote operation. Option Strict Off allows late
' binding and implicit narrowing conversions throughout this part of the class. The constructor
' reads the endpoint address from application settings and passes it through the shadowed Url
' property. That property works with the shadowed UseDefaultCredentials property and a private
' flag to decide whether default credentials stay on when the address changes. Each remote
' operation pairs a SendOrPostCallback field with a Completed event.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsCreditos
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="Service1Soap", [Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each OperationCompleted field holds a SendOrPostCallback, a delegate taking a single
        ''' Object state argument, kept for the completion step of the operation named in its
        ''' prefix; like any reference field, it is Nothing until something assigns it.
        ''' </summary>
        Private EstaActivoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private qrySIO8_VentasA30_APP_ActOperationCompleted As System.Threading.SendOrPostCallback
        
        Private qrySIO8_App_CapturaNotas_EliminarOperationCompleted As System.Threading.SendOrPostCallback
        
        Private qrySIO8_App_CapturaNotasOperationCompleted As System.Threading.SendOrPostCallback
        
        Private qrySIO8_VentasA30_APPOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Consulta_ProductosPreciosOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Captura_DepositosOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Detalle_DepositosOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Detalle_Depositos_2FechasOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Separate from the Detalle_Depositos_2Fechas field, so the V2 operation has its own
        ''' completion slot and assigning one does not affect the other.
        ''' </summary>
        Private Detalle_Depositos_2Fechas_V2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private Suma_FacturaValesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Consulta_BajaValesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private BajadeVales_claseOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The V2 variant again gets its own field rather than sharing the BajadeVales_clase slot.
        ''' </summary>
        Private BajadeVales_clase_V2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private Consulta_PolizasCapturadasOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Consulta_PolizasCapturadas_ConciliacionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Third Consulta_PolizasCapturadas-related slot, independent of the plain and Conciliacion
        ''' fields above it.
        ''' </summary>
        Private Consulta_PolizasCapturadas_Conciliacion_V2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private Consulta_PolizaVales_MicrosipOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Consulta_Transaccion_SDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private TicketConsumoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private sp_InsertaTransaccJob_UGSQL_APPOperationCompleted As System.Threading.SendOrPostCallback
        
        Private sp_InsertaTransaccJob_APP_UGSQLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Busca_TransaccionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private sp_InsertaTransaccionesPerdidas_APPOperationCompleted As System.Threading.SendOrPostCallback
        
        Private sp_TransaccionesPendientes_UPDATEOperationCompleted As System.Threading.SendOrPostCallback
        
        Private sp_Envio_Pendientes_1OperationCompleted As System.Threading.SendOrPostCallback
        
        Private sp_Transacciones_que_no_han_viajadoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private sp_Envio_Pendientes_2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private Transaccion_bitTransmitido_a_ceroOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Transaccion_Acualiza_DatosOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Consulta_SucursalesClientesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Consulta_Clientes_NombreOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Consulta_Estacion_ValesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private qrySIO8_Sel_ValesxDevengarOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Consulta_ClienteNotasOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Consulta_Poliza_VentaCombustibleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Consulta_DepositosOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Poliza_CapturadaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Precios_TransmitidosOperationCompleted As System.Threading.SendOrPostCallback
        
        Private qrySIO8_EXVT4130_Sel_Rep_ValesDetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Cliente_GuardayManejaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Notas_CapturadasOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Poliza_TransmitidaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Proceso_PolizaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Proceso_Poliza_V2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private TiposCuentasOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reporte_PolizaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private qrySIO8_Rep_ListadoNotasCondensadoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private qrySIO8EXVT4120_Sel_Rep_Facturas03OperationCompleted As System.Threading.SendOrPostCallback
        
        Private Registro_VentaCombustibleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private qrySIO8_Upd_ValesxDevengarOperationCompleted As System.Threading.SendOrPostCallback
        
        Private qrySIO8_App_ConsumosValesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Eliminar_PolizaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Registro_Encabezado_PolizaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Registro_Detalle_PolizaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Registro_Enlace_PolizaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once any caller assigns UseDefaultCredentials through this class, or when the
        ''' starting address was not local; False only after the constructor itself switched default
        ''' credentials on for a local address. The Url setter reads it to decide whether it may
        ''' undo that automatic choice.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            ' The base constructor runs first so the protocol object exists before its Url and
            ' credentials are touched.
            MyBase.New
            ' Me.Url goes through the shadowed setter below, not the base one, so the credential
            ' check also runs for the initial address.
            Me.Url = My.MySettings.Default.MellaLin_wsCreditos_Service1
            ' The base class's IsLocalFileSystemWebService test decides which credential policy
            ' applies to the configured address.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' Assigning through the shadowed property also sets
                ' useDefaultCredentialsSetExplicitly to True as a side effect.
                Me.UseDefaultCredentials = true
                ' Must follow the line above: it clears the flag again so the choice counts as
                ' automatic. In the reverse order the flag would stay True, and a later move to a
                ' remote address would keep default credentials on.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local address, UseDefaultCredentials keeps the base class value, but
                ' the flag is True, so later Url changes never alter the credential setting.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows hides rather than overrides the base property, so code that holds this object as
        ''' a SoapHttpClientProtocol reaches the base Url directly and skips the credential check.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' All three conditions must hold. Example: the object was built with a local
                ' address, so default credentials are on and the flag is False. The caller then
                ' assigns a remote address, the test passes, and default credentials are switched
                ' off. If the caller had set UseDefaultCredentials itself, the flag would be True
                ' and the setting would stay as chosen.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly so the flag stays False. Nothing in this
                    ' setter turns default credentials back on if the address later returns to a
                    ' local one.
                    MyBase.UseDefaultCredentials = false
                End If
                ' Assigned only after the check, because the check compares the old MyBase.Url
                ' with the incoming value.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadowed for the same reason as Url: only assignments made through this class's type
        ''' record that the credential choice was made deliberately.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Any assignment here, even one that repeats the current value, pins the choice so
                ' the Url setter will no longer change it.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event EstaActivoCompleted As EstaActivoCompletedEventHandler
        
        '''<remarks/>
        Public Event qrySIO8_VentasA30_APP_ActCompleted As qrySIO8_VentasA30_APP_ActCompletedEventHandler
        
        '''<remarks/>
        Public Event qrySIO8_App_CapturaNotas_EliminarCompleted As qrySIO8_App_CapturaNotas_EliminarCompletedEventHandler
        
        '''<remarks/>
        Public Event qrySIO8_App_CapturaNotasCompleted As qrySIO8_App_CapturaNotasCompletedEventHandler
        
        '''<remarks/>
        Public Event qrySIO8_VentasA30_APPCompleted As qrySIO8_VentasA30_APPCompletedEventHandler
        
        '''<remarks/>
        Public Event Consulta_ProductosPreciosCompleted As Consulta_ProductosPreciosCompletedEventHandler
        
        '''<remarks/>
        Public Event Captura_DepositosCompleted As Captura_DepositosCompletedEventHandler
        
        '''<remarks/>
        Public Event Detalle_DepositosCompleted As Detalle_DepositosCompletedEventHandler
        
        '''<remarks/>
        Public Event Detalle_Depositos_2FechasCompleted As Detalle_Depositos_2FechasCompletedEventHandler
        
        '''<remarks/>
        Public Event Detalle_Depositos_2Fechas_V2Completed As Detalle_Depositos_2Fechas_V2CompletedEventHandler
        
        '''<remarks/>
        Public Event Suma_FacturaValesCompleted As Suma_FacturaValesCompletedEventHandler
        
        '''<remarks/>
        Public Event Consulta_BajaValesCompleted As Consulta_BajaValesCompletedEventHandler
        
        '''<remarks/>
        Public Event BajadeVales_claseCompleted As BajadeVales_claseCompletedEventHandler
        
        '''<remarks/>
        Public Event BajadeVales_clase_V2Completed As BajadeVales_clase_V2CompletedEventHandler
        
        '''<remarks/>
        Public Event Consulta_PolizasCapturadasCompleted As Consulta_PolizasCapturadasCompletedEventHandler
        
        '''<remarks/>
        Public Event Consulta_PolizasCapturadas_ConciliacionCompleted As Consulta_PolizasCapturadas_ConciliacionCompletedEventHandler
        
        '''<remarks/>
        Public Event Consulta_PolizasCapturadas_Conciliacion_V2Completed As Consulta_PolizasCapturadas_Conciliacion_V2CompletedEventHandler
        
        '''<remarks/>
        Public Event Consulta_PolizaVales_MicrosipCompleted As Consulta_PolizaVales_MicrosipCompletedEventHandler
        
        '''<remarks/>
        Public Event Consulta_Transaccion_SDCompleted As Consulta_Transaccion_SDCompletedEventHandler
        
        '''<remarks/>
        Public Event TicketConsumoCompleted As TicketConsumoCompletedEventHandler
        
        '''<remarks/>
        Public Event sp_InsertaTransaccJob_UGSQL_APPCompleted As sp_InsertaTransaccJob_UGSQL_APPCompletedEventHandler
        
        '''<remarks/>
        Public Event sp_InsertaTransaccJob_APP_UGSQLCompleted As sp_InsertaTransaccJob_APP_UGSQLCompletedEventHandler
        
        '''<remarks/>
        Public Event Busca_TransaccionCompleted As Busca_TransaccionCompletedEventHandler
        
        '''<remarks/>
        Public Event sp_InsertaTransaccionesPerdidas_APPCompleted As sp_InsertaTransaccionesPerdidas_APPCompletedEventHandler
        
        '''<remarks/>
        Public Event sp_TransaccionesPendientes_UPDATECompleted As sp_TransaccionesPendientes_UPDATECompletedEventHandler
        
    End Class
    
End Namespace

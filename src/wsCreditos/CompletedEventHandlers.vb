Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsCreditos
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub BajadeVales_claseCompletedEventHandler(ByVal sender As Object, ByVal e As BajadeVales_claseCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub BajadeVales_clase_V2CompletedEventHandler(ByVal sender As Object, ByVal e As BajadeVales_clase_V2CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub Busca_TransaccionCompletedEventHandler(ByVal sender As Object, ByVal e As Busca_TransaccionCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub Captura_DepositosCompletedEventHandler(ByVal sender As Object, ByVal e As Captura_DepositosCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub Cliente_GuardayManejaCompletedEventHandler(ByVal sender As Object, ByVal e As Cliente_GuardayManejaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub Consulta_BajaValesCompletedEventHandler(ByVal sender As Object, ByVal e As Consulta_BajaValesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub Consulta_ClienteNotasCompletedEventHandler(ByVal sender As Object, ByVal e As Consulta_ClienteNotasCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub Consulta_Clientes_NombreCompletedEventHandler(ByVal sender As Object, ByVal e As Consulta_Clientes_NombreCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub Consulta_DepositosCompletedEventHandler(ByVal sender As Object, ByVal e As Consulta_DepositosCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub Consulta_Estacion_ValesCompletedEventHandler(ByVal sender As Object, ByVal e As Consulta_Estacion_ValesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub Consulta_PolizaVales_MicrosipCompletedEventHandler(ByVal sender As Object, ByVal e As Consulta_PolizaVales_MicrosipCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub Consulta_Poliza_VentaCombustibleCompletedEventHandler(ByVal sender As Object, ByVal e As Consulta_Poliza_VentaCombustibleCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub Consulta_PolizasCapturadasCompletedEventHandler(ByVal sender As Object, ByVal e As Consulta_PolizasCapturadasCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub Consulta_PolizasCapturadas_ConciliacionCompletedEventHandler(ByVal sender As Object, ByVal e As Consulta_PolizasCapturadas_ConciliacionCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub Consulta_PolizasCapturadas_Conciliacion_V2CompletedEventHandler(ByVal sender As Object, ByVal e As Consulta_PolizasCapturadas_Conciliacion_V2CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub Consulta_ProductosPreciosCompletedEventHandler(ByVal sender As Object, ByVal e As Consulta_ProductosPreciosCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub Consulta_SucursalesClientesCompletedEventHandler(ByVal sender As Object, ByVal e As Consulta_SucursalesClientesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub Consulta_Transaccion_SDCompletedEventHandler(ByVal sender As Object, ByVal e As Consulta_Transaccion_SDCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub Detalle_DepositosCompletedEventHandler(ByVal sender As Object, ByVal e As Detalle_DepositosCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub Detalle_Depositos_2FechasCompletedEventHandler(ByVal sender As Object, ByVal e As Detalle_Depositos_2FechasCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub Detalle_Depositos_2Fechas_V2CompletedEventHandler(ByVal sender As Object, ByVal e As Detalle_Depositos_2Fechas_V2CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub Eliminar_PolizaCompletedEventHandler(ByVal sender As Object, ByVal e As Eliminar_PolizaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub EstaActivoCompletedEventHandler(ByVal sender As Object, ByVal e As EstaActivoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub Notas_CapturadasCompletedEventHandler(ByVal sender As Object, ByVal e As Notas_CapturadasCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub Poliza_CapturadaCompletedEventHandler(ByVal sender As Object, ByVal e As Poliza_CapturadaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub Poliza_TransmitidaCompletedEventHandler(ByVal sender As Object, ByVal e As Poliza_TransmitidaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub Precios_TransmitidosCompletedEventHandler(ByVal sender As Object, ByVal e As Precios_TransmitidosCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub Proceso_PolizaCompletedEventHandler(ByVal sender As Object, ByVal e As Proceso_PolizaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub Proceso_Poliza_V2CompletedEventHandler(ByVal sender As Object, ByVal e As Proceso_Poliza_V2CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub Registro_Detalle_PolizaCompletedEventHandler(ByVal sender As Object, ByVal e As Registro_Detalle_PolizaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub Registro_Encabezado_PolizaCompletedEventHandler(ByVal sender As Object, ByVal e As Registro_Encabezado_PolizaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub Registro_Enlace_PolizaCompletedEventHandler(ByVal sender As Object, ByVal e As Registro_Enlace_PolizaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub Registro_VentaCombustibleCompletedEventHandler(ByVal sender As Object, ByVal e As Registro_VentaCombustibleCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub Reporte_PolizaCompletedEventHandler(ByVal sender As Object, ByVal e As Reporte_PolizaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub Suma_FacturaValesCompletedEventHandler(ByVal sender As Object, ByVal e As Suma_FacturaValesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub TicketConsumoCompletedEventHandler(ByVal sender As Object, ByVal e As TicketConsumoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub TiposCuentasCompletedEventHandler(ByVal sender As Object, ByVal e As TiposCuentasCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub Transaccion_Acualiza_DatosCompletedEventHandler(ByVal sender As Object, ByVal e As Transaccion_Acualiza_DatosCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub Transaccion_bitTransmitido_a_ceroCompletedEventHandler(ByVal sender As Object, ByVal e As Transaccion_bitTransmitido_a_ceroCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub qrySIO8EXVT4120_Sel_Rep_Facturas03CompletedEventHandler(ByVal sender As Object, ByVal e As qrySIO8EXVT4120_Sel_Rep_Facturas03CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub qrySIO8_App_CapturaNotasCompletedEventHandler(ByVal sender As Object, ByVal e As qrySIO8_App_CapturaNotasCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub qrySIO8_App_CapturaNotas_EliminarCompletedEventHandler(ByVal sender As Object, ByVal e As qrySIO8_App_CapturaNotas_EliminarCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub qrySIO8_App_ConsumosValesCompletedEventHandler(ByVal sender As Object, ByVal e As qrySIO8_App_ConsumosValesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub qrySIO8_EXVT4130_Sel_Rep_ValesDetCompletedEventHandler(ByVal sender As Object, ByVal e As qrySIO8_EXVT4130_Sel_Rep_ValesDetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub qrySIO8_Rep_ListadoNotasCondensadoCompletedEventHandler(ByVal sender As Object, ByVal e As qrySIO8_Rep_ListadoNotasCondensadoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub qrySIO8_Sel_ValesxDevengarCompletedEventHandler(ByVal sender As Object, ByVal e As qrySIO8_Sel_ValesxDevengarCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub qrySIO8_Upd_ValesxDevengarCompletedEventHandler(ByVal sender As Object, ByVal e As qrySIO8_Upd_ValesxDevengarCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub qrySIO8_VentasA30_APPCompletedEventHandler(ByVal sender As Object, ByVal e As qrySIO8_VentasA30_APPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub qrySIO8_VentasA30_APP_ActCompletedEventHandler(ByVal sender As Object, ByVal e As qrySIO8_VentasA30_APP_ActCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub sp_Envio_Pendientes_1CompletedEventHandler(ByVal sender As Object, ByVal e As sp_Envio_Pendientes_1CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub sp_Envio_Pendientes_2CompletedEventHandler(ByVal sender As Object, ByVal e As sp_Envio_Pendientes_2CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub sp_InsertaTransaccJob_APP_UGSQLCompletedEventHandler(ByVal sender As Object, ByVal e As sp_InsertaTransaccJob_APP_UGSQLCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub sp_InsertaTransaccJob_UGSQL_APPCompletedEventHandler(ByVal sender As Object, ByVal e As sp_InsertaTransaccJob_UGSQL_APPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub sp_InsertaTransaccionesPerdidas_APPCompletedEventHandler(ByVal sender As Object, ByVal e As sp_InsertaTransaccionesPerdidas_APPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub sp_TransaccionesPendientes_UPDATECompletedEventHandler(ByVal sender As Object, ByVal e As sp_TransaccionesPendientes_UPDATECompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub sp_Transacciones_que_no_han_viajadoCompletedEventHandler(ByVal sender As Object, ByVal e As sp_Transacciones_que_no_han_viajadoCompletedEventArgs)
End Namespace

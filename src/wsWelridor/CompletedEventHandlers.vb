Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsWelridor
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub ClaseEstadoCuentaCompletedEventHandler(ByVal sender As Object, ByVal e As ClaseEstadoCuentaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub Importar_EdoCuentaCompletedEventHandler(ByVal sender As Object, ByVal e As Importar_EdoCuentaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub qryEXCC2020_ConsultaEmpresasCompletedEventHandler(ByVal sender As Object, ByVal e As qryEXCC2020_ConsultaEmpresasCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub qryEXCC2020_ConsultaEstatusCompletedEventHandler(ByVal sender As Object, ByVal e As qryEXCC2020_ConsultaEstatusCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub qryEXCC2020_ConsultaFilialCompletedEventHandler(ByVal sender As Object, ByVal e As qryEXCC2020_ConsultaFilialCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub qryEXCC2020_ConsultaNotasCompletedEventHandler(ByVal sender As Object, ByVal e As qryEXCC2020_ConsultaNotasCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub qryEXCC2020_ConsultaTipoNotaCompletedEventHandler(ByVal sender As Object, ByVal e As qryEXCC2020_ConsultaTipoNotaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub qryEXCC2020_ConsultaclienteCompletedEventHandler(ByVal sender As Object, ByVal e As qryEXCC2020_ConsultaclienteCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub qryEXCC2020_ConsultaclienteXNombreCompletedEventHandler(ByVal sender As Object, ByVal e As qryEXCC2020_ConsultaclienteXNombreCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub qryEXCC2020_EliminaDetalleCompletedEventHandler(ByVal sender As Object, ByVal e As qryEXCC2020_EliminaDetalleCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub qryEXCC2020_FacturasEncCompletedEventHandler(ByVal sender As Object, ByVal e As qryEXCC2020_FacturasEncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub qryEXCC2020_GuardaDetalleCompletedEventHandler(ByVal sender As Object, ByVal e As qryEXCC2020_GuardaDetalleCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub qryEXCC2020_GuardaEncabezadoCompletedEventHandler(ByVal sender As Object, ByVal e As qryEXCC2020_GuardaEncabezadoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub qryEXCC2020_GuardaMovimientosDetalleCompletedEventHandler(ByVal sender As Object, ByVal e As qryEXCC2020_GuardaMovimientosDetalleCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub qryEXCC2020_Layout_NotasCredCompletedEventHandler(ByVal sender As Object, ByVal e As qryEXCC2020_Layout_NotasCredCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub qryEXCC2020_LetraFolioCompletedEventHandler(ByVal sender As Object, ByVal e As qryEXCC2020_LetraFolioCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub qryEXCC2020_LetraFolio_NotaCreditoCompletedEventHandler(ByVal sender As Object, ByVal e As qryEXCC2020_LetraFolio_NotaCreditoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub qryEXCC2020_UpdateMovimientosDetalleCompletedEventHandler(ByVal sender As Object, ByVal e As qryEXCC2020_UpdateMovimientosDetalleCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub qryEXCC2020_ValidacionRegistroCompletedEventHandler(ByVal sender As Object, ByVal e As qryEXCC2020_ValidacionRegistroCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub qryEXCC2130_Sel_PolizaCompletedEventHandler(ByVal sender As Object, ByVal e As qryEXCC2130_Sel_PolizaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub qryEXCC2130_Upd_RevisaTotalesEncCompletedEventHandler(ByVal sender As Object, ByVal e As qryEXCC2130_Upd_RevisaTotalesEncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub qryEXCC4040_Sel_Rep_Antiguedad_CtesDetCompletedEventHandler(ByVal sender As Object, ByVal e As qryEXCC4040_Sel_Rep_Antiguedad_CtesDetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub qryEXCC4040_Sel_Rep_Antiguedad_Ctes_CCompletedEventHandler(ByVal sender As Object, ByVal e As qryEXCC4040_Sel_Rep_Antiguedad_Ctes_CCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub qryEXVT2130_App_PolizasDetalleCompletedEventHandler(ByVal sender As Object, ByVal e As qryEXVT2130_App_PolizasDetalleCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub qryEXVT2130_App_PolizasEncCompletedEventHandler(ByVal sender As Object, ByVal e As qryEXVT2130_App_PolizasEncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub qryEXVT2135_Sel_PolizaCompletedEventHandler(ByVal sender As Object, ByVal e As qryEXVT2135_Sel_PolizaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub qrySIO_App_CargaPolizasExternasCompletedEventHandler(ByVal sender As Object, ByVal e As qrySIO_App_CargaPolizasExternasCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub qrySIO_App_CargaPolizasExternas_CobranzaCompletedEventHandler(ByVal sender As Object, ByVal e As qrySIO_App_CargaPolizasExternas_CobranzaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub qry_Conciliacion_diaCompletedEventHandler(ByVal sender As Object, ByVal e As qry_Conciliacion_diaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub qry_Conciliacion_dia_V2CompletedEventHandler(ByVal sender As Object, ByVal e As qry_Conciliacion_dia_V2CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub qry_Guardar_ConciliacionCompletedEventHandler(ByVal sender As Object, ByVal e As qry_Guardar_ConciliacionCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub qry_Guardar_Conciliacion_DetalleCompletedEventHandler(ByVal sender As Object, ByVal e As qry_Guardar_Conciliacion_DetalleCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub qry_Monitoreo_MovimientosCompletedEventHandler(ByVal sender As Object, ByVal e As qry_Monitoreo_MovimientosCompletedEventArgs)
End Namespace

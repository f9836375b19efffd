' Operations of the services' stand-in (see Programa.vb) for the Conciliaciones and C-Vales
' screens: the voucher (PV) policy lines of PolizaLinea, the policies captured (PolizaCapturada),
' the bank statement (MovimientoBanco) and the reconciliations saved (Conciliacion and
' ConciliacionDetalle). A detail with a charge links the policy line whose intMovimiento it
' carries; a detail with a credit links the statement movement of that intIDMovimiento.
Imports System.Globalization

Partial Public Class Welridor

    ''' <summary>
    ''' The voucher policy lines of the station and day, then the deposits of the account on that
    ''' day (or in the statement range, when one is sent) filtered by reference, folio and amount,
    ''' then a TOTALES row. ligado = 1 leaves out what is already linked.
    ''' </summary>
    Public Shared Function qry_Conciliacion_dia_V2(ByVal intestacion As String, ByVal intempresa As Integer, ByVal fecha As Date, ByVal cuenta As String, ByVal referencia As String, ByVal ligado As Integer, ByVal filtro_monto As String, ByVal fecha_inicio_edo_cuenta As String, ByVal fecha_fin_edo_cuenta As String, ByVal folio As String) As wsWelridor.clsqry_Conciliacion_dia()
        Dim respuesta As New List(Of wsWelridor.clsqry_Conciliacion_dia)
        Dim desde As String = Format(fecha, "yyyy-MM-dd")
        Dim hasta As String = desde
        If fecha_inicio_edo_cuenta <> "" Then
            desde = fecha_inicio_edo_cuenta
            hasta = fecha_fin_edo_cuenta
        End If
        If desde > hasta Then
            respuesta.Add(New wsWelridor.clsqry_Conciliacion_dia With {.strEstacion = "ERROR", .strCuenta = "La fecha inicial del estado de cuenta es mayor a la final!", .descripcion = "", .referencia = ""})
            Return respuesta.ToArray
        End If

        For Each l As DataRow In Filas("PolizaLinea", Function(f) f("intEstacion") = intestacion And f("Fecha") = Format(fecha, "yyyy-MM-dd") And f("Tipo") = "PV")
            Dim id As Integer = If(l("intMovimiento").ToString = "", 0, CInt(l("intMovimiento")))
            Dim ligada As Boolean = id <> 0 AndAlso EstaLigado("MontoCargo", id)
            If ligado = 1 And ligada Then Continue For
            respuesta.Add(New wsWelridor.clsqry_Conciliacion_dia With {.strEstacion = intestacion, .datFecha = fecha, .strCuenta = l("CuentaContable"),
                      .debe = Importe(l("Debe")), .haber = Importe(l("Haber")), .montoMovimiento = Importe(l("Debe")) + Importe(l("Haber")),
                      .descripcion = l("Descripcion"), .referencia = l("Referencia"), .intmovimiento = id, .intEstatus = If(ligada, 99, 0)})
        Next

        For Each m As DataRow In Filas("MovimientoBanco", Function(f) f("Cuenta") = cuenta And Importe(f("Depositos")) > 0 And
                                           f("Fecha_Operacion") >= desde And f("Fecha_Operacion") <= hasta And
                                           f("Referencia").ToString.Contains(referencia) And (folio = "" Or f("Movimiento") = folio) And
                                           (filtro_monto = "" OrElse Importe(f("Depositos")) = Importe(filtro_monto)))
            Dim ligada As Boolean = EstaLigado("MontoAbono", CInt(m("intIDMovimiento")))
            If ligado = 1 And ligada Then Continue For
            respuesta.Add(New wsWelridor.clsqry_Conciliacion_dia With {.strEstacion = intestacion, .datFecha = FechaDato(m("Fecha_Operacion")), .strCuenta = m("Cuenta"),
                      .haber = Importe(m("Depositos")), .montoMovimiento = Importe(m("Depositos")), .Folio = CInt(m("Movimiento")),
                      .descripcion = m("Descripcion"), .referencia = m("Referencia"), .intmovimiento = CInt(m("intIDMovimiento")), .intEstatus = If(ligada, 99, 0)})
        Next

        If respuesta.Count > 0 Then
            respuesta.Add(New wsWelridor.clsqry_Conciliacion_dia With {.strEstacion = intestacion, .datFecha = fecha, .strCuenta = "TOTALES",
                      .debe = respuesta.Sum(Function(f) f.debe), .haber = respuesta.Sum(Function(f) f.haber), .descripcion = "", .referencia = ""})
        End If
        Return respuesta.ToArray
    End Function

    ''' <summary>
    ''' Every movement of the bank statement, in the order imported.
    ''' </summary>
    Public Shared Function qry_Monitoreo_Movimientos() As wsWelridor.clsMonitoreoMovimientos()
        Return Filas("MovimientoBanco").Select(Function(m) New wsWelridor.clsMonitoreoMovimientos With {
            .Movimiento = CInt(m("intIDMovimiento")), .Cuenta = m("Cuenta"), .FechaOperacion = FechaDato(m("Fecha_Operacion")), .Descripcion = m("Descripcion"),
            .Descripcion_Detallada = m("Descripcion_Detallada"), .Depositos = Importe(m("Depositos")), .Retiros = Importe(m("Retiros"))}).ToArray
    End Function

    ''' <summary>
    ''' Adds the statement lines not imported before (same account and bank movement number) to
    ''' the statement. Dates come as dd/MM/yyyy.
    ''' </summary>
    Public Shared Function Importar_EdoCuenta(ByVal maquina As String, ByVal usuario As String, ByVal EstadoCuenta() As wsWelridor.clsEstado_Cuenta) As String
        Dim movimientos As DataTable = Datos.Tables("MovimientoBanco")
        Dim nuevos As Integer = 0
        For Each e As wsWelridor.clsEstado_Cuenta In EstadoCuenta
            If Filas("MovimientoBanco", Function(f) f("Cuenta") = e.Cuenta And f("Movimiento") = e.Movimiento).Count > 0 Then Continue For
            Dim m As DataRow = movimientos.NewRow
            m("intIDMovimiento") = movimientos.Rows.Count + 1
            m("Cuenta") = e.Cuenta
            m("Fecha_Operacion") = Format(Date.ParseExact(e.Fecha_Operacion, "dd/MM/yyyy", CultureInfo.InvariantCulture), "yyyy-MM-dd")
            m("Fecha") = Format(Date.ParseExact(e.Fecha, "dd/MM/yyyy", CultureInfo.InvariantCulture), "yyyy-MM-dd")
            m("Referencia") = e.Referencia
            m("Descripcion") = e.Descripcion
            m("Cod_Transaccion") = e.Cod_Transaccion
            m("Sucursal") = e.Sucursal
            m("Depositos") = Importe(e.Depositos).ToString(CultureInfo.InvariantCulture)
            m("Retiros") = Importe(e.Retiros).ToString(CultureInfo.InvariantCulture)
            m("Saldo") = e.Saldo
            m("Movimiento") = e.Movimiento
            m("Descripcion_Detallada") = e.Descripcion_Detallada
            movimientos.Rows.Add(m)
            nuevos += 1
        Next
        Return "Estado de cuenta importado: " & nuevos & " movimientos nuevos de " & EstadoCuenta.Length & "."
    End Function

    ''' <summary>
    ''' Saves a reconciliation header and answers its id.
    ''' </summary>
    Public Shared Function qry_Guardar_Conciliacion(ByVal strestacion As String, ByVal intActivo As Integer, ByVal maquina As String, ByVal usuario As String) As String
        Dim tabla As DataTable = Datos.Tables("Conciliacion")
        Dim id As Integer = tabla.Rows.Count + 1
        Dim c As DataRow = tabla.NewRow
        c("intID") = id
        c("strEstacion") = strestacion
        c("intActivo") = intActivo
        c("Maquina") = maquina
        c("Usuario") = usuario
        tabla.Rows.Add(c)
        Return CStr(id)
    End Function

    ''' <summary>
    ''' Links a policy line (charge) or a statement movement (credit) to the reconciliation intID.
    ''' </summary>
    Public Shared Function qry_Guardar_Conciliacion_Detalle(ByVal intID As Integer, ByVal montocargo As Decimal, ByVal montoabono As Decimal, ByVal strestacion As String, ByVal intMovimiento As Integer) As String
        Dim tabla As DataTable = Datos.Tables("ConciliacionDetalle")
        Dim d As DataRow = tabla.NewRow
        d("intID") = intID
        d("MontoCargo") = montocargo.ToString(CultureInfo.InvariantCulture)
        d("MontoAbono") = montoabono.ToString(CultureInfo.InvariantCulture)
        d("strEstacion") = strestacion
        d("intMovimiento") = intMovimiento
        tabla.Rows.Add(d)
        Return "OK"
    End Function

    ''' <summary>
    ''' Whether a saved detail with an amount in that column (MontoCargo or MontoAbono) links
    ''' intMovimiento.
    ''' </summary>
    Friend Shared Function EstaLigado(ByVal columna As String, ByVal intMovimiento As Integer) As Boolean
        Return Filas("ConciliacionDetalle", Function(d) CInt(d("intMovimiento")) = intMovimiento And Importe(d(columna)) > 0).Count > 0
    End Function

    Friend Shared Function Importe(ByVal texto As Object) As Decimal
        Return Decimal.Parse(texto.ToString, NumberStyles.Number, CultureInfo.InvariantCulture)
    End Function

    Friend Shared Function FechaDato(ByVal texto As Object) As Date
        Return Date.ParseExact(texto.ToString, "yyyy-MM-dd", CultureInfo.InvariantCulture)
    End Function
End Class

Partial Public Class Creditos

    ''' <summary>
    ''' Per policy captured of that type in the range (of the station, or of all when it is
    ''' empty): its amount (the charges of its lines) and how much of it is reconciled, then a
    ''' totals row with no station.
    ''' </summary>
    Public Shared Function Consulta_PolizasCapturadas_Conciliacion_V2(ByVal strEstacion As String, ByVal Poliza As String, ByVal Fecha_inicial As Date, ByVal Fecha_final As Date) As wsCreditos.clsPolizasCapturadas()
        Dim respuesta As New List(Of wsCreditos.clsPolizasCapturadas)
        For Each p As DataRow In Capturadas(strEstacion, Poliza, Fecha_inicial, Fecha_final)
            Dim lineas As List(Of DataRow) = LineasDe(p)
            respuesta.Add(New wsCreditos.clsPolizasCapturadas With {.Estacion = p("intEstacion"), .fecha = Welridor.FechaDato(p("Fecha")), .TipoPoliza = p("Tipo"),
                      .MontoPoliza = lineas.Sum(Function(l) Welridor.Importe(l("Debe"))), .Conciliado = ConciliadoDe(lineas)})
        Next
        If respuesta.Count > 0 Then
            respuesta.Add(New wsCreditos.clsPolizasCapturadas With {.Estacion = "", .fecha = Fecha_final, .TipoPoliza = "TOTALES",
                      .MontoPoliza = respuesta.Sum(Function(f) f.MontoPoliza), .Conciliado = respuesta.Sum(Function(f) f.Conciliado)})
        End If
        Return respuesta.ToArray
    End Function

    ''' <summary>
    ''' The rows of the Microsip import file of the fully reconciled policies in the range: a
    ''' "|1|F" row per policy (its date in TipoCuenta) followed by its lines, Movimiento 0 for a
    ''' charge and 1 for a credit.
    ''' </summary>
    Public Shared Function Consulta_PolizaVales_Microsip(ByVal strEstacion As String, ByVal Poliza As String, ByVal Fecha_inicial As Date, ByVal Fecha_final As Date) As wsCreditos.clsPolizasCapturadas()
        Dim respuesta As New List(Of wsCreditos.clsPolizasCapturadas)
        For Each p As DataRow In Capturadas(strEstacion, Poliza, Fecha_inicial, Fecha_final)
            Dim lineas As List(Of DataRow) = LineasDe(p)
            Dim monto As Decimal = lineas.Sum(Function(l) Welridor.Importe(l("Debe")))
            If monto = 0 Or ConciliadoDe(lineas) <> monto Then Continue For
            respuesta.Add(New wsCreditos.clsPolizasCapturadas With {.Cuenta = "|1|F", .Campo2 = p("Poliza"), .TipoCuenta = p("Fecha"), .Monto = Welridor.Texto(monto),
                      .Movimiento = "", .Concepto = "POLIZA DE VALES ESTACION " & p("intEstacion"), .Campo7 = p("intEstacion"), .Campo8 = ""})
            For Each l As DataRow In lineas
                Dim cargo As Boolean = Welridor.Importe(l("Debe")) > 0
                respuesta.Add(New wsCreditos.clsPolizasCapturadas With {.Cuenta = l("CuentaContable"), .Campo2 = l("Depto"), .TipoCuenta = l("Referencia"),
                          .Monto = If(cargo, l("Debe"), l("Haber")), .Movimiento = If(cargo, "0", "1"), .Concepto = l("Descripcion"), .Campo7 = "", .Campo8 = ""})
            Next
        Next
        Return respuesta.ToArray
    End Function

    Private Shared Function Capturadas(ByVal strEstacion As String, ByVal Poliza As String, ByVal Fecha_inicial As Date, ByVal Fecha_final As Date) As IEnumerable(Of DataRow)
        Return Filas("PolizaCapturada", Function(p) (strEstacion = "" Or p("intEstacion") = strEstacion) And p("Tipo") = Poliza.Trim And
                         p("Fecha") >= Format(Fecha_inicial, "yyyy-MM-dd") And p("Fecha") <= Format(Fecha_final, "yyyy-MM-dd")).
               OrderBy(Function(p) p("Fecha")).ThenBy(Function(p) CInt(p("intEstacion")))
    End Function

    Private Shared Function LineasDe(ByVal p As DataRow) As List(Of DataRow)
        Return Filas("PolizaLinea", Function(l) l("intEstacion") = p("intEstacion") And l("Fecha") = p("Fecha") And l("Tipo") = p("Tipo") And l("Poliza") = p("Poliza"))
    End Function

    ''' <summary>
    ''' The charges of these lines that saved reconciliations link.
    ''' </summary>
    Private Shared Function ConciliadoDe(ByVal lineas As List(Of DataRow)) As Decimal
        Return lineas.Where(Function(l) l("intMovimiento").ToString <> "" AndAlso Welridor.EstaLigado("MontoCargo", CInt(l("intMovimiento")))).
               Sum(Function(l) Welridor.Importe(l("Debe")))
    End Function
End Class

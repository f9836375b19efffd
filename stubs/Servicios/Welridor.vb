' Operations of the wsWelridor stand-in (see Programa.vb): each has the name and parameters of
' the proxy method of MellaLin.wsWelridor.Service1 that calls it.
Partial Public Class Welridor

    ''' <summary>
    ''' The customer of that number in the zone (none when it is not a number or not there).
    ''' </summary>
    Public Shared Function qryEXCC2020_Consultacliente(ByVal intzona As Integer, ByVal lngCliente As String) As wsWelridor.clsqryEXCC2020_Consultacliente()
        Return Filas("Cliente", Function(f) CInt(f("IntZona")) = intzona AndAlso IsNumeric(lngCliente) AndAlso Val(f("lngCliente")) = Val(lngCliente)).Select(AddressOf Cliente).ToArray
    End Function

    ''' <summary>
    ''' The customers of the zone whose name holds the text, in any case, by name.
    ''' </summary>
    Public Shared Function qryEXCC2020_ConsultaclienteXNombre(ByVal intzona As Integer, ByVal strNombre As String) As wsWelridor.clsqryEXCC2020_Consultacliente()
        Return Filas("Cliente", Function(f) CInt(f("IntZona")) = intzona AndAlso CStr(f("NombreCliente")).ToUpper.Contains(UCase(strNombre))).
            OrderBy(Function(f) f("NombreCliente")).Select(AddressOf Cliente).ToArray
    End Function

    Private Shared Function Cliente(ByVal f As DataRow) As wsWelridor.clsqryEXCC2020_Consultacliente
        Return New wsWelridor.clsqryEXCC2020_Consultacliente With {.lngCliente = CInt(f("lngCliente")), .NombreCliente = f("NombreCliente"), .TipoCte = f("TipoCte")}
    End Function

    ''' <summary>
    ''' Every company: the zone given is the user's, and the screen that asks (usrEXCC4360) turns
    ''' the company picked into the zone of its report, so the list spans the zones.
    ''' </summary>
    Public Shared Function qryEXCC2020_ConsultaEmpresas(ByVal intzona As Integer) As wsWelridor.clsEmpresas()
        Return Filas("Empresa").Select(Function(f) New wsWelridor.clsEmpresas With {.intEmpresa = CInt(f("NoEmpresa")), .Nombre = f("NombreEmpresa")}).ToArray
    End Function

    ''' <summary>
    ''' The customer statuses of the zone.
    ''' </summary>
    Public Shared Function qryEXCC2020_ConsultaEstatus(ByVal intzona As Integer) As wsWelridor.clsEstatus()
        Return Filas("Estatus", Function(f) CInt(f("IntZona")) = intzona).Select(Function(f) New wsWelridor.clsEstatus With {.intEstatus = CInt(f("intEstatus")), .Estatus = f("Estatus")}).ToArray
    End Function

    ''' <summary>
    ''' The day's ledger lines (PolizaLinea) of a station, of one type ("PC" collections, "PI" floor
    ''' sales, "PV" vouchers; the callers' " PC" has a leading space), between two dates, by date.
    ''' </summary>
    Private Shared Function Lineas(ByVal intestacion As Integer, ByVal tipo As String, ByVal fecha_inicial As Date, ByVal fecha_final As Date) As IEnumerable(Of DataRow)
        Return Filas("PolizaLinea", Function(f) CInt(f("intEstacion")) = intestacion AndAlso f("Tipo") = Trim(tipo) AndAlso
                                                FechaDato(f("Fecha")) >= fecha_inicial.Date AndAlso FechaDato(f("Fecha")) <= fecha_final.Date).OrderBy(Function(f) FechaDato(f("Fecha")))
    End Function

    Friend Shared Function Texto(ByVal importe As Decimal) As String
        Return importe.ToString("0.00", Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' A ledger line as the policy grids show it; intTipoCuenta is 0 for a Debe line, 1 for Haber.
    ''' </summary>
    Private Shared Function LineaPoliza(ByVal f As DataRow, ByVal fecha_final As Date, ByVal nombreEstacion As String, ByVal nombrePoliza As String) As wsWelridor.clsqryEXCC2130_Sel_Poliza
        Return New wsWelridor.clsqryEXCC2130_Sel_Poliza With {.datFecha = f("Fecha"), .datFecha_Final = Format(fecha_final, "yyyy-MM-dd"), .strTipopoliza = f("Tipo"),
            .strFolioPoliza = f("Poliza"), .Poliza = f("Poliza"), .strCuenta = f("CuentaContable"), .intTipoCuenta = If(Importe(f("Debe")) = 0, "1", "0"),
            .strDescripcion = f("Descripcion"), .strReferencia = f("Referencia"), .dblDebe = Importe(f("Debe")), .dblHaber = Importe(f("Haber")),
            .Departamento = f("Depto"), .strNombreEstacion = nombreEstacion, .strNombrePoliza = nombrePoliza}
    End Function

    ''' <summary>
    ''' The collections policy lines of a station between two dates.
    ''' </summary>
    Public Shared Function qryEXCC2130_Sel_Poliza(ByVal intzona As Integer, ByVal intempresa As Integer, ByVal intestacion As Integer, ByVal fecha_inicial As Date, ByVal fecha_final As Date, ByVal nombreEstacion As String) As wsWelridor.clsqryEXCC2130_Sel_Poliza()
        Return Lineas(intestacion, "PC", fecha_inicial, fecha_final).Select(Function(f) LineaPoliza(f, fecha_final, nombreEstacion, "POLIZA DE INGRESOS")).ToArray
    End Function

    ''' <summary>
    ''' The floor-sales or voucher policy lines of a station between two dates; the type is the one
    ''' named in strPoliza ("11 PI5": month, type, day).
    ''' </summary>
    Public Shared Function qryEXVT2135_Sel_Poliza(ByVal intzona As Integer, ByVal intempresa As Integer, ByVal intestacion As Integer, ByVal intPeriodo As Integer, ByVal strPoliza As String, ByVal fecha_inicial As Date, ByVal fecha_final As Date, ByVal TipoDePoliza As String, ByVal NombreEstacion As String) As wsWelridor.clsqryEXCC2130_Sel_Poliza()
        Return Lineas(intestacion, Mid(strPoliza, 4, 2), fecha_inicial, fecha_final).Select(Function(f) LineaPoliza(f, fecha_final, NombreEstacion, TipoDePoliza)).ToArray
    End Function

    ''' <summary>
    ''' The lines of a station's policies of one type between two dates, grouped by policy, as the
    ''' accounting system's import file takes them: date yyyyMMdd, the 13-digit account, the amount
    ''' and the entry type, 0 for Debe and 1 for Haber.
    ''' </summary>
    Public Shared Function qrySIO_App_CargaPolizasExternas(ByVal intzona As Integer, ByVal intestacion As Integer, ByVal strTipopoliza As String, ByVal fecha_inicial As Date, ByVal fecha_final As Date) As wsWelridor.clsqrySIO_App_CargaPolizasExternas()
        Return Lineas(intestacion, strTipopoliza, fecha_inicial, fecha_final).GroupBy(Function(f) f("Poliza")).SelectMany(Function(g) g).Select(Function(f) New wsWelridor.clsqrySIO_App_CargaPolizasExternas With {
            .TipoPoliza = f("Tipo"), .Poliza = f("Poliza"), .Fecha = Format(FechaDato(f("Fecha")), "yyyyMMdd"), .Cuentacontable = f("CuentaContable"),
            .Cantidad = Texto(Importe(f("Debe")) + Importe(f("Haber"))), .TipoAsiento = If(Importe(f("Debe")) = 0, "1", "0"),
            .Referencia = f("Referencia"), .Concepto = f("Descripcion"), .depto = f("Depto")}).ToArray
    End Function

    Public Shared Function qrySIO_App_CargaPolizasExternas_Cobranza(ByVal intzona As Integer, ByVal intestacion As Integer, ByVal strTipopoliza As String, ByVal fecha_inicial As Date, ByVal fecha_final As Date) As wsWelridor.clsqrySIO_App_CargaPolizasExternas()
        Return qrySIO_App_CargaPolizasExternas(intzona, intestacion, strTipopoliza, fecha_inicial, fecha_final)
    End Function

    ''' <summary>
    ''' The table of saved policy headers (PolizaEnc) or lines (PolizaDetalle), made on first use.
    ''' </summary>
    Private Shared Function Guardadas(ByVal tabla As String, ByVal ParamArray columnas As String()) As DataTable
        If Not Datos.Tables.Contains(tabla) Then
            Datos.Tables.Add(tabla)
            For Each columna As String In columnas
                Datos.Tables(tabla).Columns.Add(columna)
            Next
        End If
        Return Datos.Tables(tabla)
    End Function

    Private Shared Function Encabezados() As DataTable
        Return Guardadas("PolizaEnc", "intZona", "intEmpresa", "intEstacion", "intPeriodo", "bytMes", "strTipoPoliza", "strFoliopoliza", "strPoliza", "dtmFecha", "strDescripcion", "dblCargos", "dblAbonos", "strUsuarioAlta")
    End Function

    Private Shared Function Detalles() As DataTable
        Return Guardadas("PolizaDetalle", "intZona", "intEmpresa", "intEstacion", "intPeriodo", "bytMes", "intPartida", "strTipoPoliza", "strFoliopoliza", "strPoliza", "strCuenta", "strDescripcion", "strreferencia", "intCargo", "dblImporte", "dtmFecha")
    End Function

    ''' <summary>
    ''' A policy is a station's one of a type for a day: its header and its lines share these.
    ''' </summary>
    Private Shared Function MismaPoliza(ByVal f As DataRow, ByVal intEstacion As Integer, ByVal strTipoPoliza As String, ByVal dtmFecha As Date) As Boolean
        Return CInt(f("intEstacion")) = intEstacion AndAlso f("strTipoPoliza") = strTipoPoliza AndAlso FechaDato(f("dtmFecha")) = dtmFecha.Date
    End Function

    ''' <summary>
    ''' Saves a policy header. Saving a station's policy of that type and day again replaces it and
    ''' drops its earlier lines; ExisteRegistro tells whether there was one.
    ''' </summary>
    Public Shared Function qryEXVT2130_App_PolizasEnc(ByVal intZona As Integer, ByVal intEmpresa As Integer, ByVal intEstacion As Integer, ByVal intPeriodo As Integer, ByVal bytMes As Integer, ByVal strTipoPoliza As String, ByVal strFoliopoliza As String, ByVal strPoliza As String, ByVal dtmFecha As Date, ByVal strDescripcion As String, ByVal dblCargos As Decimal, ByVal dblAbonos As Decimal, ByVal strUsuarioAlta As String) As wsWelridor.clsqryEXCC2020_ValidacionRegistro()
        Dim previas As List(Of DataRow) = Encabezados.Rows.Cast(Of DataRow).Concat(Detalles.Rows.Cast(Of DataRow)).Where(Function(f) MismaPoliza(f, intEstacion, strTipoPoliza, dtmFecha)).ToList
        For Each f As DataRow In previas
            f.Table.Rows.Remove(f)
        Next
        Encabezados.Rows.Add(intZona, intEmpresa, intEstacion, intPeriodo, bytMes, strTipoPoliza, strFoliopoliza, strPoliza, Format(dtmFecha, "yyyy-MM-dd"), strDescripcion, Texto(dblCargos), Texto(dblAbonos), strUsuarioAlta)
        Return {New wsWelridor.clsqryEXCC2020_ValidacionRegistro With {.ExisteRegistro = If(previas.Count > 0, 1, 0)}}
    End Function

    ''' <summary>
    ''' Saves a policy line; intCargo 0 is a Debe amount, 1 a Haber amount.
    ''' </summary>
    Public Shared Function qryEXVT2130_App_PolizasDetalle(ByVal intZona As Integer, ByVal intEmpresa As Integer, ByVal intEstacion As Integer, ByVal intPeriodo As Integer, ByVal bytMes As Integer, ByVal intPartida As Integer, ByVal strTipoPoliza As String, ByVal strFoliopoliza As String, ByVal strPoliza As String, ByVal strCuenta As String, ByVal strDescripcion As String, ByVal strreferencia As String, ByVal intCargo As Integer, ByVal dblImporte As Decimal, ByVal dtmFecha As Date) As wsWelridor.clsqryEXCC2020_ValidacionRegistro()
        Detalles.Rows.Add(intZona, intEmpresa, intEstacion, intPeriodo, bytMes, intPartida, strTipoPoliza, strFoliopoliza, strPoliza, strCuenta, strDescripcion, strreferencia, intCargo, Texto(dblImporte), Format(dtmFecha, "yyyy-MM-dd"))
        Return {New wsWelridor.clsqryEXCC2020_ValidacionRegistro With {.ExisteRegistro = 0}}
    End Function

    ''' <summary>
    ''' Sets the Cargos and Abonos of the zone's policy headers of that month to the sums of their
    ''' lines; ExisteRegistro is how many headers it revised.
    ''' </summary>
    Public Shared Function qryEXCC2130_Upd_RevisaTotalesEnc(ByVal intZona As Integer, ByVal intPeriodo As Integer, ByVal bytMes As Integer) As wsWelridor.clsqryEXCC2020_ValidacionRegistro()
        Dim revisados As Integer = 0
        For Each enc As DataRow In Encabezados.Rows.Cast(Of DataRow).Where(Function(f) CInt(f("intZona")) = intZona AndAlso FechaDato(f("dtmFecha")).Year = intPeriodo AndAlso FechaDato(f("dtmFecha")).Month = bytMes)
            Dim lineas As List(Of DataRow) = Detalles.Rows.Cast(Of DataRow).Where(Function(d) MismaPoliza(d, enc("intEstacion"), enc("strTipoPoliza"), FechaDato(enc("dtmFecha")))).ToList
            enc("dblCargos") = Texto(lineas.Where(Function(d) d("intCargo") = "0").Sum(Function(d) Importe(d("dblImporte"))))
            enc("dblAbonos") = Texto(lineas.Where(Function(d) d("intCargo") = "1").Sum(Function(d) Importe(d("dblImporte"))))
            revisados += 1
        Next
        Return {New wsWelridor.clsqryEXCC2020_ValidacionRegistro With {.ExisteRegistro = revisados}}
    End Function

    ''' <summary>
    ''' The open invoices of the zone's customers (of one status and one customer, 0 for all) at the
    ''' cut date, each with its days overdue and its balance in the bucket they fall in: not yet
    ''' due, up to DiasVence days overdue, up to twice that, beyond. Incluir keeps all (1), the
    ''' overdue (2), those more than DiasVence (3) or twice DiasVence (4) days overdue.
    ''' </summary>
    Private Shared Function Antiguedad(ByVal intzona As Integer, ByVal intEstatus As Integer, ByVal lngCliente As Integer, ByVal FechaCorte As String, ByVal DiasVence As Integer, ByVal Incluir As Integer) As List(Of wsWelridor.qryEXCC4040_Sel_Rep_Antiguedad_CtesDet)
        Dim corte As Date = CDate(FechaCorte).Date
        Dim minimo As Integer = {Integer.MinValue, 0, DiasVence, 2 * DiasVence}(Incluir - 1)
        Dim facturas As New List(Of wsWelridor.qryEXCC4040_Sel_Rep_Antiguedad_CtesDet)
        For Each cte As DataRow In Filas("Cliente", Function(c) CInt(c("IntZona")) = intzona AndAlso (intEstatus = 0 OrElse CInt(c("intEstatus")) = intEstatus) AndAlso (lngCliente = 0 OrElse CInt(c("lngCliente")) = lngCliente))
            For Each fac As DataRow In Filas("Factura", Function(f) f("lngCliente") = cte("lngCliente") AndAlso FechaDato(f("Fecha")) <= corte AndAlso Importe(f("Saldo")) > 0)
                Dim atraso As Integer = (corte - FechaDato(fac("Vence"))).Days
                If atraso <= minimo Then Continue For
                Dim saldo As Decimal = Importe(fac("Saldo"))
                facturas.Add(New wsWelridor.qryEXCC4040_Sel_Rep_Antiguedad_CtesDet With {
                    .TipoFac = fac("LetraFolio"), .dblFactura = fac("Factura"), .Folio = fac("LetraFolio") & fac("Factura"), .intEstacion = CInt(fac("intEstacion")),
                    .strNombre = Filas("Estacion", Function(e) e("ID") = fac("intEstacion")).First()("NOMBRE"), .lngCliente = CInt(cte("lngCliente")), .strNomcliente = cte("NombreCliente"),
                    .Fecha = FechaDato(fac("Fecha")), .Vence = FechaDato(fac("Vence")), .atraso = atraso, .Total = saldo,
                    .porVencer = If(atraso <= 0, saldo, 0), .Vencido7 = If(atraso > 0 AndAlso atraso <= DiasVence, saldo, 0),
                    .Vencido14 = If(atraso > DiasVence AndAlso atraso <= 2 * DiasVence, saldo, 0), .VencidoMas15 = If(atraso > 2 * DiasVence, saldo, 0)})
            Next
        Next
        Return facturas
    End Function

    ''' <summary>
    ''' One customer's open invoices at the cut date by due date, carrying the statement's heading.
    ''' </summary>
    Public Shared Function qryEXCC4040_Sel_Rep_Antiguedad_CtesDet(ByVal intzona As Integer, ByVal intTipo As Integer, ByVal intTipo2 As Integer, ByVal intEstatus As Integer, ByVal lngCliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal intEmpresa As Integer, ByVal intEstacion As Integer, ByVal FechaCorte As String, ByVal intOrden As Integer, ByVal DiasVence As Integer, ByVal Incluir As Integer, ByVal fecha_corte_estado_cuenta As Date, ByVal dias_periodo As String, ByVal incluir_tipo As String, ByVal fecha_generacion As String) As wsWelridor.qryEXCC4040_Sel_Rep_Antiguedad_CtesDet()
        Dim facturas As List(Of wsWelridor.qryEXCC4040_Sel_Rep_Antiguedad_CtesDet) = Antiguedad(intzona, intEstatus, lngCliente, FechaCorte, DiasVence, Incluir)
        For Each fac As wsWelridor.qryEXCC4040_Sel_Rep_Antiguedad_CtesDet In facturas
            fac.fecha_corte_estado_cuenta = fecha_corte_estado_cuenta
            fac.dias_pediodo = dias_periodo
            fac.incluir_tipo = incluir_tipo
            fac.Fecha_generacion = fecha_generacion
        Next
        Return facturas.OrderBy(Function(f) f.Vence).ToArray
    End Function

    ''' <summary>
    ''' The customers' aging at the cut date, one row each with the bucket sums, their mail
    ''' addresses and signatures; ordered by name (intOrden 1), number (2) or balance, largest
    ''' first (3).
    ''' </summary>
    Public Shared Function qryEXCC4040_Sel_Rep_Antiguedad_Ctes_C(ByVal intzona As Integer, ByVal intTipo As Integer, ByVal intTipo2 As Integer, ByVal intEstatus As Integer, ByVal lngCliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal intEmpresa As Integer, ByVal intEstacion As Integer, ByVal FechaCorte As String, ByVal intOrden As Integer, ByVal DiasVence As Integer, ByVal Incluir As Integer, ByVal nombre_zona As String) As wsWelridor.clsqryEXCC4040_Sel_Rep_Antiguedad_Ctes_C()
        Dim clientes As New List(Of wsWelridor.clsqryEXCC4040_Sel_Rep_Antiguedad_Ctes_C)
        For Each grupo In Antiguedad(intzona, intEstatus, lngCliente, FechaCorte, DiasVence, Incluir).GroupBy(Function(f) f.lngCliente)
            Dim cte As DataRow = Filas("Cliente", Function(c) CInt(c("lngCliente")) = grupo.Key).First
            clientes.Add(New wsWelridor.clsqryEXCC4040_Sel_Rep_Antiguedad_Ctes_C With {
                .lngcliente = grupo.Key, .strNomCliente = cte("NombreCliente"), .CorreoCliente1 = cte("Correo1"), .CorreoCliente2 = cte("Correo2"),
                .CorreoCreditosGALNODOR = cte("CorreoCreditos"), .Firma1 = cte("Firma1"), .Firma2 = cte("Firma2"), .Firma3 = cte("Firma3"),
                .strNomEstatus = Filas("Estatus", Function(e) e("IntZona") = cte("IntZona") AndAlso e("intEstatus") = cte("intEstatus")).First()("Estatus"), .nombre_zona = nombre_zona,
                .porVencer = grupo.Sum(Function(f) f.porVencer), .Vencido7 = grupo.Sum(Function(f) f.Vencido7), .Vencido14 = grupo.Sum(Function(f) f.Vencido14),
                .VencidoMas15 = grupo.Sum(Function(f) f.VencidoMas15), .Total = grupo.Sum(Function(f) f.Total)})
        Next
        Select Case intOrden
            Case 1 : Return clientes.OrderBy(Function(c) c.strNomCliente).ToArray
            Case 2 : Return clientes.OrderBy(Function(c) CInt(c.lngcliente)).ToArray
            Case Else : Return clientes.OrderByDescending(Function(c) c.Total).ToArray
        End Select
    End Function
End Class

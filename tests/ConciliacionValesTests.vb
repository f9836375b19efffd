''' <summary>
''' C-Vales, reached from Conciliaciones' "Vales": the voucher policy lines of a station and day
''' beside the deposits of the statement, its filters, the import of a statement file and the
''' linking of the rows ticked.
''' </summary>
Public Class ConciliacionValesTests

    Private Shared Function Abrir(ByVal s As Sesion, ByVal dia As Date) As usrConciliacionVales
        ' The voucher screen is reached only through Conciliaciones' Vales button.
        s.Opcion("Conciliaciones")
        s.Boton("Vales")
        Dim v As usrConciliacionVales = s.Pantalla(Of usrConciliacionVales)()
        ' SelectedValue is set as the string "102", matching the values the station list holds.
        v.cboEstaciones.SelectedValue = "102"
        ' Setting the day reloads the grid, so callers read it right after Abrir.
        v.dtFechaInicial.Value = dia
        Return v
    End Function

    Private Shared Function Columna(ByVal v As usrConciliacionVales, ByVal nombre As String) As String()
        ' The last value is the TOTALES row; the grid reloads, so each call reads what is shown
        ' now.
        Return v.dgResultados.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(nombre).Value)).ToArray
    End Function

    ''' <summary>A cell of the row double-clicked (its click, then the double click), as the user ticks it.</summary>
    Private Shared Sub Marcar(ByVal v As usrConciliacionVales, ByVal fila As Integer)
        ' The double-click acts on the current cell, so the row's FECHA cell is made current
        ' first.
        v.dgResultados.CurrentCell = v.dgResultados.Rows(fila).Cells("FECHA")
        ' A click is raised before the double click, the order a real double-click produces.
        v.dgResultados.GetType.GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(v.dgResultados, {EventArgs.Empty})
        ' The double click ticks the row's LIGAR box, which Conciliar then links.
        v.dgResultados.GetType.GetMethod("OnCellDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(v.dgResultados, {New DataGridViewCellEventArgs(v.dgResultados.CurrentCell.ColumnIndex, fila)})
    End Sub

    ''' <summary>A click on the LIGAR box of the row.</summary>
    Private Shared Sub Pulsar(ByVal v As usrConciliacionVales, ByVal fila As Integer)
        ' The LIGAR cell is made current because the handler toggles the current row's box.
        v.dgResultados.CurrentCell = v.dgResultados.Rows(fila).Cells("LIGAR")
        ' The event names column 0 whatever LIGAR's index is; each call flips the box, as the
        ' assertions after the two calls show.
        v.dgResultados.GetType.GetMethod("OnCellContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(v.dgResultados, {New DataGridViewCellEventArgs(0, fila)})
    End Sub

    Private Shared Sub Enter(ByVal caja As TextBox, ByVal texto As String)
        caja.Text = texto
        ' The amount filter is applied only on Enter, not as the text changes.
        caja.GetType.GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(caja, {New KeyEventArgs(Keys.Enter)})
    End Sub

    <Fact>
    Public Sub ConciliarLigaLasFilasMarcadasCuandoElDebeYElHaberCuadran()
        Using s As New Sesion("usuarioa")
            ' On 21 Nov, station 102 has three policy lines, one statement deposit and the totals
            ' row.
            Dim v As usrConciliacionVales = Abrir(s, #11/21/2026#)
            Assert.Equal({"1130001000102", "4010001000102", "2160001000102", "0125091377", "TOTALES"}, Columna(v, "CUENTA"))
            Assert.Equal({"VALES 21/11", "VALES 21/11", "VALES 21/11", "102 VALES 21NOV", ""}, Columna(v, "REFERENCIA"))
            Pulsar(v, 3)
            Assert.True(v.dgResultados.Rows(3).Cells("LIGAR").Value)
            Pulsar(v, 3)
            Assert.False(v.dgResultados.Rows(3).Cells("LIGAR").Value)
            ' Nothing is ticked yet, so this gives the first message.
            s.Boton("Conciliar")
            Marcar(v, 0)
            ' Only the policy line is ticked, so Debe and Haber differ and nothing is linked.
            s.Boton("Conciliar")
            Assert.Equal({"No hay registros seleccionados!", "Existe diferencia entre el debe y haber"}, s.Mensajes)
            Assert.Equal({"0", "0", "0", "0", "0"}, Columna(v, "intEstatus"))

            ' With the deposit ticked as well, the two sides balance, and both rows get intEstatus
            ' 99.
            Marcar(v, 3)
            s.Boton("Conciliar")
            Assert.Equal({"99", "0", "0", "99", "0"}, Columna(v, "intEstatus"))
            Assert.True(v.dgResultados.Rows(0).Cells("LIGAR").Value)
            Assert.True(v.dgResultados.Rows(3).Cells("LIGAR").Value)
            ' The not-conciliated filter hides the rows marked 99, leaving the two unlinked lines
            ' and TOTALES.
            v.chkNoconciliados.Checked = True
            Assert.Equal({"4010001000102", "2160001000102", "TOTALES"}, Columna(v, "CUENTA"))

            s.Boton("Cerrar")
            Dim c As usrConciliaciones = s.Pantalla(Of usrConciliaciones)()
            c.dtFecha.Value = #11/21/2026#
            c.dtFecha2.Value = #11/21/2026#
            c.cboEstaciones.SelectedValue = "102"
            c.btnBuscar.PerformClick()
            ' FormatNumber follows the current culture, as the grid's figure does, so the
            ' comparison holds under any locale.
            Assert.Equal(FormatNumber(2300, 2), c.dgResultados.Rows(0).Cells("CONCILIADO").Value)
            Assert.Equal("[[Click aqui para obtener las polizas]]", c.Label3.Text)
        End Using
    End Sub

    <Fact>
    Public Sub LosFiltrosDeFechaMontoYEstadoDeCuenta()
        Using s As New Sesion("usuarioa")
            Dim v As usrConciliacionVales = Abrir(s, #11/23/2026#)
            ' Folio "0" rows are the policy lines and totals; only statement deposits carry a
            ' folio.
            Assert.Equal({"880105", "880106"}, Columna(v, "FOLIO").Where(Function(f) f <> "0"))
            Enter(v.txtMonto, "800")
            Assert.Equal({"880106"}, Columna(v, "FOLIO").Where(Function(f) f <> "0"))
            ' Text that is not a number clears the grid's DataSource and reports an invalid
            ' filter.
            Enter(v.txtMonto, "ochocientos")
            Assert.Equal({"Filtro por Monto Invalido!"}, s.Mensajes)
            Assert.Null(v.dgResultados.DataSource)

            Enter(v.txtMonto, "")
            ' A statement range ending before it starts empties the grid and shows the reason in
            ' the status label.
            v.dtFechafinCuenta.Value = #11/21/2026#
            Assert.Equal("La fecha inicial del estado de cuenta es mayor a la final!", v.lblEstatus.Text)
            Assert.Equal(0, v.dgResultados.RowCount)
            ' Once the range is valid, the deposits of 20–21 Nov show instead of those of the day
            ' picked.
            v.dtFechainicioCuenta.Value = #11/20/2026#
            Assert.Equal({"880101", "880102"}, Columna(v, "FOLIO").Where(Function(f) f <> "0"))

            ' The screen accepts only days up to yesterday, so Today empties the grid.
            v.dtFechaInicial.Value = Today
            Assert.Equal("No puede procesar una fecha superior al dia de ayer!", v.lblEstatus.Text)
            Assert.Equal(0, v.dgResultados.RowCount)
        End Using
    End Sub

    <Fact>
    Public Sub ImportarEstadoDeCuentaLoMuestraEnElDiaYEnElSeguimiento()
        Dim archivo As String = IO.Path.GetFullPath("edocta_0125091377.txt")
        ' The file is pipe-separated with a header line, one deposit and one withdrawal.
        IO.File.WriteAllLines(archivo, {"Cuenta|Fecha Operacion|Fecha|Referencia|Descripcion|Cod|Sucursal|Depositos|Retiros|Saldo|Movimiento|Detalle",
                                        "0125091377|22/11/2026|22/11/2026|102 VALES 22NOV|DEPOSITO EN EFECTIVO|DEP|0125|1200.00|0.00|55915.00|880201|DEPOSITO VALES 22NOV",
                                        "0125091377|22/11/2026|22/11/2026|IVA COMISION|IVA POR COMISION|COM|0125|0.00|5.60|55909.40|880202|IVA COMISION MENSUAL"})
        ' The .csv file is rejected for its extension before it is read.
        Dim otro As String = IO.Path.ChangeExtension(archivo, "csv")
        IO.File.WriteAllText(otro, "")
        Dim vacio As String = IO.Path.GetFullPath("edocta_vacio.txt")
        ' An empty .txt passes the extension check but fails during import, giving the third
        ' message.
        IO.File.WriteAllText(vacio, "")
        Using s As New Sesion("usuarioa")
            Dim v As usrConciliacionVales = Abrir(s, #11/22/2026#)
            Assert.Equal({"1130001000102", "4010001000102", "2160001000102", "TOTALES"}, Columna(v, "CUENTA"))
            s.Responder(Sub(f) Sesion.ElegirArchivo(f, otro))
            s.Boton("Importar EC")
            s.Responder(Sub(f) Sesion.ElegirArchivo(f, archivo))
            s.Boton("Importar EC")
            Assert.Equal({"Archivo invalido! " & vbCr & "Seleccione el archivo Extensión txt!", "Estado de cuenta importado: 2 movimientos nuevos de 2."}, s.Mensajes)
            s.Responder(Sub(f) Sesion.ElegirArchivo(f, vacio))
            s.Boton("Importar EC")
            Assert.StartsWith("Ha ocurrido el siguiente error al importar el archivo: ", s.Mensajes(2))

            ' The day is moved away and back so the grid reloads with the imported movements.
            v.dtFechaInicial.Value = #11/21/2026#
            v.dtFechaInicial.Value = #11/22/2026#
            ' Only the deposit shows in the voucher grid; the commission withdrawal does not.
            Assert.Equal({"880201"}, Columna(v, "FOLIO").Where(Function(f) f <> "0"))
            s.Boton("Cerrar")
            Dim c As usrConciliaciones = s.Pantalla(Of usrConciliaciones)()
            c.btnTodasEstaciones.PerformClick()
            Dim detalles As String() = c.dgResultados.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("DETALLADA").Value)).ToArray
            ' The imported movements come last in the listing for every station, with their
            ' Detalle text in DETALLADA.
            Assert.Equal({"DEPOSITO VALES 22NOV", "IVA COMISION MENSUAL"}, detalles.Skip(detalles.Length - 2))
        End Using
    End Sub
End Class

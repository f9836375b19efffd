''' <summary>
''' The deposits dialog, frmDepositos, as Poliza-Piso ("Dep V.Vales") and C-Vales ("Depositos")
''' open it. The stand-in's deposits of station 102 in March 2025 are listed; captures go to
''' station 201 on 2025-04-10.
''' </summary>
Public Class DepositosTests

    <Fact>
    Public Sub AbreDesdePolizaPisoYDesdeCValesConLasEstacionesDeLaVentanaPrincipal()
        Using s As New Sesion("usuarioa")
            Dim vistas As New List(Of String)
            ' Opened for today, the first station has no deposits: empty grid, zero sums.
            Dim ver = Sub(d As frmDepositos) vistas.Add(String.Join(",", d.cboEstaciones.Items.Cast(Of DataRowView).Select(Function(r) r("NOMBRE"))) & "|" &
                                                        d.dgResultados.RowCount & "|" & String.Join(",", Sumas(d).Values))
            ' Atender registers the handler before the button opens the dialog. Each dialog
            ' therefore runs the handler and is closed.
            s.Opcion("Poliza-Piso")
            Atender(s, ver)
            s.Boton("Dep V.Vales")
            ' The same dialog is reached a second way, through the Vales button of Conciliaciones,
            ' with the same handler.
            s.Opcion("Conciliaciones")
            s.Boton("Vales")
            Atender(s, ver)
            s.Boton("Depositos")

            ' Three stations, no rows and seven zero sums, so the sums grid holds seven kinds.
            ' Both entries must match, so both paths give the same view.
            Dim esperada As String = "ESTACION CENTRO,ESTACION NORTE,ESTACION PUERTO|0|" & String.Join(",", Enumerable.Repeat(FormatNumber(0, 2), 7))
            Assert.Equal({esperada, esperada}, vistas)
        End Using
    End Sub

    <Fact>
    Public Sub ListaLosDepositosDeUnaEstacionEntreDosFechasConLasSumasDeCadaTipo()
        Using s As New Sesion("usuarioa")
            Dim folios As New List(Of String)
            Dim porTipo As New Dictionary(Of String, String)
            s.Opcion("Poliza-Piso")
            ' The dialog is reachable only inside the handler, so every setting and reading
            ' happens there before Atender closes it.
            Atender(s, Sub(d)
                           d.cboEstaciones.SelectedValue = "102"
                           d.dtFecha.Value = #3/1/2025#
                           d.dtFecha2.Value = #3/15/2025#
                           Pulsar(d, "Consultar")
                           folios = d.dgResultados.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("FOLIO").Value)).ToList
                           porTipo = Sumas(d)
                       End Sub)
            s.Boton("Dep V.Vales")

            ' Station 101's deposit and the one of 2025-03-31 are left out.
            Assert.Equal({"1", "2", "3"}, folios)
            ' Each kind's sum is read as the grid shows it, formatted with two decimals. A kind
            ' with no deposits still has a row, showing zero.
            Assert.Equal(FormatNumber(17000, 2), porTipo("CHEQUE BTE"))
            Assert.Equal(FormatNumber(8500.5, 2), porTipo("EFECTIVO"))
            Assert.Equal(FormatNumber(0, 2), porTipo("TRANSFERENCIA"))
        End Using
    End Sub

    <Fact>
    Public Sub CapturaUnDepositoYLoMuestraEnElListado()
        Using s As New Sesion("usuarioa")
            Dim antes, despues As Decimal
            Dim listado As String = ""
            s.Opcion("Conciliaciones")
            s.Boton("Vales")
            Atender(s, Sub(d)
                           d.cboEstaciones.SelectedValue = "201"
                           d.dtFecha.Value = #4/10/2025#
                           d.dtFecha2.Value = #4/10/2025#
                           Pulsar(d, "Consultar")
                           ' The transfer sum is taken before saving, so the check below measures
                           ' only the new deposit.
                           antes = CDec(Sumas(d)("TRANSFERENCIA"))
                           d.cboTipoDeposito.SelectedItem = "TRANSFERENCIA"
                           d.dtFechaDeposito.Value = #4/10/2025#
                           d.txtConcepto.Text = "VALES PUERTO"
                           d.txtImporte.Text = "1234.50"
                           d.txtObservacion.Text = "PRUEBA"
                           d.txtFolioTransferencia.Text = "TR-77"
                           d.txtCuentaOrigen.Text = "0099887766"
                           d.txtBanco.Text = "HSBC"
                           ' Saving adds the deposit to the grid. The test assumes it lands in the
                           ' last row.
                           Pulsar(d, "Guardar")
                           Dim ultima As DataGridViewRow = d.dgResultados.Rows(d.dgResultados.RowCount - 1)
                           ' The first cell is skipped, so the expected text starts at the
                           ' deposit's kind.
                           listado = String.Join("|", ultima.Cells.Cast(Of DataGridViewCell).Skip(1).Select(Function(c) c.Value))
                           despues = CDec(Sumas(d)("TRANSFERENCIA"))
                       End Sub)
            s.Boton("Depositos")

            Assert.Contains(s.Mensajes, Function(m) m.StartsWith("Deposito capturado! Folio "))
            ' The date and amount are built with ToShortDateString and FormatNumber, so the
            ' expectation follows the current culture as the grid does.
            Assert.Equal("TRANSFERENCIA|" & #4/10/2025#.ToShortDateString & "|VALES PUERTO|" & FormatNumber(1234.5, 2) & "|PRUEBA|TR-77|0099887766|HSBC", listado)
            ' The transfer sum must grow by exactly the captured amount.
            Assert.Equal(1234.5D, despues - antes)
        End Using
    End Sub

    <Fact>
    Public Sub NoCapturaUnImporteQueNoEsNumero()
        Using s As New Sesion("usuarioa")
            Dim antes, despues As Integer
            s.Opcion("Poliza-Piso")
            Atender(s, Sub(d)
                           d.cboEstaciones.SelectedValue = "201"
                           d.dtFecha.Value = #4/10/2025#
                           d.dtFecha2.Value = #4/10/2025#
                           d.dtFechaDeposito.Value = #4/10/2025#
                           Pulsar(d, "Consultar")
                           antes = d.dgResultados.RowCount
                           ' A non-numeric amount must be refused with "Importe Invalido!".
                           d.txtImporte.Text = "mil"
                           Pulsar(d, "Guardar")
                           ' The grid is queried again after the refused save, so the count
                           ' compares fresh results.
                           Pulsar(d, "Consultar")
                           despues = d.dgResultados.RowCount
                       End Sub)
            s.Boton("Dep V.Vales")

            Assert.Contains("Importe Invalido!", s.Mensajes)
            Assert.Equal(antes, despues)
        End Using
    End Sub

    ''' <summary>
    ''' The next dialog is handed to accion and then closed.
    ''' </summary>
    Private Shared Sub Atender(ByVal s As Sesion, ByVal accion As Action(Of frmDepositos))
        ' Finally closes the dialog even when the action throws, so a failing assertion inside
        ' does not leave it open.
        s.Responder(Sub(f)
                        Try
                            accion(f)
                        Finally
                            f.Close()
                        End Try
                    End Sub)
    End Sub

    ''' <summary>The button of that text on the dialog's bar, pressed.</summary>
    Private Shared Sub Pulsar(ByVal d As frmDepositos, ByVal texto As String)
        ' First throws if the bar has no button with that text.
        Sesion.Controles(d.BarraMenu).OfType(Of Button).First(Function(b) b.Text = texto).PerformClick()
    End Sub

    ''' <summary>The sums the dialog shows, by kind.</summary>
    Private Shared Function Sumas(ByVal d As frmDepositos) As Dictionary(Of String, String)
        ' ToDictionary throws if two rows share a kind. The values are the grid's formatted
        ' strings, so callers convert them with CDec.
        Return d.dgSumas.Rows.Cast(Of DataGridViewRow).ToDictionary(Function(r) CStr(r.Cells("TIPO").Value), Function(r) CStr(r.Cells("SUMA").Value))
    End Function
End Class

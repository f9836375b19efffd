''' <summary>
''' Notas-Credito: a credit note of station 201 (zone 2, letter NCB) against client 2001's invoice
''' C-704, its checks, its saving and the download of earlier notes from the portal.
''' </summary>
Public Class NotasCreditoTests

    ''' <summary>
    ''' Station 201 is selected right after the screen opens, and every test here relies on it.
    ''' </summary>
    Private Shared Function Abrir(ByVal s As Sesion) As usrEXCC2020
        s.Opcion("Notas-Credito")
        Dim n As usrEXCC2020 = s.Pantalla(Of usrEXCC2020)()
        n.cboEstaciones.SelectedValue = "201"
        Return n
    End Function

    ''' <summary>A complete note, as left by the catalogs and typed by the user.</summary>
    Private Shared Sub Capturar(ByVal n As usrEXCC2020)
        n.txtCliente.Text = "2001"
        n.txtFilial.Text = "1"
        n.txtSucursal.Text = "10"
        n.txtTipoNota.Text = "1"
        n.txtFactura.Text = "704"
        ' Payment form index 2 requires at least four digits of account, as the validation test
        ' shows. Index 0 passes without them.
        n.cboFormaPago.SelectedIndex = 2
        n.txtCuentaPago.Text = "4321"
        n.txtConcepto.Text = "BONIFICACION"
        n.dtpFecha.Value = #12/10/2026#
        ' The detail cells read as quantity, an unnamed second value, the price and a tax percent.
        ' Here that is 1 × 100 plus 16%, for 116.
        n.dgDetalle.Rows.Add("1", "7", "100", "16")
    End Sub

    ''' <summary>The catalog's row whose column holds that value, clicked.</summary>
    Private Shared Sub Clic(ByVal f As Form, ByVal columna As String, ByVal valor As String)
        ' DirectCast throws if the dialog is not a catalog, and First throws if no row holds the
        ' value. The cell is made current before the protected OnCellContentClick is invoked, so
        ' the column and row in the event args name that same cell.
        Dim dg As DataGridView = DirectCast(f, frmCatalogo).dgResultados
        Dim fila As DataGridViewRow = dg.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(columna).Value) = valor)
        dg.CurrentCell = fila.Cells(columna)
        dg.GetType.GetMethod("OnCellContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(dg, {New DataGridViewCellEventArgs(fila.Cells(columna).ColumnIndex, fila.Index)})
    End Sub

    Private Shared Function Pagado(ByVal factura As String) As Decimal
        ' Reads the first returned row's paid amount for the invoice, as a Decimal. Indexing (0)
        ' throws if the service returns no row.
        Return CDec(ws.qryEXCC2020_FacturasEnc(2, "C", factura, 2001, 0, 0)(0).dblMontoSaldado)
    End Function

    <Fact>
    Public Sub NuevoLimpiaLaCapturaYMuestraElSiguienteFolio()
        Using s As New Sesion("usuarioa")
            Dim n As usrEXCC2020 = Abrir(s)
            Capturar(n)
            s.Boton("Nuevo")
            Assert.Equal("", n.txtCliente.Text & n.txtFactura.Text & n.txtConcepto.Text)
            Assert.Equal(-1, n.cboFormaPago.SelectedIndex)
            ' The new-row placeholder is excluded, so zero means no detail rows remain.
            Assert.Equal(0, n.dgDetalle.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
            ' The next folio is the highest stored note number plus one. For example, a maximum of
            ' 5 shows NCB-6.
            Dim ultima As Integer = ws.qryEXCC2020_ConsultaNotas(2, "0", "NCB", "").Max(Function(x) CInt(x.dblNota))
            Assert.Equal("NCB-" & ultima + 1, n.lblFolioNota.Text)
            Assert.Empty(s.Mensajes)
        End Using
    End Sub

    <Fact>
    Public Sub FacturarGuardaLaNotaYLaAplicaAlSaldoDeLaFactura()
        Using s As New Sesion("usuarioa")
            Dim n As usrEXCC2020 = Abrir(s)
            ' Nuevo assigns the folio, which is kept to check the success message and look up the
            ' saved note.
            s.Boton("Nuevo")
            Dim folio As String = n.lblFolioNota.Text
            s.Responder(Sub(f)
                            DirectCast(f, frmCatalogo).txtDescripcion.Text = "PESQUERA"
                            ' Enter is sent through the protected OnKeyDown to filter the catalog
                            ' by the typed name. The client is then clicked.
                            f.GetType.GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {New KeyEventArgs(Keys.Enter)})
                            Clic(f, "Numero", "2001")
                        End Sub)
            n.btnCliente.PerformClick()
            s.Responder(Sub(f) Clic(f, "Departamento", "FLOTILLA"))
            n.btnFilial.PerformClick()
            s.Responder(Sub(f) Clic(f, "TipoNota", "DEVOLUCION"))
            n.btnTipoNota.PerformClick()
            ' The sucursal number and name are filled even though no catalog was opened for them.
            Assert.Equal("2001 PESQUERA DEL PUERTO 2 FLOTILLA 11 MUELLE 2 DEVOLUCION",
                         String.Join(" ", n.txtCliente.Text, n.txtNombreCliente.Text, n.txtFilial.Text, n.txtNombreFilial.Text, n.txtSucursal.Text, n.txtNombreSucursal.Text, n.txtTipoNota.Text, n.txtNombreTipoNota.Text))
            n.txtFactura.Text = "704"
            n.cboFormaPago.SelectedIndex = 0
            n.txtConcepto.Text = "DEVOLUCION DE ACEITE"
            n.dtpFecha.Value = #12/10/2026#
            n.dgDetalle.Rows.Add("2", "15", "250.50", "16")
            n.dgDetalle.Rows.Add("1", "16", "99", "0")
            Dim antes As Decimal = Pagado("704")
            s.Boton("Facturar")
            Assert.Equal({"Proceso Existoso!  Documento generado " & folio}, s.Mensajes)
            ' The total is 2 × 250.50 = 501.00, plus 16% = 581.16, plus 1 × 99 at 0% = 99.00,
            ' which gives 680.16. That amount is added to the invoice's paid amount.
            Assert.Equal(antes + 680.16D, Pagado("704"))
            ' The number after the dash is looked up, and Single requires exactly one stored note.
            Dim nota = ws.qryEXCC2020_ConsultaNotas(2, "2001", "NCB", folio.Split("-"c)(1)).Single
            Assert.Equal("680.16", nota.dblMontoNota)
            ' After a successful save, the client and folio are cleared.
            Assert.Equal("", n.txtCliente.Text & n.lblFolioNota.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CadaValidacionDetieneFacturarConSuMensaje()
        Using s As New Sesion("usuarioa")
            Dim n As usrEXCC2020 = Abrir(s)
            Capturar(n)
            ' Messages are cleared on each call, so each result holds only that attempt's
            ' messages. Joining them with " | " makes any extra message visible.
            Dim Facturar = Function() As String
                               s.Mensajes.Clear()
                               s.Boton("Facturar")
                               Return String.Join(" | ", s.Mensajes)
                           End Function
            ' A bound combo takes the first -1 as its first entry.
            n.cboEstaciones.SelectedIndex = -1
            n.cboEstaciones.SelectedIndex = -1
            ' Each step fixes the previous failure so the next check is reached. The sequence pins
            ' the order of the validations.
            Assert.Equal("Favor de seleccionar una estacion correcta!", Facturar())
            n.cboEstaciones.SelectedValue = "201"
            n.cboFormaPago.SelectedIndex = -1
            Assert.Equal("Favor de seleccionar la forma de pago!", Facturar())
            n.cboFormaPago.SelectedIndex = 2
            n.txtCuentaPago.Text = "12"
            Assert.Equal("Favor de capturar al menos los ultimos 4 digitos de la cuenta de pago!", Facturar())
            n.cboFormaPago.SelectedIndex = 0
            n.txtFactura.Text = "999"
            Assert.Equal("No existe la factura C-999 del cliente!", Facturar())
            n.txtFactura.Text = "704"
            n.dgDetalle.Rows.Add("1", "7", "", "16")
            ' Partida 2 is the second row, the one added with an empty price.
            Assert.Equal("Favor de revisar la partida 2 del detalle!", Facturar())
            n.dgDetalle.Rows.Clear()
            Assert.Equal("Favor de capturar el detalle de la nota!", Facturar())
            n.dgDetalle.Rows.Add("1", "7", "10000", "16")
            ' 1 × 10000 plus 16% is 11600, which exceeds the invoice's balance.
            Assert.Equal("El total de la nota excede el saldo de la factura!", Facturar())
            n.dgDetalle.Rows(0).Cells("Precio").Value = "100"
            ' Every field now passes, but this test has not pressed Nuevo, so there is no folio
            ' yet.
            Assert.Equal("Favor de dar Nuevo para obtener el folio de la nota!", Facturar())

            ' Another station's user saves the folio shown first.
            s.Boton("Nuevo")
            Capturar(n)
            ' The folio on screen is intFolioNota + 1, as the expected message shows.
            Dim folio As Integer = n.intFolioNota + 1
            ' Saving a header directly through the service under the shown folio makes the form's
            ' folio clash.
            ws.qryEXCC2020_GuardaEncabezado(2, folio, 201, 2001, 10, 1, 704, #12/10/2026#, 1, "OTRA CAJA", 100, 16, 116, "CIENTO DIECISEIS PESOS 00/100 M.N.", "usuariob", "CAJA2", 0, "C", "")
            Assert.Equal("La nota NCB-" & folio & " ya existe, favor de dar Nuevo!", Facturar())

            s.Boton("Nuevo")
            Capturar(n)
            n.dtpFecha.Value = #11/30/2026#
            Dim antes As Decimal = Pagado("704")
            Assert.Equal("La fecha de la nota no puede ser menor a la fecha de la factura!", Facturar())
            ' The refused note was not stored, and the check below shows the invoice's balance is
            ' unchanged.
            Assert.Empty(ws.qryEXCC2020_ConsultaNotas(2, "2001", "NCB", CStr(n.intFolioNota + 1)))
            Assert.Equal(antes, Pagado("704"))
        End Using
    End Sub

    <Fact>
    Public Sub UnaNotaAnteriorSeDescargaYSeAbreSoloSiYaSeGenero()
        Dim pdf As String = "C:\GalnodorSystem\Temporales\NCB1.pdf"
        ' Deleting the PDF first ensures the later check sees a file written in this run.
        IO.File.Delete(pdf)
        Using s As New Sesion("usuarioa")
            Dim n As usrEXCC2020 = Abrir(s)
            s.Boton("Nuevo")
            Dim notas As String() = {}
            s.Responder(Sub(f)
                            notas = DirectCast(f, frmCatalogo).dgResultados.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("LF").Value) & "-" & CStr(r.Cells("NOTA").Value)).ToArray
                            ' Clicking note 1 downloads its files. Clicking note 2 shows the
                            ' message asserted below.
                            Clic(f, "NOTA", "1")
                            Clic(f, "NOTA", "2")
                            f.Close()
                        End Sub)
            n.btnNotas.PerformClick()
            Assert.Equal({"NCB-1", "NCB-2"}, notas.Take(2))
            ' Only note 2 produces a message.
            Assert.Equal({"No se ha generado aun la nota de Credito en Konesh (99)"}, s.Mensajes)
        End Using
        ' The PDF is checked after the session is disposed. Its content must start with the PDF
        ' signature.
        Assert.StartsWith("%PDF", IO.File.ReadAllText(pdf))
        Assert.Contains("UUID=""6F1C2A9E-3B4D-4E5F-8A7B-1C2D3E4F5A6B""", IO.File.ReadAllText("C:\GalnodorSystem\Temporales\NCB1.xml"))
        Dim abierto As Boolean = False
        ' Polls up to 50 × 100 ms, about five seconds, because the opener's line may be written
        ' after the click returns.
        For i As Integer = 1 To 50
            abierto = IO.File.Exists("abiertos.txt") AndAlso IO.File.ReadAllLines("abiertos.txt").Any(Function(l) l.StartsWith("explorer.exe ") AndAlso l.EndsWith("NCB1.pdf"))
            If abierto Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Assert.True(abierto)
    End Sub
End Class

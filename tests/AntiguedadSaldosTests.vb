''' <summary>
''' Antigüedad de Saldos (usrEXCC4360 and frmCatalogo): the customer, company and status picked
''' from the catalog, the aging grid at a cut date, the statements mailed from it and the zone and
''' customer reports.
''' </summary>
Public Class AntiguedadSaldosTests

    ''' <summary>
    ''' Holds the exception thrown inside the catalog's callback. Atender stores it there because
    ''' the callback runs on the form's loop, and Generar rethrows it once the modal call has
    ''' returned. xUnit makes a new instance for each test, so a failure never carries over to
    ''' another test.
    ''' </summary>
    Private Fallo As Exception

    ''' <summary>
    ''' Raises a control's event the way the framework would, by invoking its protected On... method
    ''' by name. Tests use this for events that have no public trigger, or where PerformClick would
    ''' do nothing.
    ''' </summary>
    Private Shared Sub Pulsar(ByVal control As Object, ByVal metodo As String, ByVal argumento As EventArgs)
        ' If no method has that name, GetMethod returns Nothing and the Invoke call fails with a
        ' NullReferenceException.
        control.GetType.GetMethod(metodo, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {argumento})
    End Sub

    ''' <summary>The id typed into the box and the box left.</summary>
    Private Shared Sub Teclear(ByVal caja As TextBox, ByVal texto As String)
        ' The screen looks the id up only when the box loses focus, so setting Text alone would
        ' change nothing.
        caja.Text = texto
        Pulsar(caja, "OnLostFocus", EventArgs.Empty)
    End Sub

    ''' <summary>The name typed into the catalog's search box and Enter pressed.</summary>
    Private Shared Sub Buscar(ByVal f As Form, ByVal texto As String)
        ' The cast fails with an InvalidCastException if the modal window is not the catalog.
        CType(f, frmCatalogo).txtDescripcion.Text = texto
        ' Enter is raised on the form, not on the text box; the catalog runs its search from its
        ' own KeyDown.
        Pulsar(f, "OnKeyDown", New KeyEventArgs(Keys.Enter))
    End Sub

    ''' <summary>A cell of that row of the catalog's grid clicked (or double-clicked).</summary>
    Private Shared Sub Elegir(ByVal f As Form, ByVal fila As Integer, Optional ByVal metodo As String = "OnCellContentClick")
        Dim dg As DataGridView = CType(f, frmCatalogo).dgResultados
        ' A hidden column's cell cannot become the current cell, so the first visible cell of the
        ' row is used.
        Dim celda As DataGridViewCell = dg.Rows(fila).Cells.Cast(Of DataGridViewCell).First(Function(c) c.Visible)
        dg.CurrentCell = celda
        ' The event carries that cell's column index and the row, so the handler reads the same
        ' cell the grid has current.
        Pulsar(dg, metodo, New DataGridViewCellEventArgs(celda.ColumnIndex, fila))
    End Sub

    Private Shared Function Columna(ByVal c As frmCatalogo, ByVal nombre As String) As String()
        ' Gives one value per grid row, in display order, including any totals row the catalog
        ' adds.
        Return c.dgResultados.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(nombre).Value)).ToArray
    End Function

    Private Shared Function Botones(ByVal c As frmCatalogo) As List(Of Button)
        ' The close button "X" is left out. Single() at the callers then needs exactly one action
        ' button: Enviar for usuarioa, Imprimir for jlopez.
        Return Sesion.Controles(c.BarraMenu).OfType(Of Button).Where(Function(b) b.Text <> "X").ToList
    End Function

    ''' <summary>
    ''' The aging catalog answered from its own loop, as the user works in it, and then closed.
    ''' </summary>
    Private Sub Atender(ByVal s As Sesion, ByVal accion As Action(Of frmCatalogo))
        ' BeginInvoke queues the work on the catalog's own message loop. It runs after the modal
        ' window is up and its grid is filled, not before ShowDialog starts.
        s.Responder(Sub(f) f.BeginInvoke(Sub()
                                             Try
                                                 accion(CType(f, frmCatalogo))
                                             Catch ex As Exception
                                                 ' A failure is kept rather than rethrown, so that it
                                                 ' reaches the test through Generar instead of
                                                 ' escaping on the form's loop.
                                                 Fallo = ex
                                             Finally
                                                 ' The catalog is closed even on failure, so the
                                                 ' modal call returns and the test does not hang.
                                                 f.Close()
                                             End Try
                                         End Sub))
    End Sub

    ''' <summary>The rows of the report that the next modal window hosts, then closed.</summary>
    Private Shared Sub Reporte(ByVal s As Sesion, ByVal filas As List(Of String), ByVal columna As String)
        s.Responder(Sub(f)
                        ' Single() fails if the window hosts no report viewer or more than one.
                        ' Rows are read from the viewer's data in the report's order.
                        filas.AddRange(f.Controls.OfType(Of RG.Reports.frmViewer).Single.Datos.Rows.Cast(Of DataRow).Select(Function(r) CStr(r(columna))))
                        f.Close()
                    End Sub)
    End Sub

    ''' <summary>Generar pressed; a failure inside the catalog fails the test.</summary>
    Private Sub Generar(ByVal s As Sesion)
        s.Boton("Generar")
        ' The stored failure is wrapped, keeping its original stack as the inner exception.
        If Fallo IsNot Nothing Then Throw New Exception("En el catálogo", Fallo)
    End Sub

    <Fact>
    Public Sub ElCatalogoDevuelveElClienteLaEmpresaYElEstatusElegidos()
        Using s As New Sesion("usuarioa")
            s.Opcion("Antigüedad Saldos")
            Dim a As usrEXCC4360 = s.Pantalla(Of usrEXCC4360)()
            ' 1002 exists in the zone, so leaving the box fills in the customer's name.
            Teclear(a.txtIDDelCliente, "1002")
            Assert.Equal("FLETES RAPIDOS DEL NORTE", a.txtNombreCliente.Text)
            ' 2001 is not a customer of the zone, so the screen resets the box to 0 with "T O D O
            ' S". It also shows "Cliente No existe", the only message this test expects.
            Teclear(a.txtIDDelCliente, "2001")
            Assert.Equal({"0", "T O D O S"}, {a.txtIDDelCliente.Text, a.txtNombreCliente.Text})

            ' Matches come back ordered by name, so row 0 of the "loma" search is CONSTRUCTORA LA
            ' LOMA.
            s.Responder(Sub(f)
                            Buscar(f, "loma")
                            Elegir(f, 0)
                        End Sub)
            a.btnDelcliente.PerformClick()
            Assert.Equal({"1003", "CONSTRUCTORA LA LOMA"}, {a.txtIDDelCliente.Text, a.txtNombreCliente.Text})
            ' Row 1 of the "del" search is the second match in name order, 1001 TRANSPORTES DEL
            ' VALLE.
            s.Responder(Sub(f)
                            Buscar(f, "del")
                            Elegir(f, 1)
                        End Sub)
            a.btnAlcliente.PerformClick()
            Assert.Equal({"1001", "TRANSPORTES DEL VALLE"}, {a.txtIDAlCliente.Text, a.txtNombreAlCliente.Text})
            s.Responder(Sub(f) Elegir(f, 1))
            a.btnEstatus.PerformClick()
            Assert.Equal({"2", "SUSPENDIDO"}, {a.txtIDEstatus.Text, a.txtNombreEstatus.Text})
            ' Picking a company clears the status and the first customer back to 0, as the
            ' assertion below checks.
            s.Responder(Sub(f) Elegir(f, 0))
            a.btnEmpresa.PerformClick()
            Assert.Equal({"15", "COMPAÑIA ALFA", "0", "T O D O S", "0"}, {a.txtIDEmpresa.Text, a.txtNombreEmpresa.Text, a.txtIDEstatus.Text, a.txtNombreEstatus.Text, a.txtIDDelCliente.Text})
            Assert.Equal({"Cliente No existe"}, s.Mensajes)
        End Using
    End Sub

    <Fact>
    Public Sub GenerarMuestraLaAntiguedadYEnviarMandaElEstadoDeCuentaDeLaFilaMarcada()
        Dim clientes As String() = Nothing, totales As String() = Nothing, barra As String() = Nothing
        Dim detalle As New List(Of String)
        ' Mail files already in the folder are noted here, so that only the one this test sends is
        ' read afterwards.
        Dim previos As String() = IO.Directory.GetFiles("correo/new")
        Using s As New Sesion("usuarioa")
            s.Opcion("Antigüedad Saldos")
            ' The aging is computed at this cut date; the bucket sums checked below depend on it.
            s.Pantalla(Of usrEXCC4360)().dtFechaCorte.Value = #11/30/2026#
            ' The catalog's callback is registered before the report's. The report window opens
            ' from inside the catalog while its callback is still running, so responders must be
            ' queued in the order the windows open.
            Atender(s, Sub(c)
                           clientes = Columna(c, "CTE")
                           ' Row 2 is customer 1002: 640.00 in the first overdue bucket plus
                           ' 1,200.00 in the second gives the 1,840.00 total.
                           totales = {Columna(c, "PORVENCER")(2), Columna(c, "VENCIDO7")(2), Columna(c, "VENCIDO14")(2), Columna(c, "VENCIDO+15")(2), Columna(c, "TOTAL")(2)}
                           barra = Botones(c).Select(Function(b) b.Text).ToArray
                           ' Ticking ENVIO on row 2 marks only customer 1002, so the send below
                           ' makes one mail.
                           c.dgResultados.Rows(2).Cells("ENVIO").Value = True
                           Botones(c).Single.PerformClick()
                           ' Double-clicking row 1, customer 1003, opens that customer's detail
                           ' report. Its folios come back by due date, B602 before A503.
                           Elegir(c, 1, "OnCellContentDoubleClick")
                       End Sub)
            Reporte(s, detalle, "Folio")
            Generar(s)
            Assert.Equal({"1001", "1003", "1002"}, clientes)
            Assert.Equal({"0.00", "640.00", "1,200.00", "0.00", "1,840.00"}, totales)
            Assert.Equal({"Enviar"}, barra)
            Assert.Equal({"B602", "A503"}, detalle)
            Assert.Equal({"Se realizaron 1 envios de estados de cuenta!"}, s.Mensajes)
        End Using
        ' Single() requires exactly one new mail file since the test began.
        Dim correo As String = IO.Directory.GetFiles("correo/new").Except(previos).Select(Function(f) IO.File.ReadAllText(f)).Single
        ' The mail goes to the customer's address and to the zone's credit address together.
        Assert.Contains("To: cliente1002@example.com, creditos.zona1@example.com", correo)
        Assert.Contains("1002-FLETES RAPIDOS DEL NORTE.pdf", correo)
        Assert.Contains("application/pdf", correo)
        Assert.Contains("ENVIO DE ESTADO DE CUENTA", correo)
    End Sub

    ''' <summary>
    ''' jlopez gets Imprimir in place of Enviar. The main window lists Antigüedad Saldos for him but
    ''' disabled, and nothing else shows the screen, so he can't reach it as the code stands: the
    ''' test raises the entry's click as the list would, from the state of his own process (no
    ''' company picked), and the zone comes from the status catalog as the screen sets it.
    ''' </summary>
    <Fact>
    Public Sub JlopezImprimeElReporteDeLaZona()
        Dim barra As String() = Nothing
        Dim zona As New List(Of String)
        ' jlopez's own process would start with no company picked; the test sets the same state
        ' here.
        Variables.intEmpresa = 0
        Using s As New Sesion("jlopez")
            Dim opcion As Button = s.Opciones.Single(Function(b) b.Text = "Antigüedad Saldos")
            Assert.False(opcion.Enabled)
            ' OnClick is invoked directly because the entry is disabled, and a disabled button
            ' does not raise Click from PerformClick.
            Pulsar(opcion, "OnClick", EventArgs.Empty)
            Dim a As usrEXCC4360 = s.Pantalla(Of usrEXCC4360)()
            Assert.True(a.Visible)
            ' The zone of the report comes from the status picked in the catalog, as the screen
            ' sets it.
            s.Responder(Sub(f) Elegir(f, 0))
            a.btnEstatus.PerformClick()
            a.dtFechaCorte.Value = #11/30/2026#
            Atender(s, Sub(c)
                           barra = Botones(c).Select(Function(b) b.Text).ToArray
                           Botones(c).Single.PerformClick()
                       End Sub)
            Reporte(s, zona, "strNomCliente")
            Generar(s)
        End Using
        Assert.Equal({"Imprimir"}, barra)
        Assert.Equal({"TRANSPORTES DEL VALLE", "FLETES RAPIDOS DEL NORTE"}, zona)
    End Sub

    <Fact>
    Public Sub ReabrirQuitaElEstatusIncluirOrdenYEmpresaFiltranYDosMarcasSeDescartan()
        Dim vencidos As String() = Nothing, puerto As String() = Nothing, color As Color
        Using s As New Sesion("usuarioa")
            s.Opcion("Antigüedad Saldos")
            Dim a As usrEXCC4360 = s.Pantalla(Of usrEXCC4360)()
            ' A status is picked, then the option is opened again. Reopening clears that status,
            ' so it does not filter the runs below.
            s.Responder(Sub(f) Elegir(f, 1))
            a.btnEstatus.PerformClick()
            s.Opcion("Antigüedad Saldos")
            a.dtFechaCorte.Value = #11/30/2026#
            ' A last customer lower than the first is refused with a message before the catalog
            ' opens, so no responder is needed and s.Boton is used instead of Generar.
            a.txtIDDelCliente.Text = "1003"
            a.txtIDAlCliente.Text = "1002"
            s.Boton("Generar")
            a.txtIDDelCliente.Text = "0"
            a.txtIDAlCliente.Text = "999999"
            ' The fourth Incluir choice keeps only invoices the furthest overdue, which leaves two
            ' customers, ordered by name with the first Orden choice.
            a.cboIncluir.SelectedIndex = 3
            a.cboOrden.SelectedIndex = 0
            Atender(s, Sub(c)
                           vencidos = Columna(c, "NOMBRE").Concat(Columna(c, "TOTAL")).ToArray
                           ' Ticking both AVISO and SUSP on the same row discards that row, so the
                           ' send reports 0.
                           c.dgResultados.Rows(0).Cells("AVISO").Value = True
                           c.dgResultados.Rows(0).Cells("SUSP").Value = True
                           color = c.dgResultados.Rows(0).DefaultCellStyle.BackColor
                           Botones(c).Single.PerformClick()
                       End Sub)
            Generar(s)
            s.Responder(Sub(f) Elegir(f, 1))
            ' Picking the second company restricts the list to that company's customers; with
            ' every invoice included, only PESQUERA DEL PUERTO remains.
            a.btnEmpresa.PerformClick()
            a.cboIncluir.SelectedIndex = 0
            Atender(s, Sub(c) puerto = Columna(c, "NOMBRE"))
            Generar(s)
            ' Only two messages appear: the range refusal and the send count. The company pick and
            ' the last run add none.
            Assert.Equal({"Numero de cliente final no puede ser menor a cliente Inicial", "Se realizaron 0 envios de estados de cuenta!"}, s.Mensajes)
        End Using
        Assert.Equal({"CONSTRUCTORA LA LOMA", "TRANSPORTES DEL VALLE", "15,000.00", "12,500.00"}, vencidos)
        Assert.Equal(Color.LightSalmon, color)
        Assert.Equal({"PESQUERA DEL PUERTO"}, puerto)
    End Sub
End Class

' Loads one station's movements for a chosen day into dgResultados and lets the user tick rows
' (LIGAR) whose debits (DEBE) and credits (HABER) are saved together as one reconciliation.
' Procesar is the refresh path that nearly every filter control calls: it sends the filters to
' Variables.Conciliacion_Dia_Vales, actualiza_grid binds the resulting Variables.dtNotas, then
' recorrer_grid and recorrer_grid2 restyle the rows. Each tick refreshes the shared suma_debe and
' suma_haber fields through recorrer_grid, and ligar saves only when those two sums match and are
' nonzero. Importar_Edo_Cuenta is a separate path that parses a pipe-delimited text file and sends
' it through ws.Importar_EdoCuenta.
Imports MellaLin.wsWelridor

Public Class usrConciliacionVales
    ''' <summary>
    ''' Cleared at the start of each import, so a second import never resends the rows of the first.
    ''' </summary>
    Dim ListaEstadoCuenta As New List(Of clsEstado_Cuenta)
    Dim monto_movimiento As Decimal = 0
    ''' <summary>
    ''' Running totals over ticked rows. Both are reset to 0 at the start of each grid pass, so they
    ''' reflect only the latest pass, and ligar reads them.
    ''' </summary>
    Dim suma_debe As Decimal = 0
    Dim suma_haber As Decimal = 0
    ''' <summary>
    ''' Index of the current row, set by valida_registro before it toggles that row.
    ''' </summary>
    Dim fila As Integer = 0
    Public edocta() As clsEstado_Cuenta

    Public WriteOnly Property Estaciones As DataTable
        Set(ByVal value As DataTable)
            ' DisplayMember and ValueMember are set before DataSource so the combo shows NOMBRE
            ' while SelectedValue returns ID, which Procesar and ligar send as the station.
            cboEstaciones.DisplayMember = "NOMBRE"
            cboEstaciones.ValueMember = "ID"
            cboEstaciones.DataSource = value
        End Set
    End Property

    Private Sub cboEstaciones_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboEstaciones.LostFocus
        ' Skips the check while the combo still holds focus. A non-numeric SelectedValue, such as
        ' typed text matching no item, resets the combo to the first station, and that index
        ' change reruns Procesar.
        If cboEstaciones.Focused Then Return
        If Not IsNumeric(cboEstaciones.SelectedValue) Then
            MsgBox("Favor de seleccionar una estacion correcta!")
            cboEstaciones.SelectedIndex = 0
            cboEstaciones.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Setting dtFechaInicial to today can raise its ValueChanged handler, which calls Procesar.
    ''' Because Procesar rejects any date from today onward, this first load shows the date message
    ''' until an earlier day is picked.
    ''' </summary>
    Public Sub inicio()

        dtFechaInicial.Value = Now.ToShortDateString
        txtReferencia.Text = cboEstaciones.SelectedValue
        lblEstatus.Text = "DETALLE DE MOVIMIENTOS"
        cboCuenta.Items.Clear()
        ' The account list holds one fixed entry, and cboCuenta.Text is what the query receives.
        cboCuenta.Items.Add("0125091377")
        cboCuenta.SelectedIndex = 0
        chkNoconciliados.Checked = False

        Procesar()

    End Sub
    Public Sub Procesar()
        Dim strMonto As String = ""
        Dim fecha_inicial As String = ""
        Dim fecha_final As String = ""
        ' Now.ToShortDateString converts back to today at midnight, so a picker set to today
        ' compares equal and is rejected. Only yesterday or earlier gets through. The grid is
        ' emptied so stale rows are not shown under this message.
        If dtFechaInicial.Value >= Now.ToShortDateString Then
            lblEstatus.Text = "No puede procesar una fecha superior al dia de ayer!"
            dgResultados.Columns.Clear()
            dgResultados.DataSource = Nothing
            Return
        End If

        ' Numeric text is converted to Double and back to a string, so "0150.50" is sent as
        ' "150.5". Empty text means no amount filter, while any other non-numeric text stops the
        ' refresh.
        If IsNumeric(txtMonto.Text) Then
            strMonto = CType(txtMonto.Text, Double)
        Else
            If txtMonto.Text <> "" Then
                MsgBox("Filtro por Monto Invalido!")
                dgResultados.DataSource = Nothing
                Return
            End If
        End If
        ' The statement range is sent only when the two pickers differ by day. When both show the
        ' same day, both strings stay empty and no range applies.
        If dtFechainicioCuenta.Value.ToShortDateString <> dtFechafinCuenta.Value.ToShortDateString Then
            fecha_inicial = dtFechainicioCuenta.Value.ToString("yyyy-MM-dd")
            fecha_final = dtFechafinCuenta.Value.ToString("yyyy-MM-dd")
        End If
        ' The result lands in Variables.dtNotas, which actualiza_grid binds next, so this call
        ' must come first.
        Variables.Conciliacion_Dia_Vales(CInt(cboEstaciones.SelectedValue), 15, dtFechaInicial.Value, cboCuenta.Text, txtReferencia.Text, chkNoconciliados.CheckState, strMonto, fecha_inicial, fecha_final, txtFolio.Text)
        actualiza_grid(dgResultados)
        'Después de proceso Actualizar grid
        recorrer_grid()
        ' Runs after recorrer_grid because it swaps the LIGAR checkbox for a text cell on TOTALES
        ' rows and on yellow rows.
        recorrer_grid2()
    End Sub
    Private Sub actualiza_grid(ByVal dg As DataGridView)
        lblEstatus.Text = "DETALLE DE MOVIMIENTOS"
        ' Clearing the columns and adding LIGAR before DataSource makes LIGAR column 0, which
        ' dgResultados_CellContentClick depends on.
        dg.Columns.Clear()
        dg.ReadOnly = False
        Dim Ligar_Column As New DataGridViewCheckBoxColumn()
        Ligar_Column.Name = "LIGAR"
        Ligar_Column.ReadOnly = False
        dg.Columns.Add(Ligar_Column)
        dg.DataSource = Variables.dtNotas


        dg.Columns("LIGAR").AutoSizeMode = DataGridViewAutoSizeColumnMode.None
        dg.Columns("LIGAR").Width = 50
        dg.Columns("ESTACION").AutoSizeMode = DataGridViewAutoSizeColumnMode.None
        dg.Columns("ESTACION").Width = 100
        dg.Columns("FOLIO").AutoSizeMode = DataGridViewAutoSizeColumnMode.None
        dg.Columns("FOLIO").Width = 100
        dg.Columns("FOLIO").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        dg.Columns("FECHA").AutoSizeMode = DataGridViewAutoSizeColumnMode.None
        dg.Columns("FECHA").Width = 100
        dg.Columns("CUENTA").AutoSizeMode = DataGridViewAutoSizeColumnMode.None
        dg.Columns("CUENTA").Width = 100
        dg.Columns("CUENTA").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

        dg.Columns("HABER").AutoSizeMode = DataGridViewAutoSizeColumnMode.None
        dg.Columns("HABER").Width = 100
        dg.Columns("HABER").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

        dg.Columns("DEBE").AutoSizeMode = DataGridViewAutoSizeColumnMode.None
        dg.Columns("DEBE").Width = 100
        dg.Columns("DEBE").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

        ' Hidden columns stay in the grid because the row passes below read them.
        dg.Columns("MONTOMOVIMIENTO").Visible = False
        dg.Columns("INTMOVIMIENTO").Visible = False
        dg.Columns("intEstatus").Visible = False
        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

        If dg.RowCount > 0 Then
            monto_movimiento = dg.Rows(0).Cells("MONTOMOVIMIENTO").Value.ToString
        End If

        ' LIGAR is editable only where INTMOVIMIENTO is 0. A row with INTMOVIMIENTO 42 and
        ' intEstatus "99" is locked and shown ticked.
        For Each row As DataGridViewRow In dg.Rows
            If row.Cells("INTMOVIMIENTO").Value = 0 Then
                row.Cells("LIGAR").ReadOnly = False
            End If
            If row.Cells("INTMOVIMIENTO").Value <> 0 Then
                row.Cells("LIGAR").ReadOnly = True
            End If

            If row.Cells("intEstatus").Value.ToString = "99" And row.Cells("INTMOVIMIENTO").Value <> 0 Then
                row.Cells("LIGAR").Value = True
            End If
        Next

        ' The no-records message appears only when both an account and a station are chosen.
        If dgResultados.RowCount <= 0 And cboCuenta.Text <> "" And cboEstaciones.Text <> "" Then
            MsgBox("No se encontraron registros!")
        End If
        ' A one-row result whose ESTACION is "ERROR" carries its message in CUENTA. The message
        ' goes to lblEstatus and the grid is emptied.
        If dgResultados.RowCount = 1 Then
            For Each row As DataGridViewRow In dg.Rows
                If row.Cells("ESTACION").Value = "ERROR" Then
                    lblEstatus.Text = row.Cells("CUENTA").Value
                    dgResultados.DataSource = Nothing
                    dg.Columns.Clear()
                    Exit For
                End If
            Next
        End If
    End Sub

    Public Sub mostrar_formulario()
        Dim frm As New frmDepositos
        ' ShowDialog blocks this control until frmDepositos closes.
        frm.ShowDialog()
    End Sub
    ''' <summary>
    ''' Importa el estado de cuenta desde texto
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub Importar_Edo_Cuenta()
        Dim archivoImportar As String = ""
        Dim ofd As New OpenFileDialog

        If ofd.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Continues only when BuscarTexto accepts the chosen name against ".txt". Cancelling
            ' the dialog leaves archivoImportar empty, and the check below catches that.
            If BuscarTexto(ofd.FileName, ".txt") Then

                archivoImportar = ofd.FileName
            Else
                MsgBox("Archivo invalido! " & vbCr & "Seleccione el archivo Extensión txt!")
                Return
            End If

        End If


        If archivoImportar = "" Then
            MsgBox("Ocurrrio un error!" & vbCr & "Seleccione el archivo Extensión txt!")
            Exit Sub
        End If

        ListaEstadoCuenta.Clear()
        Try
            ' Fields are read by column names "0" to "11", so a table with fewer columns throws
            ' here. The Catch below reports it, and nothing is sent.
            Dim dt As DataTable = ConstruirDatatable(archivoImportar, "|"c)
            Dim temp_ As clsEstado_Cuenta
            For Each dr As DataRow In dt.Rows
                temp_ = New clsEstado_Cuenta
                With temp_
                    .Cuenta = dr("0").ToString
                    .Fecha_Operacion = dr("1").ToString
                    .Fecha = dr("2").ToString
                    .Referencia = dr("3").ToString
                    .Descripcion = dr("4").ToString
                    .Cod_Transaccion = dr("5").ToString
                    .Sucursal = dr("6").ToString
                    .Depositos = dr("7").ToString
                    .Retiros = dr("8").ToString
                    .Saldo = dr("9").ToString
                    .Movimiento = dr("10").ToString
                    .Descripcion_Detallada = dr("11").ToString

                End With
                ListaEstadoCuenta.Add(temp_)
            Next
            ' The whole list goes in one call with the machine and user name, and the returned
            ' text is shown as the result.
            MsgBox(ws.Importar_EdoCuenta(My.Computer.Name, NombreUsuario, ListaEstadoCuenta.ToArray))
        Catch ex As Exception
            MsgBox(ex.Message.ToString)
        End Try

    End Sub
    Private Sub cboEstaciones_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cboEstaciones.SelectedIndexChanged
        ' The reference filter follows the station ID on each station change before the refresh.
        txtReferencia.Text = cboEstaciones.SelectedValue
        Procesar()
    End Sub
    ''' <summary>
    ''' recorre el grid para sumar los debitos y creditos 
    ''' </summary>
    ''' <remarks></remarks>

    Private Sub recorrer_grid()
        ' Adds DEBE and HABER of ticked rows, skipping empty cells. Ticked rows with DEBE 100 and
        ' HABER 100 give 100 and 100, a balance that ligar accepts.
        suma_debe = 0
        suma_haber = 0

        For Each row As DataGridViewRow In dgResultados.Rows
            If row.Cells("LIGAR").Value = True Then
                If row.Cells("DEBE").Value <> "" Then
                    suma_debe += CDbl(row.Cells("DEBE").Value)

                End If
                If row.Cells("HABER").Value <> "" Then
                    suma_haber += CDbl(row.Cells("HABER").Value)
                End If
            End If
            ' Rows with no movement but with a description turn yellow and are locked. Every other
            ' non-TOTALES row turns white and becomes editable, including rows that actualiza_grid
            ' locked for a nonzero INTMOVIMIENTO.
            If row.Cells("INTMOVIMIENTO").Value = 0 And row.Cells("DESCRIPCION").Value <> "" Then

                row.DefaultCellStyle.BackColor = Color.LightYellow
                row.Cells("LIGAR").ReadOnly = True
            ElseIf row.Cells("CUENTA").Value <> "TOTALES" Then
                row.DefaultCellStyle.BackColor = Color.White
                row.Cells("LIGAR").ReadOnly = False
            End If
        Next

    End Sub
    Private Sub recorrer_grid2()
        suma_debe = 0
        suma_haber = 0

        For Each row As DataGridViewRow In dgResultados.Rows
            If row.Cells("LIGAR").Value = True Then
                If row.Cells("DEBE").Value <> "" Then
                    suma_debe += CDbl(row.Cells("DEBE").Value)

                End If
                If row.Cells("HABER").Value <> "" Then
                    suma_haber += CDbl(row.Cells("HABER").Value)
                End If

            End If
            ' TOTALES rows get a plain text cell in LIGAR so no checkbox appears. The Boolean
            ' ValueType checks in the toggle handlers keep writes to checkbox cells only.
            If row.Cells("CUENTA").Value = "TOTALES" Then
                row.DefaultCellStyle.BackColor = Color.LightGreen
                Dim celda As New DataGridViewTextBoxCell
                row.Cells("LIGAR") = celda
                row.Cells("LIGAR").ReadOnly = True
            End If
            If row.Cells("INTMOVIMIENTO").Value = 0 And row.Cells("DESCRIPCION").Value <> "" And row.Cells("CUENTA").Value <> "TOTALES" Then

                row.DefaultCellStyle.BackColor = Color.LightYellow
                Dim celda As New DataGridViewTextBoxCell
                row.Cells("LIGAR") = celda
                row.Cells("LIGAR").ReadOnly = True
            ElseIf row.Cells("CUENTA").Value <> "TOTALES" Then
                row.DefaultCellStyle.BackColor = Color.White
                row.Cells("LIGAR").ReadOnly = False
            End If
        Next

    End Sub
    ''' <summary>
    ''' Toggles LIGAR on the current row, except that rows with INTMOVIMIENTO "0" and a description
    ''' are forced unticked. The sums are then recounted.
    ''' </summary>
    Private Sub valida_registro()
        If dgResultados.RowCount <= 0 Then Exit Sub
        fila = dgResultados.CurrentCell.RowIndex

        If dgResultados.Rows(fila).Cells("INTMOVIMIENTO").Value.ToString = "0" And dgResultados.Rows(fila).Cells("DESCRIPCION").Value.ToString <> "" Then
            If dgResultados.Rows(fila).Cells("LIGAR").ValueType = GetType(System.Boolean) Then
                dgResultados.Rows(fila).Cells("LIGAR").Value = False
            End If
        Else

            If dgResultados.Rows(fila).Cells("LIGAR").Value = True Then
                If dgResultados.Rows(fila).Cells("LIGAR").ValueType = GetType(System.Boolean) Then
                    dgResultados.Rows(fila).Cells("LIGAR").Value = False
                End If

            Else
                If dgResultados.Rows(fila).Cells("LIGAR").ValueType = GetType(System.Boolean) Then
                    dgResultados.Rows(fila).Cells("LIGAR").Value = True
                End If
            End If

        End If

        recorrer_grid()
        recorrer_grid()
    End Sub
    ''' <summary>
    ''' A double-click on any cell of a row toggles that row.
    ''' </summary>
    Private Sub dgResultados_CellDoubleClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgResultados.CellDoubleClick
        valida_registro()
    End Sub

    Private Sub dgResultados_CellContentClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgResultados.CellContentClick
        ' Acts only on the LIGAR column (index 0) and ignores header clicks, which report RowIndex
        ' -1.
        If e.RowIndex < 0 Or e.ColumnIndex <> 0 Then Exit Sub


        ' An unset cell (Nothing) converts to False, so the first click ticks it.
        If Convert.ToBoolean(dgResultados.Rows(e.RowIndex).Cells(0).Value) Then
            If dgResultados.Rows(e.RowIndex).Cells(0).ValueType = GetType(System.Boolean) Then
                dgResultados.Rows(e.RowIndex).Cells(0).Value = False
            End If
        Else
            If dgResultados.Rows(e.RowIndex).Cells(0).ValueType = GetType(System.Boolean) Then
                dgResultados.Rows(e.RowIndex).Cells(0).Value = True
            End If
        End If

        ' Recounts so ligar sees the new tick.
        recorrer_grid()
    End Sub

    Private Sub dtFechaInicial_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtFechaInicial.ValueChanged
        ' Copying the day into both range pickers makes them equal, so Procesar sends no statement
        ' range until the user widens it. Each Text change can raise that picker's own
        ' ValueChanged handler and another Procesar.
        dtFechainicioCuenta.Text = dtFechaInicial.Text
        dtFechafinCuenta.Text = dtFechaInicial.Text
        Procesar()
    End Sub

    ''' <summary>
    ''' Recounts the ticked rows, checks that they balance, creates one header, saves one detail per
    ''' ticked amount, then reloads the grid.
    ''' </summary>
    Public Sub ligar()
        Dim intIdLigado As Integer = 0
        recorrer_grid()
        ' Debits must equal credits before anything is saved. With nothing ticked both sums are 0
        ' and nothing is saved.
        If suma_debe <> suma_haber Then
            MsgBox("Existe diferencia entre el debe y haber")
            Return
        End If
        If suma_debe = 0 And suma_haber = 0 Then
            MsgBox("No hay registros seleccionados!")
            Return
        End If
        ' The returned ID links each detail row saved below to this header.
        intIdLigado = ws.qry_Guardar_Conciliacion(cboEstaciones.SelectedValue, 1, My.Computer.Name, NombreUsuario)



        For Each row As DataGridViewRow In dgResultados.Rows

            ' A ticked row with both DEBE and HABER filled produces two detail calls.
            ' "intMovimiento" finds INTMOVIMIENTO because DataGridView column names match without
            ' regard to case. Passing through CDbl first lets a text value such as "15.0" become
            ' 15.
            If row.Cells("LIGAR").Value = True Then
                If row.Cells("DEBE").Value <> "" Then
                    ws.qry_Guardar_Conciliacion_Detalle(intIdLigado, CDbl(row.Cells("DEBE").Value), 0, cboEstaciones.SelectedValue, CInt(CDbl(row.Cells("intMovimiento").Value)))
                End If
                If row.Cells("HABER").Value <> "" Then
                    ws.qry_Guardar_Conciliacion_Detalle(intIdLigado, 0, CDbl(row.Cells("HABER").Value), cboEstaciones.SelectedValue, CInt(CDbl(row.Cells("intMovimiento").Value)))
                End If
            End If

        Next

        ' The reload shows the newly saved state; valid rows come back with intEstatus set by the
        ' server.
        Procesar()

    End Sub
    Private Sub chkOmitir_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Procesar()
    End Sub
    ''' <summary>
    ''' The checkbox's CheckState is passed as the not-reconciled filter.
    ''' </summary>
    Private Sub chkNoconciliados_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkNoconciliados.CheckedChanged
        Procesar()
    End Sub
    Private Sub txtReferencia_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtReferencia.KeyDown
        'Busqueda por referencia del Edo cuenta
        If e.KeyCode = Keys.Enter Then
            Procesar()
        End If
    End Sub
    Private Sub txtMonto_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMonto.KeyDown
        'Busqueda por monto
        If e.KeyCode = Keys.Enter Then
            Procesar()
        End If
    End Sub
    Private Sub txtFolio_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtFolio.KeyDown
        'Busqueda por folio del Edo cuenta
        If e.KeyCode = Keys.Enter Then
            Procesar()
        End If
    End Sub
    Private Sub dtFechainicioCuenta_ValueChanged(sender As Object, e As System.EventArgs) Handles dtFechainicioCuenta.ValueChanged
        ' The range is applied only when this picker and dtFechafinCuenta differ by day.
        Procesar()
    End Sub
    Private Sub dtFechafinCuenta_ValueChanged(sender As Object, e As System.EventArgs) Handles dtFechafinCuenta.ValueChanged
        Procesar()
    End Sub
    ''' <summary>
    ''' Handling DataError without code suppresses the grid's default error dialog for value or
    ''' format failures, such as those on replaced LIGAR cells.
    ''' </summary>
    Private Sub dgResultados_DataError(sender As Object, e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgResultados.DataError

    End Sub
End Class

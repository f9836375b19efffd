''' <summary>
''' A user control that fetches captured policies for one station or for all stations over a date
''' range and shows each policy amount beside its reconciled amount and the difference in a grid.
''' When at least one row is fully reconciled, clicking the status label exports voucher-policy
''' lines to a comma-separated text file and opens it in Notepad. inicio runs on either combo change
''' and maps the type choice to a code. busca_poliza then checks the dates before busca_polizas
''' fills the grid, and recorrer_grid shades the rows. The flag existe_conciliado, set while
''' filling, gates the export done by Label3_Click.
''' </summary>
Public Class usrConciliaciones

    ''' <summary>
    ''' Type code sent to the service, with a leading space. If the combo text matches none of the
    ''' three known labels, it keeps its previous value.
    ''' </summary>
    Dim TipoPol As String = " PV"
    Dim dtArchivo As New DataTable
    ''' <summary>
    ''' The file is deleted before each export and then appended to, so it holds only the latest
    ''' export.
    ''' </summary>
    Dim ruta As String = "C:\GalnodorSystem\Temporales\PolizaConciliacionVales.txt"
    ''' <summary>
    ''' Reset to 0 at the start of every busca_polizas call, including exports. An export that
    ''' returns no rows leaves it 0, and the next label click then reports no reconciled day.
    ''' </summary>
    Dim existe_conciliado As Integer = 0
    Dim archivo_escrito As Boolean = False

    Public Sub inicio()
        ' Noes is refreshed from the station combo on every call, so later searches and exports
        ' use the latest selection.
        Noes = cboEstaciones.SelectedValue

        Label3.Text = "RESUMEN DE CONCILIACIONES"
        Label3.BackColor = Color.Silver

        If cboTipoPolizas.Text = "VALES" Then
            TipoPol = " PV"
        End If
        If cboTipoPolizas.Text = "PISO" Then
            TipoPol = " PI"
        End If
        If cboTipoPolizas.Text = "COBRANZA" Then
            TipoPol = " PC"
        End If

        ' For collections (" PC") no search runs, and the grid keeps whatever it showed before.
        If TipoPol = "" Or TipoPol = " PC" Then
        Else
            busca_poliza()
        End If

    End Sub


    Public WriteOnly Property Estaciones() As DataTable
        Set(ByVal Value As DataTable)
            With cboEstaciones
                .DisplayMember = "NOMBRE"
                .ValueMember = "ID"
                .DataSource = Value
            End With
        End Set
    End Property

    Private Sub cboEstaciones_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboEstaciones.SelectedIndexChanged
        inicio()
    End Sub

    Private Sub cboTipoPolizas_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTipoPolizas.SelectedIndexChanged
        inicio()
    End Sub

    Private Sub busca_poliza()

        ' DateDiff counts whole days from start to end. For example, the 1st to the 11th gives 10
        ' and is allowed, while the 1st to the 12th gives 11 and is rejected.
        If DateDiff(DateInterval.Day, dtFecha.Value, dtFecha2.Value) < 0 Then
            MsgBox("Fecha final no puede ser menor a la inicial!")
            Exit Sub
        End If
        If DateDiff(DateInterval.Day, dtFecha.Value, dtFecha2.Value) > 10 Then
            MsgBox("Por Performance no se puede procesar mas de 10 dias!")
            Exit Sub
        End If
        ' A disabled station combo means all-stations mode (toggled in Label1_Click), which sends
        ' an empty station string.
        If cboEstaciones.Enabled = True Then
            busca_polizas(dgResultados, Noes, TipoPol, "Llenar grid")
        Else
            busca_polizas(dgResultados, "", TipoPol, "Llenar grid")
        End If
        recorrer_grid()
    End Sub


    ''' <summary>
    ''' One method serves two actions chosen by the accion text: "Llenar grid" fills the grid, and
    ''' "Generar Poliza" writes the export file.
    ''' </summary>
    Public Sub busca_polizas(ByVal dg As DataGridView, ByVal estacion As String, ByVal TipoPoliza As String, ByVal accion As String)
        Dim Reportes() As wsCreditos.clsPolizasCapturadas = Nothing

        Label3.Text = "RESUMEN DE CONCILIACIONES"
        Label3.BackColor = Color.Silver
        existe_conciliado = 0

        ' Columns are added by name only, so every column is text. Amounts therefore stay
        ' formatted strings.
        dtNotas = New DataTable
        With dtNotas.Columns
            .Add("FECHA")
            .Add("ESTACION")
            .Add("TIPOPOLIZA")
            .Add("MONTOPOLIZA")
            .Add("CONCILIADO")
            .Add("DIFERENCIA")
        End With

        If accion = "Llenar grid" Then
            ' Each date is formatted and parsed back so its time of day is dropped before the
            ' service call.
            Reportes = wsCre.Consulta_PolizasCapturadas_Conciliacion_V2(estacion, TipoPoliza, CDate(Format(dtFecha.Value, "yyyy-MM-dd")), CDate(Format(dtFecha2.Value, "yyyy-MM-dd")))
        End If

        If accion = "Generar Poliza" Then
            Label3.Text = "Procesando Archivo, espere un momento!"
            Label3.BackColor = Color.DarkKhaki
            ' DoEvents lets the label repaint before the blocking service call.
            Application.DoEvents()
            dtArchivo = Nothing
            dtArchivo = ConvertToDataTable(wsCre.Consulta_PolizaVales_Microsip(estacion, TipoPoliza, CDate(Format(dtFecha.Value, "yyyy-MM-dd")), CDate(Format(dtFecha2.Value, "yyyy-MM-dd"))))
            dtArchivo.TableName = "CONCILIACIONES_VALES"
            If My.Computer.FileSystem.FileExists(ruta) Then
                My.Computer.FileSystem.DeleteFile(ruta)
            End If
            archivo_escrito = False
            escribe(dtArchivo)
            If archivo_escrito Then
                Label3.Text = "Archivo Procesado!"
                Label3.BackColor = Color.DarkSeaGreen
            Else
                Label3.Text = "RESUMEN DE CONCILIACIONES"
                Label3.BackColor = Color.Silver
            End If
        Else
            For Each row As wsCreditos.clsPolizasCapturadas In Reportes
                Dim fila As DataRow = dtNotas.NewRow
                fila("FECHA") = row.fecha.ToShortDateString
                fila("ESTACION") = row.Estacion
                fila("TIPOPOLIZA") = row.TipoPoliza
                fila("MONTOPOLIZA") = FormatNumber(row.MontoPoliza, 2)
                fila("CONCILIADO") = FormatNumber(row.Conciliado, 2)
                ' Amounts are stored as text with two decimals. The reconciled test below
                ' therefore compares strings: 1500 and 1500.00 both become "1,500.00" and match.
                fila("DIFERENCIA") = ((FormatNumber(row.MontoPoliza - row.Conciliado, 2)))
                dtNotas.Rows.Add(fila)
                'busca si existe algun dia conciliado para exportar
                If fila("MONTOPOLIZA") = fila("CONCILIADO") And fila("ESTACION") <> "" Then
                    ' A day counts as reconciled only when both formatted amounts are identical
                    ' and the station is non-empty. Any one such row turns the label into the
                    ' export link.
                    existe_conciliado = 1
                    Label3.Text = "[[Click aqui para obtener las polizas]]"
                    Label3.BackColor = Color.DarkSeaGreen
                End If

            Next
            ' Alignment is set by column name, so it must come after binding, when those columns
            ' exist.
            dg.DataSource = dtNotas
            dg.Columns("MONTOPOLIZA").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            dg.Columns("CONCILIADO").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            dg.Columns("DIFERENCIA").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

            dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        End If

    End Sub
    Private Sub btnTodasEstaciones_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTodasEstaciones.Click
        Monitoreo_Movimientos(dgResultados)
        Label3.Text = "--SEGUIMIENTO A MOVIMIENTOS--"
    End Sub

    ''' <summary>
    ''' Reads the formatted DIFERENCIA text back as a decimal. For example, "0.00" equals zero, so
    ''' that row turns light yellow and all others white. This needs a grid already filled by
    ''' busca_polizas.
    ''' </summary>
    Private Sub recorrer_grid()
        For Each fila As DataGridViewRow In dgResultados.Rows
            If CDec(fila.Cells("DIFERENCIA").Value) = CDec("0") Then
                fila.DefaultCellStyle.BackColor = Color.LightYellow
            Else
                fila.DefaultCellStyle.BackColor = Color.White
            End If
        Next

    End Sub
    ''' <summary>
    ''' The emptiness check reads dtArchivo, which is the table its only caller passes in.
    ''' </summary>
    Public Sub escribe(ByVal tabla As DataTable)
        Dim Objeto As System.IO.StreamWriter = Nothing

        Try

            'PreparaArchivo txt 
            If dtArchivo.Rows.Count <= 0 Then
                MsgBox("No se encontraron resultados!")
                Exit Sub
            End If

            Objeto = System.IO.File.AppendText(ruta)

            For Each rowR As DataRow In tabla.Rows
                existe_conciliado = 1
                ' For "|1|F" rows, the TipoCuenta field holds a date and is rewritten as
                ' dd/MM/yyyy. Other rows are written unchanged. Each line has eight comma-joined
                ' fields ending in CRLF.
                If rowR("Cuenta") = "|1|F" Then
                    Objeto.Write(rowR("Cuenta") & "," & rowR("Campo2") & "," & Format(CDate(rowR("TipoCuenta")), "dd/MM/yyyy") & "," & rowR("Monto") & "," & rowR("Movimiento") & "," & rowR("Concepto") & "," & rowR("Campo7") & "," & rowR("Campo8") & vbCrLf)
                Else
                    Objeto.Write(rowR("Cuenta") & "," & rowR("Campo2") & "," & rowR("TipoCuenta") & "," & rowR("Monto") & "," & rowR("Movimiento") & "," & rowR("Concepto") & "," & rowR("Campo7") & "," & rowR("Campo8") & vbCrLf)
                End If
            Next
            Objeto.Flush()
            Objeto.Close()
            ' Set only after the writer has closed, so any failure leaves busca_polizas restoring
            ' the plain summary label.
            archivo_escrito = True
            MessageBox.Show("Escritura realizada con éxito")

            Process.Start("notepad.exe", ruta)

        Catch ex As Exception
            ' Closes the writer on failure so the file is not left locked.
            If Objeto IsNot Nothing Then Objeto.Close()
            MessageBox.Show("Escritura realizada incorrectamente")
        End Try
    End Sub

    ''' <summary>
    ''' Exports with the same station mode the grid uses, but only after a fill found a reconciled
    ''' row.
    ''' </summary>
    Private Sub Label3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.Click
        If existe_conciliado = 1 Then
            If cboEstaciones.Enabled = True Then
                busca_polizas(dgResultados, Noes, TipoPol, "Generar Poliza")
            Else
                busca_polizas(dgResultados, "", TipoPol, "Generar Poliza")
            End If
        Else
            MsgBox("No hay ningun dia conciliado!")
        End If
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        busca_poliza()
    End Sub

    ''' <summary>
    ''' Toggles between single-station and all-stations mode. It applies the same date checks as
    ''' busca_poliza, clears the grid, and refills it for the new mode.
    ''' </summary>
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        If DateDiff(DateInterval.Day, dtFecha.Value, dtFecha2.Value) < 0 Then
            MsgBox("Fecha final no puede ser menor a la inicial!")
            Exit Sub
        End If
        If DateDiff(DateInterval.Day, dtFecha.Value, dtFecha2.Value) > 10 Then
            MsgBox("Por Performance no se puede procesar mas de 10 dias!")
            Exit Sub
        End If
        If cboEstaciones.Enabled = True Then
            cboEstaciones.Enabled = False
            Label1.Text = "Todas:"

            Me.dgResultados.DataSource = Nothing

            Label3.Text = "Espere un momento, procesando!"
            Application.DoEvents()
            busca_polizas(dgResultados, "", TipoPol, "Llenar grid")
            recorrer_grid()
        Else
            cboEstaciones.Enabled = True
            Label1.Text = "Estación:"
            Me.dgResultados.DataSource = Nothing

            Label3.Text = "Espere un momento, procesando!"
            Application.DoEvents()
            busca_polizas(dgResultados, Noes, TipoPol, "Llenar grid")
            recorrer_grid()
        End If
    End Sub
End Class

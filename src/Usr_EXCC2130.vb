' A user control that loads accounting entries for one station and date range into a grid, sums
' their debit and credit columns, saves them through web service calls as voucher headers and
' numbered detail lines, and then exports a pipe-delimited text file. The station's details live
' in the shared empresa object, which is replaced whenever the combo's selection changes and is
' read by every query. The expected order is: set Estaciones, pick a station, call consultar, then
' call Guardar. Guardar reads the grid and the total labels and finishes by calling Archivo, which
' runs a second query and hands its rows to escribe.
Imports System.IO
Public Class Usr_EXCC2130

    ''' <summary>
    ''' dt2130 holds the result of the last consultar and is what Datos returns. dtArchivo holds the
    ''' export query, and escribe checks its row count.
    ''' </summary>
    Dim dt2130 As New DataTable, dtArchivo As New DataTable
    ''' <summary>
    ''' Fixed export path. Archivo deletes it before each export because escribe appends, so every
    ''' file holds only the latest export.
    ''' </summary>
    Dim ruta As String = "C:\GalnodorSystem\Temporales\PolizaCobranza.txt"
    ''' <summary>
    ''' Set to " PC", with a leading space, by Archivo. This is the same string Guardar uses as its
    ''' voucher type.
    ''' </summary>
    Dim tipo_reporte As String = ""

    ''' <summary>
    ''' Before any consultar this is the empty table created at declaration.
    ''' </summary>
    Public ReadOnly Property Datos() As DataTable
        Get
            Return dt2130
        End Get
    End Property

    ''' <summary>
    ''' The ID column becomes SelectedValue, which the selection handler turns into an integer to
    ''' look up the station. NOMBRE is the text shown.
    ''' </summary>
    Public WriteOnly Property Estaciones() As DataTable
        Set(ByVal value As DataTable)
            cboEstaciones.DisplayMember = "NOMBRE"
            cboEstaciones.ValueMember = "ID"
            cboEstaciones.DataSource = value
        End Set
    End Property

    ''' <summary>
    ''' Clearing the grid on every station change keeps rows loaded for one station from being saved
    ''' under another.
    ''' </summary>
    Private Sub ComboBox1_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboEstaciones.SelectedValueChanged
        Try
            empresa = New wsFactura.Empresa
            empresa = wsf.ObtieneEmpresa(CInt(cboEstaciones.SelectedValue))
            DataGridView1.DataSource = Nothing
        Catch ex As Exception

        End Try
    End Sub

    Public Sub consultar()

        ' Both labels must start at zero because the sums below read the label text back as the
        ' running total.
        lblSumaDebe.Text = "0.00"
        lblSumaHaber.Text = "0.00"

        ' Format followed by CDate drops the time of day, so the service receives midnight dates
        ' for both ends of the range.
        dt2130 = ConvertToDataTable(ws.qryEXCC2130_Sel_Poliza(empresa.IntZona, _
                                                              empresa.NoEmpresa, _
                                                              empresa.IntEstacion, _
                                                              CDate(Format(DateTimePicker1.Value, "yyyy-MM-dd")), _
                                                              CDate(Format(DateTimePicker2.Value, "yyyy-MM-dd")), _
                                                              empresa.NombreEstacion))
        dt2130.TableName = "EXCC2130"
        DataGridView1.DataSource = dt2130

        ' Column names come from the query result. Columns not listed keep their default header
        ' and stay visible.
        For Each col As DataGridViewColumn In DataGridView1.Columns
            Select Case col.Name
                Case "datFecha"
                    col.HeaderText = "Fecha"
                Case "strTipopoliza"
                    col.HeaderText = "Tipo Poliza"
                Case "strFolioPoliza"
                    col.Visible = False
                Case "strCuenta"
                    col.HeaderText = "Cuenta"
                Case "intTipoCuenta"
                    col.HeaderText = "Cta"
                Case "strDescripcion"
                    col.HeaderText = "Descripcion"
                Case "strReferencia"
                    col.HeaderText = "Referencia"
                Case "dblDebe"
                    col.HeaderText = "Debe"
                    col.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    'SUMA DEBE ************************************************
                    For Each fila As DataGridViewRow In DataGridView1.Rows
                        ' Each row's value is added to the total parsed from the label and
                        ' reformatted to two decimals. For example, rows of 100.5 and 20.25 give
                        ' "100.50" and then "120.75".
                        lblSumaDebe.Text = FormatNumber(CDbl(lblSumaDebe.Text) + fila.Cells.Item(col.Name).Value, 2)
                    Next
                    '**********************************************************
                Case "dblHaber"
                    col.HeaderText = "Haber"
                    col.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    'SUMA HABER ***********************************************
                    For Each fila As DataGridViewRow In DataGridView1.Rows
                        lblSumaHaber.Text = FormatNumber(CDbl(lblSumaHaber.Text) + fila.Cells.Item(col.Name).Value, 2)
                    Next
                    '**********************************************************
                Case "Departamento"
                    col.Visible = False
                Case "LFEfectivo"
                    col.Visible = False
                Case "strNombreEstacion"
                    col.Visible = False
                Case "Poliza"
                    col.Visible = False
                Case "datFecha_Final"
                    col.Visible = False
                Case "strNombrePoliza"
                    col.Visible = False
            End Select
        Next

    End Sub

    'Funcion para verificar que puedo imprimir
    Public Function Puedo_imprimir() As Boolean
        ' The result lets callers refuse to print when consultar returned nothing or the grid was
        ' cleared.
        If DataGridView1.Rows.Count > 0 Then
            Puedo_imprimir = True
        Else
            Puedo_imprimir = False
        End If
    End Function

    Public Function Validacion_Fechas() As Boolean
        ' DateDiff by month counts month boundaries crossed, not elapsed time. From the 1st of a
        ' month to the last day of the next month gives 1 and passes; from the last day of a month
        ' to the 1st two months later gives 2 and fails. An end date before the start fails.
        If DateTimePicker2.Value.Date >= DateTimePicker1.Value.Date AndAlso DateDiff(DateInterval.Month, DateTimePicker1.Value, DateTimePicker2.Value) <= 1 Then
            Validacion_Fechas = True
        Else
            Validacion_Fechas = False
        End If
    End Function

    Private Sub cboEstaciones_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboEstaciones.LostFocus
        ' Returns without validating while the combo still holds focus.
        If cboEstaciones.Focused = True Then
            Exit Sub
        End If
        'valida que se haya seleccionado una estacion numerica
        If Not IsNumeric(cboEstaciones.SelectedValue) Then
            MsgBox("Favor de seleccionar una estacion correcta!")
            cboEstaciones.SelectedIndex = 0
            cboEstaciones.Focus()
        End If
        ' The grid is cleared even for a valid station, so consultar must run again before
        ' Guardar.
        DataGridView1.DataSource = Nothing
    End Sub

    Public Sub Archivo()
        tipo_reporte = " PC"
        dtArchivo = Nothing
        ' This query is separate from the grid contents. It uses the same station and date range,
        ' so the file reflects the server's data, not the rows shown.
        dtArchivo = ConvertToDataTable(ws.qrySIO_App_CargaPolizasExternas_Cobranza(empresa.IntZona, empresa.IntEstacion, tipo_reporte, CDate(Format(DateTimePicker1.Value, "yyyy-MM-dd")), CDate(Format(DateTimePicker2.Value, "yyyy-MM-dd"))))

        dtArchivo.TableName = "EXCC2130"

        ' escribe opens the file with AppendText, so without this delete a new export would be
        ' added to the old one.
        If My.Computer.FileSystem.FileExists(ruta) Then
            My.Computer.FileSystem.DeleteFile(ruta)
        End If

        escribe(dtArchivo, tipo_reporte)
    End Sub

    ''' <summary>
    ''' Guardar depends on the grid and the labels filled by consultar. Comparing the formatted
    ''' dates, which ignores time, decides between one voucher per date and a single voucher for the
    ''' whole day.
    ''' </summary>
    Public Sub Guardar()
        Dim respuesta() As wsWelridor.clsqryEXCC2020_ValidacionRegistro
        Dim radical As String = ""
        Dim tipo_de_poliza As String = " PC"
        Dim n_fila As Integer = 0

        'primero guardaremos los totales
        If Format(DateTimePicker1.Value, "yyyy-MM-dd") <> Format(DateTimePicker2.Value, "yyyy-MM-dd") Then

            ' The 1900 sentinel makes the first row always start a new date group.
            Dim fechaCambio As Date = CDate("01/01/1900")


            For Each fila As DataGridViewRow In DataGridView1.Rows
                ' A header is sent only when the date differs from the previous row. Rows of one
                ' date therefore need to be adjacent; otherwise the same date gets more than one
                ' header call.
                If fechaCambio <> CDate(fila.Cells("datFecha").Value) Then
                    Dim fecha As Date = CDate(fila.Cells("datFecha").Value)
                    ' The key is the zero-padded month, the type, and the unpadded day. March 5
                    ' gives "03 PC5" and March 15 gives "03 PC15".
                    radical = fecha.Month.ToString.PadLeft(2, "0") & tipo_de_poliza & fecha.Day
                    Dim fecha_fin As Date = CDate(fila.Cells("datFecha").Value)

                    ' In this branch each header is sent with zero debit and credit totals, and
                    ' with the description of the first row of its date.
                    respuesta = ws.qryEXVT2130_App_PolizasEnc(empresa.IntZona, _
                                                              empresa.NoEmpresa, _
                                                              empresa.IntEstacion, _
                                                              CDate(fila.Cells("datFecha").Value).Year, _
                                                              fecha.Month, _
                                                              tipo_de_poliza, _
                                                              fecha_fin.Month.ToString.PadLeft(2, "0"), _
                                                              radical, _
                                                              CDate(fila.Cells("datFecha").Value), _
                                                              fila.Cells("strDescripcion").Value, _
                                                              0, _
                                                              0, _
                                                              CType(Me.ParentForm, frmPrincipal).Usuario)

                End If
                fechaCambio = CDate(fila.Cells("datFecha").Value)
            Next

            fechaCambio = CDate("01/01/1900")
            ' The second pass sends the detail lines. n_fila restarts at 1 whenever the date
            ' changes, so each date's lines are numbered from 1.
            For Each fila As DataGridViewRow In DataGridView1.Rows
                If fechaCambio <> CDate(fila.Cells("datFecha").Value) Then
                    n_fila = 1
                    fechaCambio = CDate(fila.Cells("datFecha").Value)
                    radical = fechaCambio.Month.ToString.PadLeft(2, "0") & tipo_de_poliza & fechaCambio.Day
                End If

                ' The flag is 1 when the debit is zero and 0 otherwise, and the amount comes from
                ' whichever side is used. A row with Debe 0 and Haber 250 sends 1 and 250; a row
                ' with Debe 80 sends 0 and 80.
                respuesta = ws.qryEXVT2130_App_PolizasDetalle(empresa.IntZona, _
                                                              empresa.NoEmpresa, _
                                                              empresa.IntEstacion, _
                                                              CDate(fila.Cells("datFecha").Value).Year, _
                                                              CDate(fila.Cells("datFecha").Value).Month, _
                                                              n_fila, _
                                                              tipo_de_poliza, _
                                                              CDate(fila.Cells("datFecha").Value).Day, _
                                                              radical, _
                                                              fila.Cells("strCuenta").Value, _
                                                              fila.Cells("strDescripcion").Value, _
                                                              fila.Cells("strReferencia").Value, _
                                                              IIf(Val(fila.Cells("dblDebe").Value) = 0, 1, 0), _
                                                              CDec(IIf(Val(fila.Cells("dblDebe").Value) = 0, fila.Cells("dblHaber").Value, fila.Cells("dblDebe").Value)), _
                                                              CDate(fila.Cells("datFecha").Value))

                n_fila += 1

                If fechaCambio <> fila.Cells("datFecha").Value Then
                    n_fila = 1
                    fechaCambio = CDate(fila.Cells("datFecha").Value)
                End If
            Next

        Else

            ' Same key shape as the multi-day branch. For example, day 7 of month 11 gives "11
            ' PC7".
            radical = DateTimePicker1.Value.Month.ToString.PadLeft(2, "0") & tipo_de_poliza & Format(DateTimePicker1.Value.Day)

            ' The single header carries the label totals from consultar, so the labels must still
            ' match the grid when Guardar runs.
            respuesta = ws.qryEXVT2130_App_PolizasEnc(empresa.IntZona, _
                                                      empresa.NoEmpresa, _
                                                      empresa.IntEstacion, _
                                                      DateTimePicker1.Value.Year, _
                                                      DateTimePicker1.Value.Month, _
                                                      tipo_de_poliza, _
                                                      Format(DateTimePicker1.Value.Day), _
                                                      radical, _
                                                      DateTimePicker1.Value, _
                                                      "POLIZA DE INGRESOS", _
                                                      CDec(CDbl(lblSumaDebe.Text)), _
                                                      CDec(CDbl(lblSumaHaber.Text)), _
                                                      CType(Me.ParentForm, frmPrincipal).Usuario)

            Dim fechaCambio As Date
            ' Detail lines are numbered from 1 to the row count without restarting, because all
            ' rows share one key.
            n_fila = 1
            For Each fila As DataGridViewRow In DataGridView1.Rows
                fechaCambio = CDate(fila.Cells("datFecha").Value)

                respuesta = ws.qryEXVT2130_App_PolizasDetalle(empresa.IntZona, _
                                                              empresa.NoEmpresa, _
                                                              empresa.IntEstacion, _
                                                              CDate(fila.Cells("datFecha").Value).Year, _
                                                              CDate(fila.Cells("datFecha").Value).Month, _
                                                              n_fila, _
                                                              tipo_de_poliza, _
                                                              CDate(fila.Cells("datFecha").Value).Day, _
                                                              radical, _
                                                              fila.Cells("strCuenta").Value, _
                                                              fila.Cells("strDescripcion").Value, _
                                                              fila.Cells("strReferencia").Value, _
                                                              IIf(Val(fila.Cells("dblDebe").Value) = 0, 1, 0), _
                                                              CDec(IIf(Val(fila.Cells("dblDebe").Value) = 0, fila.Cells("dblHaber").Value, fila.Cells("dblDebe").Value)), _
                                                              CDate(fila.Cells("datFecha").Value))

                n_fila += 1

                If fechaCambio <> fila.Cells("datFecha").Value Then
                    n_fila = 1
                    fechaCambio = CDate(fila.Cells("datFecha").Value)
                End If
            Next

        End If

        ' Called once with the zone and the start date's year and month. For a range spanning two
        ' months, only the first month is passed.
        respuesta = ws.qryEXCC2130_Upd_RevisaTotalesEnc(empresa.IntZona, DateTimePicker1.Value.Year, DateTimePicker1.Value.Month)

        ' The export file is rebuilt from the server after saving, not from the grid.
        Archivo()

    End Sub

    Public Sub escribe(ByVal tabla As DataTable, ByVal strtipoPol As String)
        ' Checks dtArchivo rather than tabla. Archivo passes dtArchivo as tabla, so they are the
        ' same table there.
        If dtArchivo.Rows.Count <= 0 Then
            MsgBox("No se encontraron resultados!")
            Exit Sub
        End If

        ' The first row writes the opening header. Its Depto also becomes the suffix for every
        ' account below 400 in the file.
        Dim cabecero As DataRow = tabla.Rows(0)

        Dim NuEncabezado As String = "", sigueCaptura As Boolean = False, Car As Integer = 0, cta As String = "", caracter As String = "", strDepto As String = "", cmbRenglones As String = ""

        ' AppendText creates the file if it does not exist.
        Dim sw As StreamWriter = File.AppendText(ruta)

        Try

            ' Header line: TipoPoliza, Poliza, and fecha rearranged into day/month/year.
            ' Characters 7–8 become the day, 5–6 the month and 1–4 the year.
            sw.Write("|1|" & cabecero("TipoPoliza") & "," & cabecero("Poliza") & ",'" & Mid(cabecero("fecha"), 7, 2) & "/" & Mid(cabecero("fecha"), 5, 2) & "/" & Mid(cabecero("fecha"), 1, 4) & "'," & _
                        "1,1,'N','" & "CARTERA DEL DIA " & cabecero("Fecha") & "','N'" & vbCrLf)

            NuEncabezado = cabecero("Poliza")

            For Each detalle As DataRow In tabla.Rows

                ' A new header is written whenever Poliza changes. The first row equals cabecero
                ' and does not repeat it. Rows of one voucher need to be adjacent.
                If NuEncabezado <> detalle("Poliza") Then

                    sw.Write("|1|" & detalle("TipoPoliza") & "," & detalle("Poliza") & ",'" & Mid(detalle("fecha"), 7, 2) & "/" & Mid(detalle("fecha"), 5, 2) & "/" & Mid(detalle("fecha"), 1, 4) & "'," & _
                        "1,1,'N','" & "CARTERA DEL DIA " & detalle("Fecha") & "','N'" & vbCrLf)

                    NuEncabezado = detalle("Poliza")

                End If

                sigueCaptura = True
                ' The account string is read as a 4-character segment followed by 3-character
                ' segments, starting at positions 5, 8, 11 and so on.
                Car = 1 : cta = "" : caracter = Mid(detalle("CuentaContable"), Car, 4) : strDepto = "" : cmbRenglones = ""

                ' Leading zeros are dropped and reading stops at the first segment that is zero or
                ' past the end. For example, "0110001002000" gives "110.1.2". Because 110 is below
                ' 400, ".Depto" is then appended.
                While sigueCaptura
                    If Car = 1 Then
                        ' For example, "4000015000" starts at 4000, which is 400 or more. The
                        ' row's own Depto goes into the second field with no suffix, giving
                        ' "4000.15".
                        If Val(caracter) >= 400 Then
                            cmbRenglones = CStr(detalle("Depto"))
                        Else
                            cmbRenglones = ""
                            ' The suffix comes from the first row's Depto, not the current row's.
                            strDepto = "." + cabecero("Depto")
                        End If
                        Car = 5
                        cta += Trim(Str(Val(caracter)))
                        caracter = Mid(detalle("CuentaContable"), 5, 3)
                    Else
                        If Val(caracter) > 0 Then
                            cta += "." & Trim(Str(Val(caracter)))
                            caracter = Mid(detalle("CuentaContable"), Car, 3)
                        Else
                            sigueCaptura = False
                        End If
                    End If
                    Car += 3
                End While

                cta += strDepto

                ' Detail line: the account, the department field (empty when the account is below
                ' 400), the entry type, quantity, reference and concept, ending with an empty
                ' field.
                sw.Write("|1.1|'" & cta & "','" & cmbRenglones & "','" & detalle("TipoAsiento") & "'," & detalle("Cantidad") & ",'" & detalle("Referencia") & "','" & detalle("Concepto") & "',''" & vbCrLf)

            Next

            ' The writer is flushed and closed before Notepad opens the file, so the file is
            ' complete when shown.
            sw.Flush()
            sw.Close()
            MessageBox.Show("Escritura realizada con éxito")
            System.Diagnostics.Process.Start("notepad.exe", ruta)

        Catch ex As Exception
            ' On error the writer is closed, but whatever lines were already written stay in the
            ' file.
            sw.Close()
            MessageBox.Show("Escritura realizada incorrectamente")
        End Try

    End Sub

End Class

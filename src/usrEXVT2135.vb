' Builds accounting policy entries for a chosen station and date range, shows them in a grid with
' debit and credit totals, and exports them to a pipe-delimited text file. Choosing a station
' loads the shared empresa object. Its zone, company, station and name values feed both the grid
' query in Procesar and the file query in Archivo. Procesar and Archivo each re-read the
' piso/vales radio buttons into tipo_reporte before querying. Archivo deletes any earlier file at
' ruta and passes its rows to escribe, which appends one header line per policy and one detail
' line per row.
Imports System.IO
Public Class usrEXVT2135
    ''' <summary>
    ''' Backs the Datos property, so Puedo_imprimir reflects the most recent Procesar call; before
    ''' the first call it is an empty table with zero rows.
    ''' </summary>
    Dim dt2135 As New DataTable
    Dim dtArchivo As New DataTable
    ''' <summary>
    ''' Shared by inicio, Archivo and escribe; escribe appends, so the deletes in inicio and Archivo
    ''' are what keep the file to a single export.
    ''' </summary>
    Private ruta As String = "C:\GalnodorSystem\Temporales\PolizaPiso.txt"
    ''' <summary>
    ''' Keeps its leading space because Procesar concatenates it straight after the month, and
    ''' escribe compares it against " PI" and " PV".
    ''' </summary>
    Dim tipo_reporte As String = ""
    Dim NombreReporte As String = ""
    Public ReadOnly Property Datos() As DataTable
        Get
            Return dt2135
        End Get
    End Property
    ''' <summary>
    ''' DisplayMember and ValueMember are set before DataSource, so the combo binds showing NOMBRE
    ''' while SelectedValue returns ID.
    ''' </summary>
    Public WriteOnly Property Estaciones() As DataTable
        Set(ByVal value As DataTable)
            Me.cboEstaciones.DisplayMember = "NOMBRE"
            Me.cboEstaciones.ValueMember = "ID"
            Me.cboEstaciones.DataSource = value
        End Set
    End Property

    ''' <summary>
    ''' Runs only once focus has really left; a non-numeric SelectedValue resets the combo to its
    ''' first item and pulls focus back.
    ''' </summary>
    Private Sub cboEstaciones_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboEstaciones.LostFocus
        If Me.cboEstaciones.Focused() Then
        Else
            If IsNumeric(Me.cboEstaciones.SelectedValue) Then
            Else
                MsgBox("Favor de seleccionar una estacion correcta!")
                Me.cboEstaciones.SelectedIndex = 0
                Me.cboEstaciones.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Any failure, including CInt on a non-numeric value, is swallowed, leaving empresa as the
    ''' freshly created object instead of a loaded one.
    ''' </summary>
    Private Sub ComboBox1_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboEstaciones.SelectedValueChanged
        Try
            empresa = New wsFactura.Empresa
            empresa = wsf.ObtieneEmpresa(CInt(Me.cboEstaciones.SelectedValue))
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Resets the grid, selects piso and removes the previous export file; errors are ignored.
    ''' </summary>
    Public Sub inicio()
        Try
            Me.DataGridView1.DataSource = Nothing
            Me.rdPiso.Checked = True
            If My.Computer.FileSystem.FileExists(ruta) Then
                My.Computer.FileSystem.DeleteFile(ruta)
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' The fifth query argument is the month padded to two digits, then the type code, then the
    ''' unpadded day; day 5 of month 3 with piso gives "03 PI5".
    ''' </summary>
    Public Sub Procesar()
        If Me.rdPiso.Checked = True Then
            tipo_reporte = " PI"
            NombreReporte = "POLIZA DE PISO"
        End If

        If Me.rdVales.Checked = True Then
            tipo_reporte = " PV"
            NombreReporte = "POLIZA DE VALES"
        End If

        ' The totals are reset here because the Debe and Haber loops below add onto the label
        ' text.
        Me.lblSumaDebe.Text = "0.00"
        Me.lblSumaHaber.Text = "0.00"
        Me.DataGridView1.DataSource = Nothing
        dt2135 = Nothing
        dt2135 = ConvertToDataTable(ws.qryEXVT2135_Sel_Poliza(empresa.IntZona, empresa.NoEmpresa, empresa.IntEstacion, Me.DateTimePicker1.Value.Year, (Me.DateTimePicker1.Value.Month).ToString.PadLeft(2, "0") & tipo_reporte & Me.DateTimePicker1.Value.Day, Format(Me.DateTimePicker1.Value, "yyyy-MM-dd"), Format(Me.DateTimePicker2.Value, "yyyy-MM-dd"), NombreReporte, empresa.NombreEstacion))
        dt2135.TableName = "EXCC2130"
        Me.DataGridView1.DataSource = dt2135

        For Each columna As DataGridViewColumn In Me.DataGridView1.Columns
            Select Case columna.Name
                Case "datFecha"
                    columna.HeaderText = "Fecha"
                Case "strTipopoliza"
                    columna.HeaderText = "Tipo Poliza"
                    columna.Visible = False
                Case "strFolioPoliza"
                    columna.Visible = False
                Case "strCuenta"
                    columna.HeaderText = "Cuenta"
                Case "intTipoCuenta"
                    columna.HeaderText = "Cta"
                    columna.Visible = False
                Case "strDescripcion"
                    columna.HeaderText = "Descripcion"
                Case "strReferencia"
                    columna.HeaderText = "Referencia"
                Case "dblDebe"
                    columna.HeaderText = "Debe"
                    columna.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    Dim row2 As DataGridViewRow
                    For Each row2 In Me.DataGridView1.Rows
                        ' The running sum is parsed back from the label with CDbl, the cell value
                        ' is added, and the result is reformatted to two decimals; cells of 100.5
                        ' and 20 leave 120.50.
                        Me.lblSumaDebe.Text = FormatNumber(CDbl(Me.lblSumaDebe.Text) + row2.Cells(columna.Name).Value, 2)
                    Next
                Case "dblHaber"
                    columna.HeaderText = "Haber"
                    columna.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    Dim row1 As DataGridViewRow
                    For Each row1 In Me.DataGridView1.Rows
                        Me.lblSumaHaber.Text = FormatNumber(CDbl(Me.lblSumaHaber.Text) + row1.Cells(columna.Name).Value, 2)
                    Next
                Case "Departamento"
                    columna.Visible = False
                Case "LFEfectivo"
                    columna.Visible = False
                Case "strNombreEstacion"
                    columna.Visible = False
                Case "Poliza"
                    columna.Visible = False
                Case "datFecha_Final"
                    columna.Visible = False
                Case "strNombrePoliza"
                    columna.Visible = False
                Case Else
            End Select
        Next
    End Sub
    ''' <summary>
    ''' Uses only the type code, not the report name, and deletes the old file first because escribe
    ''' opens it in append mode.
    ''' </summary>
    Public Sub Archivo()

        If Me.rdPiso.Checked = True Then
            tipo_reporte = " PI"
        End If

        If Me.rdVales.Checked = True Then
            tipo_reporte = " PV"
        End If

        dtArchivo = Nothing
        dtArchivo = ConvertToDataTable(ws.qrySIO_App_CargaPolizasExternas(empresa.IntZona, empresa.IntEstacion, tipo_reporte, Format(Me.DateTimePicker1.Value, "yyyy-MM-dd"), Format(Me.DateTimePicker2.Value, "yyyy-MM-dd")))
        dtArchivo.TableName = "EXCC2130"


        If My.Computer.FileSystem.FileExists(ruta) Then
            My.Computer.FileSystem.DeleteFile(ruta)
        End If

        escribe(dtArchivo, tipo_reporte)

    End Sub
    ''' <summary>
    ''' True only when the last Procesar call returned at least one row.
    ''' </summary>
    Public Function Puedo_imprimir() As Boolean
        If Me.Datos.Rows.Count > 0 Then
            Return True
        Else
            Return False
        End If
    End Function
    Public Function Validacion_Fechas() As Boolean
        ' DateDiff counts calendar-month boundaries, not elapsed days. The 1st of one month to the
        ' last day of the next gives 1 and passes. The 31st of one month to the 1st of the month
        ' after next gives 2 and fails. An end date before the start date fails.
        If Me.DateTimePicker2.Value.Date >= Me.DateTimePicker1.Value.Date AndAlso DateDiff(DateInterval.Month, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value) <= 1 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' The emptiness check reads the dtArchivo field, which Archivo has just filled with the same
    ''' table it passes in as tabla.
    ''' </summary>
    Public Sub escribe(ByVal tabla As DataTable, ByVal strtipoPol As String)
        Dim strPoliza As String = ""
        Dim objStrWrite As StreamWriter = Nothing

        Try

            If Me.dtArchivo.Rows.Count <= 0 Then
                MsgBox("No se encontraron resultados!")
                Exit Sub
            End If

            Dim primerRow As DataRow
            primerRow = tabla.Rows(0)
            Dim UltimaPoliza As String = ""
            Dim cuentaConcatenada As Boolean = False
            Dim num_cuen As Integer = 0
            Dim aux As String = ""
            Dim aux_depa As String = ""
            Dim aux2_depa As String = ""
            Dim cuenta_concatena As String = ""

            ' AppendText creates the file when it is absent and otherwise writes after its
            ' existing content.
            objStrWrite = File.AppendText(Me.ruta)


            If strtipoPol = " PI" Then strPoliza = "VENTA PISO DEL "
            If strtipoPol = " PV" Then strPoliza = "VENTA VALES DEL "

            If strtipoPol = " P" Then strPoliza = "GUARDA Y MANEJO DEL  "


            If strtipoPol = " PI" Or strtipoPol = " PV" Then
                ' fecha is read as yyyyMMdd text: characters 7-8, 5-6 and 1-4 are reordered into
                ' 'dd/MM/yyyy'. The first row's header is written before the loop, and
                ' UltimaPoliza stops the loop from repeating it.
                objStrWrite.Write("|1|" & primerRow("TipoPoliza") & "," & primerRow("Poliza") & ",'" & Mid(primerRow("fecha"), 7, 2) & "/" & _
                                  Mid(primerRow("fecha"), 5, 2) & "/" & Mid(primerRow("fecha"), 1, 4) & "'," & "1,1,'N','" & strPoliza & primerRow("Fecha") & "','N'" & vbCrLf)
                UltimaPoliza = primerRow("Poliza")
                For Each renglon As DataRow In tabla.Rows


                    ' A header is written whenever Poliza changes, so rows must arrive grouped by
                    ' policy; a policy split into two runs gets two headers.
                    If UltimaPoliza <> renglon("Poliza") Then
                        objStrWrite.Write("|1|" & renglon("TipoPoliza") & "," & renglon("Poliza") & ",'" & Mid(renglon("fecha"), 7, 2) & "/" & Mid(renglon("fecha"), 5, 2) & "/" & Mid(renglon("fecha"), 1, 4) & "'," & "1,1,'N','" & strPoliza & renglon("Fecha") & "','N'" & vbCrLf)
                        UltimaPoliza = renglon("Poliza")
                    End If

                    cuentaConcatenada = True
                    num_cuen = 1
                    cuenta_concatena = ""
                    aux2_depa = ""
                    aux_depa = ""

                    ' The first four characters are the major account; later three-character
                    ' groups from positions 5, 8, 11 and on are joined with dots, with leading
                    ' zeros dropped by Val, until a group is zero or empty. "0410001002000" with
                    ' Depto 5 gives "410.1.2" and department "05".
                    aux = Mid(renglon("CuentaContable"), num_cuen, 4)

                    While cuentaConcatenada = True

                        If num_cuen = 1 Then

                            ' Major accounts of 400 and up carry the department in its own field,
                            ' zero-padded to two digits. Lower accounts leave that field empty and
                            ' append "." plus the department to the account instead, so
                            ' "0105001000" with Depto 3 gives "105.1.3".
                            If Val(aux) >= 400 Then
                                aux_depa = Trim(Str(renglon("Depto")))
                                If renglon("Depto") < 10 Then
                                    aux_depa = "0" & aux_depa
                                End If
                            Else
                                aux_depa = ""
                                aux2_depa = "." & Trim(Str(renglon("Depto")))
                            End If

                            num_cuen = 5
                            cuenta_concatena &= Trim(Str(Val(aux)))
                            aux = Mid(renglon("CuentaContable"), 5, 3)
                        Else
                            If Val(aux) > 0 Then

                                cuenta_concatena &= "." & Trim(Str(Val(aux)))
                                ' num_cuen already points at the next group here, because it is
                                ' advanced by three after every pass.
                                aux = Mid(renglon("CuentaContable"), num_cuen, 3)
                            Else
                                cuentaConcatenada = False
                            End If
                        End If

                        num_cuen = num_cuen + 3

                    End While

                    cuenta_concatena &= aux2_depa

                    ' Detail line fields: the dotted account, the department, the entry type, the
                    ' amount, the reference and the concept, followed by an empty final field.
                    objStrWrite.Write("|1.1|'" & cuenta_concatena & "','" & aux_depa & "','" & renglon("TipoAsiento") & "'," & renglon("Cantidad") & ",'" & renglon("Referencia") & "','" & renglon("Concepto") & "',''" & vbCrLf)

                Next
            End If

            ' The writer is flushed and closed before Notepad opens the file, so the whole export
            ' is on disk.
            objStrWrite.Flush()
            objStrWrite.Close()
            MessageBox.Show("Escritura realizada con éxito")
            Process.Start("notepad.exe", ruta)

        Catch ex As Exception
            ' Closing the writer on failure releases the file; any lines written before the error
            ' stay in it.
            If objStrWrite IsNot Nothing Then objStrWrite.Close()
            MessageBox.Show("Escritura realizada incorrectamente")
        End Try

    End Sub

    ''' <summary>
    ''' Switching report type clears the grid and totals, so the grid never shows rows from the
    ''' other type.
    ''' </summary>
    Private Sub rdVales_Click(sender As Object, e As EventArgs) Handles rdVales.Click
        Me.DataGridView1.DataSource = Nothing
        Me.lblSumaDebe.Text = "0.00"
        Me.lblSumaHaber.Text = "0.00"
    End Sub

    Private Sub rdPiso_Click(sender As Object, e As EventArgs) Handles rdPiso.Click
        Me.DataGridView1.DataSource = Nothing
        Me.lblSumaDebe.Text = "0.00"
        Me.lblSumaHaber.Text = "0.00"
    End Sub
End Class

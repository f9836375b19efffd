' Lets the user pick a record from a lookup grid whose content and behaviour depend on the shared
' formulario_origen value, then copies the chosen row's fields into shared Variables for the
' calling screen. Load and Enter fill the grid through llena_grid, and clicks route the selected
' row through the matching mode. In the usrEXCC4360 mode, the grid holds per-client checkbox
' flags. recorrer_grid allows at most one flag per row, the menu's Enviar button renders and mails
' a PDF report per flagged row, and double-click opens a client's report inside a host form.
' Credit-note mode downloads XML and PDF files over HTTP into a temporary folder.
Imports SIO8Plantillas
Imports SIO8Plantillas.Clases
Imports RG.Controls

Public Class frmCatalogo

    ''' <summary>
    ''' Index of the grid row last clicked or double-clicked. It is read right after it is set, so
    ''' it never carries a value between events.
    ''' </summary>
    Dim fila As Integer = 0
    ''' <summary>
    ''' Raised in place of a message box when a note download fails, so that whoever subscribes
    ''' decides how to show the text.
    ''' </summary>
    Public Event Mensaje(ByVal texto As String)
    Private frmReporteVisualizador As New frmReporteMain
    ''' <summary>
    ''' Declared WithEvents so that closing the viewer also closes its host form. Assigning a new
    ''' instance to this field moves the FormClosing handler onto that instance.
    ''' </summary>
    Private WithEvents frmReporte As New RG.Reports.frmViewer

    Public Sub cerrar()
    End Sub
    Private Sub frmReporte_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles frmReporte.FormClosing
        frmReporteVisualizador.Close()
    End Sub

    Private Sub frmCatalogo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Windows.Forms.Keys.Escape Then
            cerrar()
            Me.Close()
        End If
        ' Enter reruns the search with the current text. The count is formatted with two decimals,
        ' so 15 rows show as 15.00 under a culture that uses a period.
        If e.KeyCode = Windows.Forms.Keys.Enter Then
            llena_grid(txtDescripcion.Text)
            lblRegistros.Text = "Registros:  " & FormatNumber(dgResultados.RowCount, 2)
        End If
    End Sub
    Private Sub frmCatalogo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Label1.Text = formulario_origen
            txtDescripcion.Text = ""
            dgResultados.DataSource = Nothing
            ' Fills the grid with an empty description. In the client modes this returns before
            ' searching, so the grid stays empty until the user types and presses Enter.
            llena_grid(txtDescripcion.Text)

            BarraMenu.QuitarBotones()
            If formulario_origen = "usrEXCC4360" Then
                BarraMenu.Titulo = "EDO CTA M@IL"
                BarraMenu.ColorFondo = Fondo.Obscuro
                BarraMenu.ColorLtras = ColorLetras.Claro
                BarraMenu.AgregarBoton("Enviar", Nothing, Nothing)
                BarraMenu.CerrarVisible = True
            Else
                BarraMenu.Titulo = "Catalógo"
                BarraMenu.CerrarVisible = True
                BarraMenu.ColorFondo = Fondo.Decorado
                BarraMenu.ColorLtras = ColorLetras.Claro
            End If
            ' Both sides are upper-cased so the user-name match ignores case. For that user in
            ' this mode, the Enviar button is replaced with Imprimir and the title changes.
            If UCase(NombreUsuario) = UCase("jlopez") And formulario_origen = "usrEXCC4360" Then
                BarraMenu.Titulo = "Saldos"
                BarraMenu.QuitarBotones()
                BarraMenu.AgregarBoton("Imprimir", Nothing, Nothing)
            End If
            lblRegistros.Text = "Registros:  " & FormatNumber(dgResultados.RowCount, 2)
            txtDescripcion.Select()
        Catch ex As Exception
            MsgBox(ex.Message.ToString)
        End Try
    End Sub

    Private Sub BarraMenu_Cerrar() Handles BarraMenu.Cerrar
        cerrar()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Chooses the data source by comparing formulario_origen against each mode string in turn.
    ''' Each block is an independent If, and a value that matches none leaves the grid empty after
    ''' the reset above.
    ''' </summary>
    Private Sub llena_grid(ByVal descripcion As String)
        dgResultados.DataSource = Nothing
        If formulario_origen = "Empresa_usrEXCC4360" Then
            BuscaEmpresa(zona)
            dgResultados.DataSource = dtEmpresas
            dgResultados.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        End If
        If formulario_origen = "Estatus_usrEXCC4360" Then
            BuscaEstatus(zona)
            dgResultados.DataSource = dtEstatus
            dgResultados.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        End If
        If formulario_origen = "Cliente" Or formulario_origen = "Cliente_usrEXCC4360" Then
            ' The empty check reads the parameter, but the search reads the text box. Every
            ' current caller passes that same text box, so the two agree.
            If descripcion = "" Then
                Exit Sub
            End If
            BuscaClientes(zona, txtDescripcion.Text)
            dgResultados.DataSource = dtClientes
            dgResultados.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        End If
        If formulario_origen = "Filial" Then
            BuscaFilial(zona, Cliente, intDepto)
            dgResultados.DataSource = dtFiliales
            dgResultados.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        End If

        If formulario_origen = "TipoNota" Then
            BuscaTipoNota(zona, 0)
            dgResultados.DataSource = dtNotas
            dgResultados.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        End If
        If formulario_origen = "Notas" Then
            BuscaNotas(zona, Cliente, serieNota, txtDescripcion.Text)
            dgResultados.DataSource = dtNotas
            dgResultados.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        End If
        ' The report mode hides the search controls because they take no part here. The grid
        ' itself is passed to the report routine along with the shared filter values.
        If formulario_origen = "usrEXCC4360" Then
            Label1.Visible = False
            txtDescripcion.Visible = False
            Generar_Reporte_qryEXCC4040_Sel_Rep_Antiguedad_Ctes_C(dgResultados, zona, 0, 0, intestatus, EXCC4040_lngCliente, 0, 0, 0, 0, EXCC4360_Fecha_Corte, EXCC4360_TipoOrden, EXCC4360_DiasX_Periodo, EXCC4360_Incluir)
        End If

    End Sub

    Private Sub dgResultados_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgResultados.CellContentClick
        ' Every mode reads its cells by column name, so the bound table must expose exactly these
        ' names or the lookup fails.
        fila = dgResultados.CurrentCell.RowIndex
        If formulario_origen = "Cliente" Or formulario_origen = "Cliente_usrEXCC4360" Then
            Variables.Cliente = dgResultados.Rows(fila).Cells("Numero").Value.ToString
            Variables.NombreCliente = dgResultados.Rows(fila).Cells("Cliente").Value.ToString
            Me.Close()
        End If
        If formulario_origen = "Filial" Then
            Variables.Filial = dgResultados.Rows(fila).Cells("Depto").Value.ToString
            Variables.NombreFilial = dgResultados.Rows(fila).Cells("Departamento").Value.ToString
            Variables.Sucursal = dgResultados.Rows(fila).Cells("Suc").Value.ToString
            Variables.NombreSucursal = dgResultados.Rows(fila).Cells("Sucursal").Value.ToString
            Me.Close()
        End If
        If formulario_origen = "TipoNota" Then
            Variables.TipoNota = dgResultados.Rows(fila).Cells("ID").Value.ToString
            Variables.NombreTipoNota = dgResultados.Rows(fila).Cells("TipoNota").Value.ToString
            Me.Close()
        End If
        ' Note mode keeps the form open after a click so that more notes can be fetched. The other
        ' picking modes close right after storing the selection.
        If formulario_origen = "Notas" Then
            Variables.serieNota = dgResultados.Rows(fila).Cells("LF").Value.ToString
            Variables.NumeroNota = dgResultados.Rows(fila).Cells("NOTA").Value.ToString
            Extraer_Nota()
        End If
        If formulario_origen = "Empresa_usrEXCC4360" Then
            Variables.intEmpresa = dgResultados.Rows(fila).Cells("intEmpresa").Value.ToString
            Variables.NombreEmpresa = dgResultados.Rows(fila).Cells("Empresa").Value.ToString
            Me.Close()
        End If
        If formulario_origen = "Estatus_usrEXCC4360" Then
            Variables.intestatus = dgResultados.Rows(fila).Cells("intEstatus").Value.ToString
            Variables.NombreEstatus = dgResultados.Rows(fila).Cells("Estatus").Value.ToString
            Me.Close()
        End If
        ' A click on a checkbox cell in report mode re-applies the single-flag rule to every row.
        If formulario_origen = "usrEXCC4360" Then
            recorrer_grid()
        End If
    End Sub
    ''' <summary>
    ''' Returns True only when both the XML and the PDF were written. Exceptions from either
    ''' download, such as HTTP errors or timeouts, are raised through the Mensaje event and reported
    ''' as False.
    ''' </summary>
    Public Function Extraer_Nota() As Boolean
        Try
            ' The XML download serves as the availability check. The PDF is fetched only when it
            ' succeeds, and its own result is checked before Explorer opens the path.
            If obtener_archivos_konesh("xml") = False Then
                Return False
            Else
                If obtener_archivos_konesh("pdf") = False Then
                    Return False
                End If
                ' Explorer opens the same local path the download wrote, built from series plus
                ' number. For example, series A and note 123 give A123.pdf.
                System.Diagnostics.Process.Start("explorer.exe", """" & "C:\GalnodorSystem\Temporales\" & serieNota & NumeroNota & "." & LCase("pdf") & """")
            End If
            Return True
        Catch ex As Exception
            RaiseEvent Mensaje(ex.Message.ToString)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Downloads one document for the current serieNota and NumeroNota and saves it under a file
    ''' name built from series, number and the lower-cased type. The type is sent upper-cased in the
    ''' query. No return type is declared, so the result is an Object that callers compare to False.
    ''' </summary>
    Public Function obtener_archivos_konesh(ByVal tipo As String)
        Dim urlAddress As String = String.Format("http://{4}:8090/CFDPortalWs/getDocumento?rfcemisor={0}&serie={1}&folio={2}&tipo={3}", empresa.RFCEmpresa, serieNota, NumeroNota, UCase(tipo), My.Settings.ServidorKonesh)
        Dim request As System.Net.HttpWebRequest = System.Net.HttpWebRequest.Create(urlAddress)
        request.Method = "GET"
        ' The timeout is in milliseconds, so 3600000 allows up to one hour for the response.
        request.Timeout = 3600000
        urlAddress = String.Format("http://{4}:8090/CFDPortalWs/getDocumento?rfcemisor={0}&serie={1}&folio={2}&tipo={3}", empresa.RFCEmpresa, serieNota, NumeroNota, UCase(tipo), My.Settings.ServidorKonesh)
        request = System.Net.HttpWebRequest.Create(urlAddress)
        request.Method = "GET"
        request.Timeout = 3600000

        Using response As System.Net.HttpWebResponse = request.GetResponse()
            Using reader As System.IO.Stream = response.GetResponseStream()

                ' FileMode.Create replaces any earlier file of the same name. The file exists
                ' before the first read, so an empty response still leaves a zero-length file
                ' behind.
                Using file As System.IO.FileStream = New System.IO.FileStream("C:\GalnodorSystem\Temporales\" & serieNota & NumeroNota & "." & LCase(tipo), System.IO.FileMode.Create)
                    Dim bytesInStream() As Byte = New Byte() {255}
                    ' The buffer holds a single byte, so this first read only tests whether the
                    ' response has any content. The loop below then copies the stream one byte per
                    ' iteration.
                    Dim read As Integer = reader.Read(bytesInStream, 0, bytesInStream.Length)

                    If read <= 0 Then
                        RaiseEvent Mensaje("No se ha generado aun la nota de Credito en Konesh (99)")
                        Return False
                    Else
                        Do While read > 0
                            file.Write(bytesInStream, 0, read)
                            read = reader.Read(bytesInStream, 0, bytesInStream.Length)
                        Loop
                        Return True
                    End If
                End Using
            End Using
        End Using
    End Function

    Private Sub dgResultados_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgResultados.CellContentDoubleClick
        ' The form is disabled while the report builds and shows, so further clicks can't stack a
        ' second report on top.
        Me.Enabled = False
        fila = dgResultados.CurrentCell.RowIndex

        ' This needs a CTE column in the bound data, so modes without it show no report.
        If dgResultados.Columns.Contains("CTE") Then
            Mostrar_Reporte(dgResultados.Rows(fila).Cells("CTE").Value.ToString)
        End If
        Me.Enabled = True
    End Sub

    ''' <summary>
    ''' recorrer_grid writes its cells with this handler detached, so they don't raise it again
    ''' while the other flags of the row are still set.
    ''' </summary>
    Private Sub dgResultados_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgResultados.CellValueChanged
        recorrer_grid()
    End Sub
    ''' <summary>
    ''' Enforces at most one of ENVIO, AVISO and SUSP per row. Any two flags set clear all three and
    ''' mark the row salmon. For example, ENVIO and AVISO both checked become three cleared flags,
    ''' while ENVIO alone leaves the row white.
    ''' </summary>
    Private Sub recorrer_grid()
        If formulario_origen = "usrEXCC4360" Then
            For Each dgr As DataGridViewRow In dgResultados.Rows
                If (dgr.Cells("ENVIO").Value = True And dgr.Cells("AVISO").Value = True) Or (dgr.Cells("ENVIO").Value = True And dgr.Cells("SUSP").Value = True) Or (dgr.Cells("AVISO").Value = True And dgr.Cells("SUSP").Value = True) _
                    Or (dgr.Cells("ENVIO").Value = True And dgr.Cells("AVISO").Value = True And dgr.Cells("SUSP").Value = True) Then
                    RemoveHandler dgResultados.CellValueChanged, AddressOf dgResultados_CellValueChanged
                    dgr.Cells("ENVIO").Value = False
                    dgr.Cells("AVISO").Value = False
                    dgr.Cells("SUSP").Value = False
                    AddHandler dgResultados.CellValueChanged, AddressOf dgResultados_CellValueChanged
                    dgr.DefaultCellStyle.BackColor = Color.LightSalmon
                Else
                    dgr.DefaultCellStyle.BackColor = Color.White
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' Enviar first runs recorrer_grid, so each row reaching the loop has at most one flag set.
    ''' Each flagged row selects its recipient column and notice text, then renders the detail
    ''' report to a PDF file and mails it. Only rows actually sent are counted.
    ''' </summary>
    Private Sub BarraMenu_ClickBoton(ByVal Nombre As String) Handles BarraMenu.ClickBoton
        Dim Destinatario_Aviso As String = ""
        Dim tipo As String = ""
        Dim envios As Integer = 0
        If Nombre = "Enviar" Then
            recorrer_grid()
            For Each dgr As DataGridViewRow In dgResultados.Rows
                ' The three checks run in order, and a later flag overrides an earlier one.
                ' Because recorrer_grid has already cleared conflicting rows, only one of these
                ' matches per row.
                If dgr.Cells("ENVIO").Value = True Then
                    Destinatario_Aviso = CStr(dgr.Cells("F1").Value)
                    tipo = "ENVIO DE ESTADO DE CUENTA"
                End If
                If dgr.Cells("AVISO").Value = True Then
                    Destinatario_Aviso = CStr(dgr.Cells("F2").Value)
                    tipo = "AVISO PREVENTIVO"
                End If

                If dgr.Cells("SUSP").Value = True Then
                    Destinatario_Aviso = CStr(dgr.Cells("F3").Value)
                    tipo = "AVISO DE SUSPENSIÓN TEMPORAL"
                End If

                ' A flagged row whose recipient cell is empty produces no report and no mail.
                If Destinatario_Aviso <> "" Then
                    Dim Settings As New System.Drawing.Printing.PrinterSettings
                    Dim impresora As String
                    impresora = Settings.PrinterName
                    Dim miPapel As New RG.Reports.Papel(27.94, 21.59, 0.762, 0.762, 0.977, 0.977)
                    ' The PDF is named after the client number and name, with characters that
                    ' Windows forbids in file names replaced first.
                    Dim rutaPdf As String = "C:\GalnodorSystem\Temporales\" & NombreArchivoValido(dgr.Cells("CTE").Value & "-" & dgr.Cells("NOMBRE").Value) & ".pdf"

                    ' A new viewer is created for each row because the previous one is disposed at
                    ' the end of the row.
                    frmReporte = New RG.Reports.frmViewer
                    With frmReporte
                        .PathReporte = "C:\GalnodorSystem\Reportes\rptqryEXCC4040_Sel_Rep_Antiguedad_CtesDet.rdlc"
                        .Ruta_PDF = rutaPdf
                        .Tipo_Consulta = RG.Reports.frmViewer.TipoConsulta.PDF

                        .Datos = Generar_Reporte_qryEXCC4040_Sel_Rep_Antiguedad_CtesDet(dgResultados, zona, 0, 0, 0, CInt(dgr.Cells("CTE").Value), 0, 0, 0, 0, EXCC4360_Fecha_Corte, EXCC4360_TipoOrden, EXCC4360_DiasX_Periodo, EXCC4360_Incluir, CDate(EXCC4360_Fecha_Corte), "Dias Periodo:" & EXCC4360_DiasX_Periodo, "Incluir: Saldo", Now.ToString)

                        ' An empty report skips only this row. The remaining rows are still sent
                        ' and the summary message is shown.
                        If Reporte_Vacio Then
                            MsgBox("No hay resultados")
                        Else
                            .Iniciar(Nothing)
                            Envio_Correo(rutaPdf, dgr.Cells("EM@IL-1").Value, dgr.Cells("EM@IL-2").Value, Destinatario_Aviso, zona, tipo, dgr.Cells("EM@IL-SUP").Value)
                            envios = envios + 1
                        End If
                    End With
                    frmReporte.Dispose()
                    ' Clearing the recipient stops the next row, if it is unflagged, from reusing
                    ' this row's address. The notice type needs no reset because every match
                    ' overwrites it.
                    Destinatario_Aviso = ""
                End If
            Next
            MsgBox("Se realizaron " & envios & " envios de estados de cuenta!")
        End If
        If Nombre = "Imprimir" Then
            Mostrar_Reporte_zona()
        End If
    End Sub
    ''' <summary>
    ''' Embeds the viewer as a non-top-level child of a fresh host form and shows the host modally.
    ''' The call blocks until the host closes, after which both forms are disposed.
    ''' </summary>
    Private Sub Mostrar_Reporte(ByVal cte As String)
        frmReporte = New RG.Reports.frmViewer
        frmReporteVisualizador = New frmReporteMain
        With frmReporte
            .PathReporte = "C:\GalnodorSystem\Reportes\rptqryEXCC4040_Sel_Rep_Antiguedad_CtesDet.rdlc"
            .Maximizado = True
            .Tipo_Consulta = RG.Reports.frmViewer.TipoConsulta.Normal
            .Datos = Generar_Reporte_qryEXCC4040_Sel_Rep_Antiguedad_CtesDet(dgResultados, zona, 0, 0, 0, CInt(cte), 0, 0, 0, 0, EXCC4360_Fecha_Corte, EXCC4360_TipoOrden, EXCC4360_DiasX_Periodo, EXCC4360_Incluir, CDate(EXCC4360_Fecha_Corte), "Dias Periodo:" & EXCC4360_DiasX_Periodo, "Incluir: Saldo", Now.ToString)
            .FormularioPadre = frmReporteVisualizador
            .TopLevel = False
            .Iniciar(Nothing)
        End With
        frmReporteVisualizador.ShowDialog()
        frmReporte.Dispose()
        frmReporteVisualizador.Dispose()
    End Sub
    ''' <summary>
    ''' Replaces each character that the platform reports as invalid in file names with an
    ''' underscore. For example, 12-A/B becomes 12-A_B.
    ''' </summary>
    Private Function NombreArchivoValido(ByVal nombre As String) As String
        For Each c As Char In System.IO.Path.GetInvalidFileNameChars()
            nombre = nombre.Replace(c, "_"c)
        Next
        Return nombre
    End Function
    ''' <summary>
    ''' Prints the zone balance summary by embedding the viewer in a new host form shown modally,
    ''' the same way Mostrar_Reporte does for a single client.
    ''' </summary>
    Private Sub Mostrar_Reporte_zona()
        frmReporte = New RG.Reports.frmViewer
        frmReporteVisualizador = New frmReporteMain
        With frmReporte
            .PathReporte = "C:\GalnodorSystem\Reportes\Welridor_rptSaldosZona.rdlc"
            .Maximizado = True
            .Tipo_Consulta = RG.Reports.frmViewer.TipoConsulta.Normal
            .Datos = Mostrar_Reporte_qryEXCC4040_Sel_Rep_Antiguedad_Ctes_C(dgResultados, zona, 0, 0, intestatus, EXCC4040_lngCliente, 0, 0, 0, 0, EXCC4360_Fecha_Corte, EXCC4360_TipoOrden, EXCC4360_DiasX_Periodo, EXCC4360_Incluir)
            .FormularioPadre = frmReporteVisualizador
            .TopLevel = False
            .Iniciar(Nothing)
        End With
        frmReporteVisualizador.ShowDialog()
    End Sub

End Class

' Stand-in for RG.Reports.frmViewer, the maker's report viewer, which can't be had. No report
' renderer is rebuilt: the .rdlc at PathReporte is not read. Normal shows the rows of Datos in a
' grid; PDF writes the rows, one line each, into a PDF file at Ruta_PDF.
Imports PdfSharp.Drawing
Imports PdfSharp.Pdf

Namespace RG.Reports

    Public Class frmViewer
        Inherits Form

        Public Enum TipoConsulta
            Normal
            PDF
        End Enum

        Public Property PathReporte As String
        Public Property Ruta_PDF As String
        Public Property Tipo_Consulta As TipoConsulta
        Public Property Datos As DataTable
        Public Property Maximizado As Boolean
        Public Property FormularioPadre As Form

        Private dgDatos As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False}

        Public Sub New()
            Controls.Add(dgDatos)
            Size = New Size(900, 600)
        End Sub

        Public Sub Iniciar(ByVal Hoja As Papel)
            If Hoja Is Nothing Then Hoja = New Papel(27.94, 21.59, 0.762, 0.762, 0.977, 0.977)
            If Tipo_Consulta = TipoConsulta.PDF Then
                EscribirPDF(Hoja)
                Return
            End If
            Text = System.IO.Path.GetFileNameWithoutExtension(Replace(PathReporte, "\", "/"))
            dgDatos.DataSource = Datos
            If TopLevel Then
                If Maximizado Then WindowState = FormWindowState.Maximized
                Show()
            Else
                Dock = DockStyle.Fill
                FormBorderStyle = FormBorderStyle.None
                FormularioPadre.Controls.Add(Me)
                If Maximizado Then FormularioPadre.WindowState = FormWindowState.Maximized
                Show()
            End If
        End Sub

        Private Sub EscribirPDF(ByVal Hoja As Papel)
            ' The machine's fonts are not looked up: every text uses the font that PDFsharp carries.
            If PdfSharp.Fonts.GlobalFontSettings.FontResolver Is Nothing Then PdfSharp.Fonts.GlobalFontSettings.FontResolver = New PdfSharp.Snippets.Font.FailsafeFontResolver
            Dim documento As New PdfDocument
            Dim fuente As New XFont("Segoe WP", 7)
            Dim pagina As PdfPage = Nothing
            Dim grafico As XGraphics = Nothing
            Dim y As Double = 0
            Dim lineas As New List(Of String)
            lineas.Add(String.Join(" | ", Datos.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName)))
            For Each fila As DataRow In Datos.Rows
                lineas.Add(String.Join(" | ", fila.ItemArray.Select(Function(v) Convert.ToString(v))))
            Next
            For Each linea As String In lineas
                If pagina Is Nothing OrElse y > XUnit.FromCentimeter(Hoja.Alto - Hoja.MargenInferior).Point Then
                    If grafico IsNot Nothing Then grafico.Dispose()
                    pagina = documento.AddPage()
                    pagina.Height = XUnit.FromCentimeter(Hoja.Alto)
                    pagina.Width = XUnit.FromCentimeter(Hoja.Ancho)
                    grafico = XGraphics.FromPdfPage(pagina)
                    y = XUnit.FromCentimeter(Hoja.MargenSuperior).Point
                End If
                grafico.DrawString(linea, fuente, XBrushes.Black, XUnit.FromCentimeter(Hoja.MargenIzquierdo).Point, y)
                y += 10
            Next
            grafico.Dispose()
            documento.Save(Ruta_PDF)
        End Sub
    End Class
End Namespace

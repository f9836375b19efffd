''' <summary>
''' Poliza-Cobranza (Usr_EXCC2130): the collections policy lines of a station and dates, their
''' print, their saving and the import file PolizaCobranza.txt.
''' </summary>
Public Class PolizaCobranzaTests

    ''' <summary>
    ''' Both Guardar and Archivo write this path.
    ''' </summary>
    Private Const Archivo As String = "C:\GalnodorSystem\Temporales\PolizaCobranza.txt"

    Private Shared Function Abrir(ByVal s As Sesion, ByVal desde As Date, ByVal hasta As Date) As Usr_EXCC2130
        ' No option is chosen first, because this screen is already showing when the session
        ' starts.
        Dim p As Usr_EXCC2130 = s.Pantalla(Of Usr_EXCC2130)()
        p.cboEstaciones.SelectedValue = "101"
        p.DateTimePicker1.Value = desde
        p.DateTimePicker2.Value = hasta
        Return p
    End Function

    <Fact>
    Public Sub ProcesarImprimirYGuardarEscribeElArchivoDeLaPoliza()
        Using s As New Sesion("usuarioa")
            Dim p As Usr_EXCC2130 = Abrir(s, #11/3/2026#, #11/4/2026#)
            s.Boton("Procesar")
            ' Six detail rows over two days, matching the eight file lines below minus the two
            ' headers.
            Assert.Equal(6, p.DataGridView1.Rows.Count)
            ' The debits, marked '0', are 5000 + 1475.50 + 25 = 6500.50. The credits, marked '1',
            ' are 3000 + 2000 + 1500.50 = 6500.50.
            Assert.Equal(FormatNumber(6500.5, 2), p.lblSumaDebe.Text)
            Assert.Equal(FormatNumber(6500.5, 2), p.lblSumaHaber.Text)

            s.Boton("Imprimir")
            ' Single fails unless exactly one viewer is open. Its data must hold the grid's six
            ' rows.
            Dim visor As RG.Reports.frmViewer = Application.OpenForms.OfType(Of RG.Reports.frmViewer).Single
            Assert.Equal("rptEXCC2130", visor.Text)
            Assert.Equal(6, visor.Datos.Rows.Count)

            ' Deleting the list makes Abiertos wait for the line written by this Guardar.
            IO.File.Delete("abiertos.txt")
            s.Boton("Guardar")
            Assert.Equal({"Escritura realizada con éxito"}, s.Mensajes)
            Assert.Equal("|1|PC,11 PC3,'03/11/2026',1,1,'N','CARTERA DEL DIA 20261103','N'" & vbCrLf &
                         "|1.1|'110.1.2.1','','0',5000.00,'DEP-1103','DEPOSITO COBRANZA DEL DIA',''" & vbCrLf &
                         "|1.1|'105.1.1.1','','1',3000.00,'A-501','COBRO TRANSPORTES DEL VALLE',''" & vbCrLf &
                         "|1.1|'105.1.2.1','','1',2000.00,'B-601','COBRO FLETES RAPIDOS DEL NORTE',''" & vbCrLf &
                         "|1|PC,11 PC4,'04/11/2026',1,1,'N','CARTERA DEL DIA 20261104','N'" & vbCrLf &
                         "|1.1|'110.1.2.1','','0',1475.50,'DEP-1104','DEPOSITO COBRANZA DEL DIA',''" & vbCrLf &
                         "|1.1|'601.3','3','0',25.00,'DEP-1104','COMISION BANCARIA',''" & vbCrLf &
                         "|1.1|'105.1.1.1','','1',1500.50,'A-501','COBRO TRANSPORTES DEL VALLE',''" & vbCrLf, IO.File.ReadAllText(Archivo))
            ' The path is compared as recorded, without backslashes.
            Assert.Contains("notepad.exe C:GalnodorSystemTemporalesPolizaCobranza.txt", Abiertos)
        End Using
    End Sub

    <Fact>
    Public Sub SinFilasOConMasDeUnMesNoHayNadaQueImprimirNiGuardar()
        Using s As New Sesion("usuarioa")
            ' A span of two months is refused with "No se puede consultar, mas de un mes!". The
            ' next Imprimir finds no rows.
            Dim p As Usr_EXCC2130 = Abrir(s, #10/1/2026#, #12/1/2026#)
            s.Boton("Procesar")
            s.Boton("Imprimir")
            p.DateTimePicker1.Value = #11/3/2026#
            p.DateTimePicker2.Value = #11/3/2026#
            s.Boton("Procesar")
            ' One day gives three rows, matching that day's three detail lines in the file above.
            Assert.Equal(3, p.DataGridView1.Rows.Count)
            p.cboEstaciones.SelectedValue = "102"
            ' Changing the station empties the grid without Procesar.
            Assert.Equal(0, p.DataGridView1.Rows.Count)
            s.Boton("Guardar")
            s.Boton("Procesar")
            Assert.Equal(FormatNumber(0, 2), p.lblSumaDebe.Text)
            s.Boton("Guardar")
            ' The second Procesar adds no message. Its sums are zero, and the Guardar after it is
            ' still refused.
            Assert.Equal({"No se puede consultar, mas de un mes!", "No hay información, favor de procesar!", "No hay información, favor de procesar!", "No hay información, favor de procesar!"}, s.Mensajes)
        End Using
    End Sub

    <Fact>
    Public Sub GuardarUnSoloDiaEscribeSoloEsaPoliza()
        Using s As New Sesion("usuarioa")
            Abrir(s, #11/10/2026#, #11/10/2026#)
            s.Boton("Procesar")
            s.Boton("Guardar")
            Assert.Equal({"|1|PC,11 PC10,'10/11/2026',1,1,'N','CARTERA DEL DIA 20261110','N'",
                          "|1.1|'110.1.2.1','','0',800.00,'DEP-1110','DEPOSITO COBRANZA DEL DIA',''",
                          "|1.1|'105.1.3.1','','1',800.00,'B-602','COBRO CONSTRUCTORA LA LOMA',''"}, IO.File.ReadAllLines(Archivo))
            ' Archivo must write the same file again, without a new Procesar.
            IO.File.Delete(Archivo)
            s.Boton("Archivo")
            Assert.Equal(3, IO.File.ReadAllLines(Archivo).Length)
        End Using
    End Sub

    ''' <summary>The files that the notepad.exe and explorer.exe stand-ins were given, once noted.</summary>
    Friend Shared Function Abiertos() As String()
        ' Polls up to 50 × 100 ms. If the list never appears, it returns an empty array, so a
        ' Contains check fails instead of throwing.
        For i As Integer = 1 To 50
            If IO.File.Exists("abiertos.txt") Then Return IO.File.ReadAllLines("abiertos.txt")
            Threading.Thread.Sleep(100)
        Next
        Return {}
    End Function
End Class

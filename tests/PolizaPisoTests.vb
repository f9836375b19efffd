''' <summary>
''' Poliza-Piso (usrEXVT2135): the floor-sales and voucher policy lines of a station and dates,
''' their print and the import file PolizaPiso.txt.
''' </summary>
Public Class PolizaPisoTests

    Private Const Archivo As String = "C:\GalnodorSystem\Temporales\PolizaPiso.txt"

    Private Shared Function Abrir(ByVal s As Sesion, ByVal desde As Date, ByVal hasta As Date) As usrEXVT2135
        s.Opcion("Poliza-Piso")
        Dim p As usrEXVT2135 = s.Pantalla(Of usrEXVT2135)()
        p.cboEstaciones.SelectedValue = "101"
        p.DateTimePicker1.Value = desde
        p.DateTimePicker2.Value = hasta
        Return p
    End Function

    <Fact>
    Public Sub ProcesarImprimirYArchivoDePisoYDeVales()
        Using s As New Sesion("usuarioa")
            ' Opens Poliza-Piso for station 101 from 5 to 6 November 2026, a range of two days
            ' that stays within one month.
            Dim p As usrEXVT2135 = Abrir(s, #11/5/2026#, #11/6/2026#)
            s.Boton("Procesar")
            ' Six rows is three lines for each of the two days, matching the three detail lines
            ' per day in the file below.
            Assert.Equal(6, p.DataGridView1.Rows.Count)
            ' The debit total is 11600 + 5800 = 17400, and it must equal the credit total on the
            ' next line.
            Assert.Equal(FormatNumber(17400, 2), p.lblSumaDebe.Text)
            Assert.Equal(FormatNumber(17400, 2), p.lblSumaHaber.Text)
            s.Boton("Imprimir")
            Dim visor As RG.Reports.frmViewer = Application.OpenForms.OfType(Of RG.Reports.frmViewer).Single
            Assert.Equal("rptEXVT2135", visor.Text)
            ' The viewer is titled with the report name and gets the same six rows that the grid
            ' shows.
            Assert.Equal(6, visor.Datos.Rows.Count)

            IO.File.Delete("abiertos.txt")
            s.Boton("Archivo")
            ' Each day becomes one header line marked |1| and three detail lines marked |1.1|. The
            ' cash line is flagged '0' and balances the two lines flagged '1', for example
            ' 11600.00 = 10000.00 + 1600.00, where the tax is 16% of the sale.
            Assert.Equal({"|1|PI,11 PI5,'05/11/2026',1,1,'N','VENTA PISO DEL 20261105','N'",
                          "|1.1|'101.1.1','','0',11600.00,'PISO-1105','VENTA DE CONTADO',''",
                          "|1.1|'401.1','05','1',10000.00,'PISO-1105','VENTA DE COMBUSTIBLE',''",
                          "|1.1|'208.1.1','','1',1600.00,'PISO-1105','IVA TRASLADADO',''",
                          "|1|PI,11 PI6,'06/11/2026',1,1,'N','VENTA PISO DEL 20261106','N'",
                          "|1.1|'101.1.1','','0',5800.00,'PISO-1106','VENTA DE CONTADO',''",
                          "|1.1|'401.1','12','1',5000.00,'PISO-1106','VENTA DE COMBUSTIBLE',''",
                          "|1.1|'208.1.1','','1',800.00,'PISO-1106','IVA TRASLADADO',''"}, IO.File.ReadAllLines(Archivo))
            Assert.Contains("notepad.exe C:GalnodorSystemTemporalesPolizaPiso.txt", PolizaCobranzaTests.Abiertos)

            ' Choosing vouchers needs another Procesar before the totals and the file change.
            p.rdVales.PerformClick()
            s.Boton("Procesar")
            ' The voucher total is 2000 + 320 = 2320, and the import file is rewritten with only
            ' the voucher day.
            Assert.Equal(FormatNumber(2320, 2), p.lblSumaDebe.Text)
            s.Boton("Archivo")
            Assert.Equal({"|1|PV,11 PV5,'05/11/2026',1,1,'N','VENTA VALES DEL 20261105','N'",
                          "|1.1|'105.2.1','','0',2320.00,'VALES-1105','VALES RECIBIDOS',''",
                          "|1.1|'401.2','05','1',2000.00,'VALES-1105','VENTA CON VALES',''",
                          "|1.1|'208.1.1','','1',320.00,'VALES-1105','IVA TRASLADADO',''"}, IO.File.ReadAllLines(Archivo))
            ' One success message comes from each Archivo press; Procesar and Imprimir raised none
            ' here.
            Assert.Equal({"Escritura realizada con éxito", "Escritura realizada con éxito"}, s.Mensajes)
        End Using
    End Sub

    <Fact>
    Public Sub SinProcesarConMasDeUnMesOSinLineasNoHayArchivo()
        Using s As New Sesion("usuarioa")
            ' A range from 1 October to 1 December spans more than one month, so Procesar refuses
            ' it.
            Dim p As usrEXVT2135 = Abrir(s, #10/1/2026#, #12/1/2026#)
            s.Boton("Imprimir")
            s.Boton("Procesar")
            p.DateTimePicker1.Value = #11/6/2026#
            p.DateTimePicker2.Value = #11/6/2026#
            s.Boton("Procesar")
            ' Narrowed to 6 November, only that day's three floor-sale lines remain.
            Assert.Equal(3, p.DataGridView1.Rows.Count)
            ' Switching to vouchers empties the grid and resets the total to 0.00 with no
            ' Procesar.
            p.rdVales.PerformClick()
            Assert.Equal(0, p.DataGridView1.Rows.Count)
            Assert.Equal("0.00", p.lblSumaDebe.Text)
            s.Boton("Archivo")
            ' With no lines, Archivo writes no file and reports that nothing was found.
            Assert.False(IO.File.Exists(Archivo))
            ' Messages arrive in the order of the presses: Imprimir before any processing, then
            ' the range over a month, then the empty Archivo.
            Assert.Equal({"No hay información, favor de procesar!", "No se puede consultar, mas de un mes!", "No se encontraron resultados!"}, s.Mensajes)
        End Using
    End Sub
End Class

''' <summary>
''' Conciliaciones: the summary of the voucher policies captured, of one station or of all, the
''' export of the reconciled days, the monitoring of the bank statement and the refused cases.
''' </summary>
Public Class ConciliacionesTests

    ''' <summary>
    ''' A Label has no PerformClick, so reflection finds the protected instance method OnClick and
    ''' calls it with empty event args. This raises the control's Click handlers just as a user's
    ''' click would.
    ''' </summary>
    Private Shared Sub Pulsar(ByVal control As Control)
        control.GetType.GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Selects the option, then sets both ends of the range and station 102 before pressing Buscar,
    ''' so the search reads the final values. The screen is returned for the caller's assertions.
    ''' </summary>
    Private Shared Function Resumen(ByVal s As Sesion, ByVal desde As Date, ByVal hasta As Date) As usrConciliaciones
        s.Opcion("Conciliaciones")
        Dim c As usrConciliaciones = s.Pantalla(Of usrConciliaciones)()
        c.dtFecha.Value = desde
        c.dtFecha2.Value = hasta
        c.cboEstaciones.SelectedValue = "102"
        c.btnBuscar.PerformClick()
        Return c
    End Function

    ''' <summary>
    ''' Reads one named column from every row, in grid order, as strings. The totals row is
    ''' included, so index 0 is the first day and the last entry is the totals.
    ''' </summary>
    Private Shared Function Columna(ByVal c As usrConciliaciones, ByVal nombre As String) As String()
        Return c.dgResultados.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(nombre).Value)).ToArray
    End Function

    <Fact>
    Public Sub ElResumenMarcaLosDiasConciliadosYSuArchivoSeExporta()
        Using s As New Sesion("usuarioa")
            Dim c As usrConciliaciones = Resumen(s, #11/20/2026#, #11/24/2026#)
            ' The range spans five days, but the grid holds four station rows. The fifth row, with
            ' a blank station, is the totals row.
            Assert.Equal({"102", "102", "102", "102", ""}, Columna(c, "ESTACION"))
            Assert.Equal({"PV", "PV", "PV", "PV", "TOTALES"}, Columna(c, "TIPOPOLIZA"))
            Assert.Equal(FormatNumber(1500, 2), Columna(c, "CONCILIADO")(0))
            Assert.Equal(FormatNumber(0, 2), Columna(c, "DIFERENCIA")(0))
            ' The first day's difference is zero and the fourth day's is 1800. The export below
            ' includes the first day's policy.
            Assert.Equal(FormatNumber(1800, 2), Columna(c, "DIFERENCIA")(3))
            Assert.Equal("[[Click aqui para obtener las polizas]]", c.Label3.Text)

            ' The click writes the export file, then changes the label's text. The file is read
            ' right after Pulsar returns.
            Pulsar(c.Label3)
            Dim archivo As String() = IO.File.ReadAllLines("C:\GalnodorSystem\Temporales\PolizaConciliacionVales.txt")
            Assert.Contains("|1|F,11 PV20,20/11/2026,1500.00,,POLIZA DE VALES ESTACION 102,102,", archivo)
            Assert.Contains("1130001000102,102,VALES 20/11,1500.00,0,VALES DE COMBUSTIBLE POR COBRAR,,", archivo)
            ' The IVA amount, 206.90, matches 1500 × 16 / 116 rounded to cents.
            Assert.Contains("2160001000102,102,VALES 20/11,206.90,1,IVA TRASLADADO,,", archivo)
            ' The policy marked PV23 must not appear in the file. A single-day search for that
            ' day, in the refusal test, gives "No hay ningun dia conciliado!".
            Assert.DoesNotContain(archivo, Function(l) l.Contains("PV23"))
            Assert.Equal({"Escritura realizada con éxito"}, s.Mensajes)
            Assert.Equal("Archivo Procesado!", c.Label3.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TodasLasEstacionesYSeguimientoDeMovimientos()
        Using s As New Sesion("usuarioa")
            Dim c As usrConciliaciones = Resumen(s, #11/23/2026#, #11/23/2026#)
            ' The first click switches to all stations and disables the station combo, so the next
            ' Buscar returns one row per station plus totals.
            Pulsar(c.Label1)
            Assert.False(c.cboEstaciones.Enabled)
            c.btnBuscar.PerformClick()
            Assert.Equal({"102", "201", ""}, Columna(c, "ESTACION"))
            Assert.Equal(FormatNumber(2750, 2), Columna(c, "MONTOPOLIZA")(2))
            ' A second click restores the label and refills the grid with station 102 alone,
            ' without another Buscar.
            Pulsar(c.Label1)
            Assert.Equal("Estación:", c.Label1.Text)
            Assert.Equal({"102", ""}, Columna(c, "ESTACION"))

            ' This button switches the grid to bank movements, and Label3 reflects the new view.
            c.btnTodasEstaciones.PerformClick()
            Assert.Equal("--SEGUIMIENTO A MOVIMIENTOS--", c.Label3.Text)
            ' Single fails unless exactly one row carries that description.
            Dim comision As DataGridViewRow = c.dgResultados.Rows.Cast(Of DataGridViewRow).Single(Function(r) r.Cells("DETALLADA").Value = "COMISION MENSUAL")
            ' Date and withdrawal are compared as the grid's strings: day-month-year with dashes,
            ' and the amount with two decimals.
            Assert.Equal({"0125091377", "21-11-2026", "35.00"}, {comision.Cells("CUENTA").Value, comision.Cells("FECHA").Value, comision.Cells("RETIROS").Value})
        End Using
    End Sub

    <Fact>
    Public Sub SeRechazanMasDeDiezDiasYElArchivoSinDiasConciliados()
        Using s As New Sesion("usuarioa")
            ' The range covers twelve days inclusive, over the ten-day limit, so the search is
            ' refused with a message.
            Dim c As usrConciliaciones = Resumen(s, #11/13/2026#, #11/24/2026#)
            Assert.Contains("Por Performance no se puede procesar mas de 10 dias!", s.Mensajes)
            c.dtFecha.Value = #11/23/2026#
            c.btnBuscar.PerformClick()
            ' Clearing here leaves only the three messages of the clicks below in the list.
            s.Mensajes.Clear()
            Pulsar(c.Label3)
            s.Boton("Cobranza")
            s.Boton("Piso")
            Assert.Equal({"No hay ningun dia conciliado!", "Modulo en Etapa de  Analisis!", "Modulo en Etapa de  Analisis!"}, s.Mensajes)
        End Using
    End Sub
End Class

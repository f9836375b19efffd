''' <summary>
''' The start: the main window, its eight options for each kind of user, and the version check.
''' </summary>
Public Class InicioTests

    Private Shared Function Estado(ByVal s As Sesion) As String
        ' Each option's text in the order of s.Opciones, with " (no)" added when it is disabled,
        ' joined by commas.
        Return String.Join(", ", s.Opciones.Select(Function(b) b.Text & If(b.Enabled, "", " (no)")))
    End Function

    <Fact>
    Public Sub UsuarioaVeLasOchoOpcionesYLosBotonesDePolizaCobranza()
        Using s As New Sesion("usuarioa")
            Assert.Equal("Welridor", s.Principal.Text)
            ' For usuarioa, the five options before the C- ones are enabled and the three C-
            ' options are disabled.
            Assert.Equal("Poliza-Cobranza, Notas-Credito, Poliza-Piso, Antigüedad Saldos, Conciliaciones, C-Vales (no), C-Cobranza (no), C-Piso (no)", Estado(s))
            ' Controls.Find searches nested containers, and the first match is the bar. The X
            ' button and hidden buttons are left out.
            Assert.Equal({"Imprimir", "Procesar", "Guardar", "Archivo"}, Sesion.Controles(s.Principal.Controls.Find("BarraMenu", True)(0)).OfType(Of Button).Where(Function(b) b.Visible AndAlso b.Text <> "X").Select(Function(b) b.Text))
            ' The Poliza-Cobranza screen is already showing at start, with no option chosen.
            Assert.True(s.Pantalla(Of Usr_EXCC2130).Visible)
            Assert.Empty(s.Mensajes)
        End Using
    End Sub

    <Fact>
    Public Sub LasOpcionesQueSePuedenElegirSiguenAlUsuario()
        Using s As New Sesion("CobranzaZN")
            ' With Conciliaciones disabled for this user, choosing it does not show its screen.
            Assert.Equal("Poliza-Cobranza, Notas-Credito, Poliza-Piso, Antigüedad Saldos, Conciliaciones (no), C-Vales (no), C-Cobranza (no), C-Piso (no)", Estado(s))
            s.Opcion("Conciliaciones")
            Assert.False(s.Pantalla(Of usrConciliaciones).Visible)
        End Using
        Using s As New Sesion("conta01")
            ' This user has the reverse: Antigüedad Saldos is disabled and Conciliaciones is
            ' enabled.
            Assert.Equal("Poliza-Cobranza, Notas-Credito, Poliza-Piso, Antigüedad Saldos (no), Conciliaciones, C-Vales (no), C-Cobranza (no), C-Piso (no)", Estado(s))
            s.Opcion("Conciliaciones")
            Assert.True(s.Pantalla(Of usrConciliaciones).Visible)
        End Using
    End Sub

    <Fact>
    Public Sub UnaVersionAnteriorALaMinimaCierraLaVentana()
        ' datos.xml is looked up beside the assembly that holds frmPrincipal.
        Dim ruta As String = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(SIO8Plantillas.frmPrincipal).Assembly.Location), "datos.xml")
        Dim original As String = IO.File.ReadAllText(ruta)
        Try
            ' Raising the minimum above 2015.01.01 must make the start dispose of the main window.
            IO.File.WriteAllText(ruta, original.Replace("<VersionMinima>2015.01.01</VersionMinima>", "<VersionMinima>2016.01.01</VersionMinima>"))
            Using s As New Sesion("usuarioa")
                Assert.True(s.Principal.IsDisposed)
            End Using
        Finally
            ' The original text is written back in Finally, so later tests read the file as it
            ' was, even when the assertion fails.
            IO.File.WriteAllText(ruta, original)
        End Try
    End Sub
End Class

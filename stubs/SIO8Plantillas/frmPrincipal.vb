' Stand-in for SIO8Plantillas.frmPrincipal, the maker's main-window template, which can't be had.
' Sign-in is not rebuilt: the user is the one already set, else the first command-line argument,
' else the system's user. The stations and the minimum version come from datos.xml, the data of
' the services' stand-in, copied beside the program.
Namespace SIO8Plantillas

    Public Class frmPrincipal
        Inherits Form

        Public Enum TipoImpresion
            Normal
        End Enum

        Public Event Inicio()
        Public Event ErrorVersion()
        Public Event OpcionSeleccionada(ByVal idx As Integer, ByVal Texto As String)
        Public Event Boton_Click(ByVal Posicion As Integer, ByVal BotonTexto As String)

        Public Property Modulo As String
        Public Property Version As String
        Public Property Usuario As String

        Private pnlOpciones As New FlowLayoutPanel With {.Name = "pnlOpciones", .Dock = DockStyle.Left, .Width = 170, .FlowDirection = FlowDirection.TopDown, .WrapContents = False, .AutoScroll = True}
        Private pnlContenido As New Panel With {.Name = "pnlContenido", .Dock = DockStyle.Fill}
        Private WithEvents BarraMenu As New RG.Controls.ctrBarraMenusDinamico With {.Name = "BarraMenu", .Dock = DockStyle.Top, .CerrarVisible = False}
        Private Pantallas As New List(Of Control)
        Private Actual As Integer = -1

        Public Sub New()
            Controls.Add(pnlContenido)
            Controls.Add(pnlOpciones)
            Controls.Add(BarraMenu)
            Size = New Size(1200, 760)
        End Sub

        Public Property Titulo As String
            Get
                Return Text
            End Get
            Set(ByVal value As String)
                Text = value
                BarraMenu.Titulo = value
            End Set
        End Property

        Private Shared Function Datos() As DataSet
            Dim ds As New DataSet
            ds.ReadXml(System.IO.Path.Combine(System.IO.Path.GetDirectoryName(GetType(frmPrincipal).Assembly.Location), "datos.xml"))
            Return ds
        End Function

        Public Sub IniciarAplicacion()
            If String.IsNullOrEmpty(Usuario) Then
                Dim argumentos As String() = Environment.GetCommandLineArgs()
                Usuario = If(argumentos.Length > 1, argumentos(1), Environment.UserName)
            End If
            If New System.Version(Version) < New System.Version(CStr(Datos.Tables("Aplicacion").Rows(0)("VersionMinima"))) Then
                RaiseEvent ErrorVersion()
            Else
                RaiseEvent Inicio()
            End If
        End Sub

        Public Function Estaciones() As DataTable
            Return Datos.Tables("Estacion").DefaultView.ToTable(False, "ID", "NOMBRE")
        End Function

        Public Sub AgregarOpcion(ByVal Pantalla As Control, ByVal Maximizar As Boolean, ByVal Descripcion As String, ByVal Imagen As Image, ByVal ImagenSeleccion As Image, ByVal Habilitada As Boolean)
            Dim idx As Integer = Pantallas.Count
            Pantalla.Dock = DockStyle.Fill
            Pantalla.Visible = False
            pnlContenido.Controls.Add(Pantalla)
            Pantallas.Add(Pantalla)
            Dim opcion As New Button With {.Text = Pantalla.Text, .Image = Imagen, .Enabled = Habilitada, .Width = 160, .Height = 40, .ImageAlign = ContentAlignment.MiddleLeft}
            AddHandler opcion.Click, Sub()
                                         SeleccionaOpcion(idx)
                                         RaiseEvent OpcionSeleccionada(idx, Pantalla.Text)
                                     End Sub
            pnlOpciones.Controls.Add(opcion)
        End Sub

        Public Sub SeleccionaOpcion(ByVal idx As Integer)
            For i As Integer = 0 To Pantallas.Count - 1
                Pantallas(i).Visible = (i = idx)
            Next
            Actual = idx
        End Sub

        Public Sub AgregarBoton(ByVal Texto As String, ByVal Imagen As Image, ByVal ImagenSeleccion As Image)
            BarraMenu.AgregarBoton(Texto, Imagen, ImagenSeleccion)
        End Sub

        Public Sub QuitarBotones()
            BarraMenu.QuitarBotones()
        End Sub

        Private Sub BarraMenu_ClickBoton(ByVal Nombre As String) Handles BarraMenu.ClickBoton
            RaiseEvent Boton_Click(Actual, Nombre)
        End Sub

        Public Sub Mensaje(ByVal Texto As String)
            MessageBox.Show(Texto, Titulo)
        End Sub

        Public Sub Imprimir(ByVal Datos As DataTable, ByVal RutaReporte As String, ByVal Tipo As TipoImpresion, ByVal Parametro1 As String, ByVal Parametro2 As String,
                            ByVal Alto As Double, ByVal Ancho As Double, ByVal MargenIzquierdo As Double, ByVal MargenDerecho As Double, ByVal MargenSuperior As Double, ByVal MargenInferior As Double)
            Dim visor As New RG.Reports.frmViewer With {.PathReporte = RutaReporte, .Datos = Datos, .Tipo_Consulta = RG.Reports.frmViewer.TipoConsulta.Normal}
            visor.Iniciar(New RG.Reports.Papel(Alto, Ancho, MargenIzquierdo, MargenDerecho, MargenSuperior, MargenInferior))
        End Sub
    End Class

    ' Stand-in for SIO8Plantillas.frmReporteMain: the window that hosts a report viewer.
    Public Class frmReporteMain
        Inherits Form

        Public Sub New()
            Size = New Size(1000, 700)
            Text = "Reporte"
        End Sub
    End Class
End Namespace

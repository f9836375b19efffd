' Stand-in for RG.Controls.ctrBarraMenusDinamico, the maker's menu bar, which can't be had.
' A title, a row of buttons and a close button; only the members that the project calls.
Namespace RG.Controls

    Public Enum Fondo
        Obscuro
        Decorado
    End Enum

    Public Enum ColorLetras
        Claro
    End Enum

    Public Class ctrBarraMenusDinamico
        Inherits UserControl

        Public Event Cerrar()
        Public Event ClickBoton(ByVal Nombre As String)

        Private lblTitulo As New Label With {.Dock = DockStyle.Left, .AutoSize = True, .TextAlign = ContentAlignment.MiddleLeft}
        Private pnlBotones As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .WrapContents = False}
        Private WithEvents btnCerrar As New Button With {.Dock = DockStyle.Right, .Text = "X", .Width = 40}

        Public Sub New()
            Controls.Add(pnlBotones)
            Controls.Add(lblTitulo)
            Controls.Add(btnCerrar)
            Height = 53
        End Sub

        Public Property Titulo() As String
            Get
                Return lblTitulo.Text
            End Get
            Set(ByVal value As String)
                lblTitulo.Text = value
            End Set
        End Property

        Public Property ColorFondo() As Fondo
            Get
                Return IIf(BackColor = Color.DimGray, Fondo.Obscuro, Fondo.Decorado)
            End Get
            Set(ByVal value As Fondo)
                BackColor = IIf(value = Fondo.Obscuro, Color.DimGray, Color.SteelBlue)
            End Set
        End Property

        Public Property ColorLtras() As ColorLetras
            Get
                Return ColorLetras.Claro
            End Get
            Set(ByVal value As ColorLetras)
                ForeColor = Color.White
            End Set
        End Property

        Public Property CerrarVisible() As Boolean
            Get
                Return btnCerrar.Visible
            End Get
            Set(ByVal value As Boolean)
                btnCerrar.Visible = value
            End Set
        End Property

        ' The bar has no Home, Imprimir, Minimizar or Opciones buttons; the flags are only kept.
        Public Property HomeVisible() As Boolean
        Public Property ImprimirVisible() As Boolean
        Public Property MinimizarVisible() As Boolean
        Public Property OpcionesVisible() As Boolean

        Public Sub AgregarBoton(ByVal Texto As String, ByVal Imagen As Image, ByVal ImagenSeleccion As Image)
            Dim boton As New Button With {.Text = Texto, .Image = Imagen, .AutoSize = True, .ForeColor = Color.Black}
            AddHandler boton.Click, Sub() RaiseEvent ClickBoton(Texto)
            pnlBotones.Controls.Add(boton)
        End Sub

        Public Sub QuitarBotones()
            pnlBotones.Controls.Clear()
        End Sub

        Private Sub btnCerrar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCerrar.Click
            RaiseEvent Cerrar()
        End Sub
    End Class
End Namespace

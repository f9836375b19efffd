''' <summary>
''' One user's session of the program under test: the main window opened as My.Application opens
''' it, for the user given, and a clock that answers the modal windows that the jobs open. A
''' message box is read into Mensajes and closed; any other modal window gets the next answer
''' queued with Responder, or is closed unanswered (and noted in Mensajes) when none is queued.
''' The services' stand-in must be listening (see README).
''' </summary>
Public Class Sesion
    Implements IDisposable

    Public ReadOnly Principal As frmPrincipal
    Public ReadOnly Mensajes As New List(Of String)
    Private ReadOnly Respuestas As New Queue(Of Action(Of Form))
    Private ReadOnly Atendidos As New HashSet(Of Form)
    Private WithEvents Reloj As New Timer With {.Interval = 50}

    Public Sub New(ByVal usuario As String)
        Reloj.Start()
        Principal = New frmPrincipal With {.Usuario = usuario}
        Principal.Show()
        Application.DoEvents()
    End Sub

    ''' <summary>The button of that text on the main window's bar, pressed.</summary>
    Public Sub Boton(ByVal texto As String)
        Controles(Principal.Controls.Find("BarraMenu", True)(0)).OfType(Of Button).First(Function(b) b.Text = texto).PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>The entries of the list at the side, in order.</summary>
    Public Function Opciones() As List(Of Button)
        Return Principal.Controls.Find("pnlOpciones", True)(0).Controls.Cast(Of Button).ToList
    End Function

    ''' <summary>The entry of that text picked from the list, as the user picks it.</summary>
    Public Sub Opcion(ByVal texto As String)
        Opciones.First(Function(b) b.Text = texto).PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>The screen of that type, as the main window hosts it.</summary>
    Public Function Pantalla(Of T As Control)() As T
        Return Controles(Principal).OfType(Of T).First
    End Function

    ''' <summary>The next modal window that is not a message box is handed to accion.</summary>
    Public Sub Responder(ByVal accion As Action(Of Form))
        Respuestas.Enqueue(accion)
    End Sub

    Private Sub Reloj_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Reloj.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
            If Atendidos.Contains(f) Then Continue For
            Dim texto = f.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            If texto IsNot Nothing Then
                Atendidos.Add(f)
                Mensajes.Add(CStr(texto.GetValue(f)))
                f.Close()
            ElseIf f.Modal Then
                Atendidos.Add(f)
                If Respuestas.Count > 0 Then
                    ' Run out of this tick, so the clock answers the message boxes that it brings up.
                    Dim accion As Action(Of Form) = Respuestas.Dequeue()
                    f.BeginInvoke(New MethodInvoker(Sub() accion(f)))
                Else
                    Mensajes.Add("(sin respuesta) " & f.Text)
                    f.Close()
                End If
            End If
        Next
    End Sub

    ''' <summary>Every control inside c, depth first.</summary>
    Public Shared Function Controles(ByVal c As Control) As List(Of Control)
        Dim todos As New List(Of Control)
        For Each hijo As Control In c.Controls
            todos.Add(hijo)
            todos.AddRange(Controles(hijo))
        Next
        Return todos
    End Function

    ''' <summary>Answers an open-file dialog with the file given, as the user types it.</summary>
    Public Shared Sub ElegirArchivo(ByVal dialogo As Form, ByVal ruta As String)
        Dim etiqueta = Controles(dialogo).OfType(Of Label).First(Function(l) l.Text = "File name:")
        Controles(dialogo).OfType(Of ComboBox).First(Function(c) Math.Abs(c.Top - etiqueta.Top) < 10).Text = ruta
        Controles(dialogo).OfType(Of Button).First(Function(b) b.Text = "Open").PerformClick()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Reloj.Stop()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
            f.Close()
        Next
        Principal.Dispose()
    End Sub
End Class

''' <summary>
''' The day cell UDia, which no screen uses yet: its counts, its day padding and its events.
''' </summary>
Public Class UDiaTests

    ''' <summary>
    ''' Calls the control's non-public handler by reflection, so the event fires as it would from a
    ''' real click.
    ''' </summary>
    Private Shared Sub Pulsar(ByVal control As Control, ByVal metodo As String, ByVal argumento As EventArgs)
        control.GetType.GetMethod(metodo, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {argumento})
    End Sub

    <Fact>
    Public Sub LosConteosSeMuestranConDosDecimalesYElDiaConDosCifras()
        Dim dia As New UDia
        Dim colorInicial As Color = dia.lbldia.BackColor
        dia.Pendientes = 0
        Assert.Equal("", dia.Label4.Text)
        Assert.Equal(colorInicial, dia.lbldia.BackColor)
        ' A value of 2.5 reads back as 2 and shows as 2.00. Any nonzero count turns the day label
        ' red, and setting 0 restores the starting color and empties the text.
        dia.Pendientes = 2.5
        Assert.Equal(2.0, dia.Pendientes)
        Assert.Equal(FormatNumber(2, 2), dia.Label4.Text)
        Assert.Equal(Color.Red, dia.lbldia.BackColor)
        dia.Pendientes = 0
        Assert.Equal(colorInicial, dia.lbldia.BackColor)
        dia.Terminados = 3
        ' A negative count leaves its label empty, the same as zero.
        dia.Cancelados = -1
        Assert.Equal(FormatNumber(3, 2), dia.Label5.Text)
        Assert.Equal("", dia.Label6.Text)
        Assert.Equal(0, dia.Dia)
        ' The day starts at 0 and is shown padded to two digits, so 7 becomes "07".
        dia.Dia = 7
        Assert.Equal("07", dia.lbldia.Text)
        dia.Dia = 12
        Assert.Equal(12, dia.Dia)
    End Sub

    <Fact>
    Public Sub CadaClicLevantaSuEvento()
        Dim dia As New UDia
        Dim eventos As New List(Of String)
        ' Seleccionado passes the cell itself as sender, while each count event passes the link
        ' label that was clicked.
        AddHandler dia.Seleccionado, Sub(s) eventos.Add("Seleccionado " & s.GetType.Name)
        AddHandler dia.Pendientes_Click, Sub(s) eventos.Add("Pendientes " & CType(s, Control).Name)
        AddHandler dia.Terminados_Click, Sub(s) eventos.Add("Terminados " & CType(s, Control).Name)
        AddHandler dia.Cancelados_Click, Sub(s) eventos.Add("Cancelados " & CType(s, Control).Name)
        Pulsar(dia.lbldia, "OnClick", EventArgs.Empty)
        ' No link is needed in the arguments, so Nothing is passed.
        Pulsar(dia.Label4, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(Nothing))
        Pulsar(dia.Label5, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(Nothing))
        Pulsar(dia.Label6, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(Nothing))
        Assert.Equal({"Seleccionado UDia", "Pendientes Label4", "Terminados Label5", "Cancelados Label6"}, eventos)
    End Sub
End Class

''' <summary>
''' Shows one day's number together with three counts, each rendered in its own link label. Setting
''' a count rounds it to a whole number, then either shows it with two decimals or blanks the link
''' when the count is not positive. Only the pending count also turns the day label red. Clicks on
''' the cell background raise Seleccionado with the cell itself, while clicks on a count link raise
''' that count's own event.
''' </summary>
Public Class UDia

    Private _seleccion As Boolean

    Public Event Seleccionado(ByVal sender As Object)

    ''' <summary>
    ''' Counts are held as whole numbers even though the properties take and return Double.
    ''' </summary>
    Private _Pendientes As Integer
    Private _Terminados As Integer
    Private _Cancelados As Integer
    Public Event Pendientes_Click(ByVal sender As Object)
    Public Event Terminados_Click(ByVal sender As Object)
    Public Event Cancelados_Click(ByVal sender As Object)

    Public Property Pendientes() As Double
        Get
            Return _Pendientes
        End Get
        Set(ByVal value As Double)
            ' CInt rounds to the nearest whole number with ties to even, so 2.5 stores 2 and 3.5
            ' stores 4; FormatNumber then shows 4 as 4.00.
            _Pendientes = CInt(value)
            If _Pendientes > 0 Then

                Label4.Text = FormatNumber(_Pendientes, 2)
                lbldia.BackColor = Color.Red

            Else

                ' Zero or negative counts show an empty link, and the day label loses the red.
                Label4.Text = ""
                lbldia.ResetBackColor()

            End If
            Aplicar_Color()
        End Set
    End Property

    Public Property Terminados() As Double
        Get
            Return (_Terminados)
        End Get
        Set(ByVal value As Double)
            _Terminados = CInt(value)

            If _Terminados > 0 Then

                Label5.Text = FormatNumber(_Terminados, 2)

            Else
                Label5.Text = ""
            End If

        End Set
    End Property

    Public Property Cancelados() As Double
        Get
            Return _Cancelados
        End Get
        Set(ByVal value As Double)
            _Cancelados = CInt(value)
            If _Cancelados > 0 Then

                Label6.Text = FormatNumber(_Cancelados, 2)

            Else

                Label6.Text = ""

            End If
        End Set
    End Property
    Public Property Dia() As Integer
        Get
            Return CInt(lbldia.Text)

        End Get
        Set(ByVal value As Integer)
            ' Single digits get a leading zero, so 7 shows as 07; the getter parses the text back,
            ' turning 07 into 7.
            If value < 10 Then
                lbldia.Text = "0" & CStr(value)

            Else

                lbldia.Text = CStr(value)

            End If


        End Set
    End Property
    Public Property Seleccion() As Boolean
        Get
            Return _seleccion
        End Get
        Set(ByVal value As Boolean)
            If value = True Then
            Else

            End If
            _seleccion = value

        End Set
    End Property

    ''' <summary>
    ''' One handler covers the control and its background parts, so a click anywhere except a count
    ''' link raises Seleccionado with this cell as sender, whatever child was clicked.
    ''' </summary>
    Private Sub TableLayoutPanel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Click, TableLayoutPanel1.Click, TableLayoutPanel2.Click, lbldia.Click, Panel2.Click
        RaiseEvent Seleccionado(Me)
    End Sub

    Private Sub Aplicar_Color()

        Select Case _Cancelados
            Case Is > 2

        End Select


    End Sub
    Private Sub UDia_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Aplicar_Color()

    End Sub

    ''' <summary>
    ''' Link events pass the clicked label, not this cell, as sender; a blank label has no text to
    ''' click.
    ''' </summary>
    Private Sub Label4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Label4.LinkClicked

        RaiseEvent Pendientes_Click(Label4)
    End Sub

    Private Sub Label5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Label5.LinkClicked
        RaiseEvent Terminados_Click(Label5)
    End Sub

    Private Sub Label6_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Label6.LinkClicked
        RaiseEvent Cancelados_Click(Label6)
    End Sub
End Class

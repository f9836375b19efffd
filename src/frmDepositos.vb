Imports RG.Controls

Public Class frmDepositos

    Dim dtDepositos As New DataTable
    Dim dtSumas As New DataTable

    Private Sub frmDepositos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The stations are those the main window lists. The dialog is shown with no owner, so
            ' the main window is taken from the open forms of the application.
            cboEstaciones.DisplayMember = "NOMBRE"
            cboEstaciones.ValueMember = "ID"
            cboEstaciones.DataSource = Application.OpenForms.OfType(Of frmPrincipal).First.Estaciones()
            dtFecha.Value = Today
            dtFecha2.Value = Today
            dtFechaDeposito.Value = Today

            ' The kinds are those whose sums the listing carries, in the same order as dtSumas.
            cboTipoDeposito.Items.Clear()
            cboTipoDeposito.Items.AddRange(New String() {"CHEQUE BTE", "CHEQUE OTROS", "EFECTIVO", "TRANSFERENCIA", "TARJETA CREDITO", "CLIENTE CREDITO", "AJUSTE"})
            cboTipoDeposito.SelectedIndex = 0

            BarraMenu.QuitarBotones()
            BarraMenu.Titulo = "Depositos"
            BarraMenu.CerrarVisible = True
            BarraMenu.ColorFondo = Fondo.Decorado
            BarraMenu.ColorLtras = ColorLetras.Claro
            BarraMenu.AgregarBoton("Consultar", Nothing, Nothing)
            BarraMenu.AgregarBoton("Guardar", Nothing, Nothing)

            Consultar()
        Catch ex As Exception
            MsgBox(ex.Message.ToString)
        End Try
    End Sub

    Private Sub BarraMenu_Cerrar() Handles BarraMenu.Cerrar
        Me.Close()
    End Sub

    Private Sub BarraMenu_ClickBoton(ByVal Nombre As String) Handles BarraMenu.ClickBoton
        Try
            If Nombre = "Consultar" Then
                Consultar()
            End If
            If Nombre = "Guardar" Then
                Guardar()
            End If
        Catch ex As Exception
            MsgBox(ex.Message.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Lists the deposits of the station between the two dates, and the sums of each kind.
    ''' </summary>
    Public Sub Consultar()
        Dim Depositos() As wsCreditos.Depositos
        ' Formatting and parsing back drops the time of day, so the service receives dates at
        ' midnight.
        Depositos = wsCre.Detalle_Depositos_2Fechas_V2(cboEstaciones.SelectedValue, CDate(Format(dtFecha.Value, "yyyy-MM-dd")), CDate(Format(dtFecha2.Value, "yyyy-MM-dd")), cboEstaciones.Text, zona)

        dtDepositos = New DataTable
        With dtDepositos.Columns
            .Add("FOLIO")
            .Add("TIPO")
            .Add("FECHA")
            .Add("CONCEPTO")
            .Add("IMPORTE")
            .Add("OBSERVACION")
            .Add("FOLIO TRANSF")
            .Add("CTA ORIGEN")
            .Add("BANCO")
        End With
        For Each deposito As wsCreditos.Depositos In Depositos
            Dim fila As DataRow = dtDepositos.NewRow
            fila("FOLIO") = deposito.intDeposito
            fila("TIPO") = deposito.strtipoDeposito
            fila("FECHA") = deposito.datFecha.ToShortDateString
            fila("CONCEPTO") = deposito.strconcepto
            fila("IMPORTE") = FormatNumber(deposito.dblImporte, 2)
            fila("OBSERVACION") = deposito.strObservacion
            fila("FOLIO TRANSF") = deposito.strFoliotransferencia
            fila("CTA ORIGEN") = deposito.strCuentaOrigen
            fila("BANCO") = deposito.strBancoOCuentaOrsan
            dtDepositos.Rows.Add(fila)
        Next
        dgResultados.DataSource = dtDepositos
        dgResultados.Columns("IMPORTE").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

        ' Every row carries the sums of the whole answer, so they are read from the first one; an
        ' empty answer shows zeros.
        Dim sumas As New wsCreditos.Depositos
        If Depositos.Length > 0 Then
            sumas = Depositos(0)
        End If
        dtSumas = New DataTable
        dtSumas.Columns.Add("TIPO")
        dtSumas.Columns.Add("SUMA")
        dtSumas.Rows.Add("CHEQUE BTE", FormatNumber(sumas.suma_cheq_bte, 2))
        dtSumas.Rows.Add("CHEQUE OTROS", FormatNumber(sumas.suma_cheq_otros, 2))
        dtSumas.Rows.Add("EFECTIVO", FormatNumber(sumas.suma_efectivo, 2))
        dtSumas.Rows.Add("TRANSFERENCIA", FormatNumber(sumas.suma_transf, 2))
        dtSumas.Rows.Add("TARJETA CREDITO", FormatNumber(sumas.suma_tarjcredito, 2))
        dtSumas.Rows.Add("CLIENTE CREDITO", FormatNumber(sumas.suma_clientecredito, 2))
        dtSumas.Rows.Add("AJUSTE", FormatNumber(sumas.suma_ajuste, 2))
        dgSumas.DataSource = dtSumas
        dgSumas.Columns("SUMA").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
    End Sub

    ''' <summary>
    ''' Captures a new deposit of the station and lists again.
    ''' </summary>
    Public Sub Guardar()
        Dim Capturado() As wsCreditos.Depositos
        If Not IsNumeric(txtImporte.Text) Then
            MsgBox("Importe Invalido!")
            Return
        End If
        ' Number 0 asks for a new deposit; the deposit date is also its transfer or application
        ' date.
        Capturado = wsCre.Captura_Depositos(0, cboTipoDeposito.Text, cboEstaciones.SelectedValue, CDate(Format(dtFechaDeposito.Value, "yyyy-MM-dd")), txtConcepto.Text, CDec(txtImporte.Text), txtObservacion.Text, txtFolioTransferencia.Text, txtCuentaOrigen.Text, txtBanco.Text, Format(dtFechaDeposito.Value, "yyyy-MM-dd"), 1, NombreUsuario, My.Computer.Name)
        MsgBox("Deposito capturado! Folio " & Capturado(0).intDeposito)

        txtConcepto.Text = ""
        txtImporte.Text = ""
        txtObservacion.Text = ""
        txtFolioTransferencia.Text = ""
        txtCuentaOrigen.Text = ""
        txtBanco.Text = ""
        Consultar()
    End Sub
End Class

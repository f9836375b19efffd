''' <summary>
''' A user control that collects filters and layout choices for a client balance report. inicio
''' empties the temp folder and then calls limpiar. limpiar resets every field to its "T O D O S" or
''' range defaults and refills the combo boxes. Generar validates the client range, copies the
''' choices into shared variables and opens frmCatalogo modally. Each picker button sets
''' formulario_origen and Variables.zona, shows frmCatalogo, and afterwards reads the selection back
''' from shared variables such as Cliente, NombreCliente, intEmpresa and intestatus, so those values
''' are only read once the dialog has closed.
''' </summary>
Public Class usrEXCC4360
    Private Sub txtIDCliente_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIDDelCliente.LostFocus
        ' An empty box is left as it is, with no lookup and no reset.
        If txtIDDelCliente.Text = "" Then


        ElseIf IsNumeric(txtIDDelCliente.Text) = False Then
            MsgBox("Numeero de Cliente Incorrecto")
            ' Text that is not numeric is replaced with 0, the value that means all clients, and
            ' focus goes back to the box.
            txtIDDelCliente.Text = "0"
            txtIDDelCliente.Focus()
        ElseIf txtIDDelCliente.Text = "0" Then

            ' An ID of 0 selects every client, so no lookup is made.
            txtNombreCliente.Text = "T O D O S"
        ElseIf IsNumeric(txtIDDelCliente.Text) = True Then

            ' The lookup uses the current zone and the typed ID, and only the first returned row
            ' supplies the name.
            Dim x As wsWelridor.clsqryEXCC2020_Consultacliente() = ws.qryEXCC2020_Consultacliente(empresa.IntZona, txtIDDelCliente.Text)
            If x.Length > 0 Then
                txtNombreCliente.Text = x(0).NombreCliente


            Else
                MsgBox("Cliente No existe")
                ' An unknown ID falls back to 0, meaning all clients.
                txtIDDelCliente.Text = "0"
                txtNombreCliente.Text = "T O D O S"


            End If
        End If
    End Sub


    Public Sub limpiar()
        ' Clears the shared client filter so a client from an earlier run does not carry into the
        ' next report.
        Variables.EXCC4040_lngCliente = 0
        intestatus = 0
        txtIDEmpresa.Text = "0"


        txtIDTipoClienteInicial.Text = "0"
        txtIDTipoClienteFinal.Text = "0"
        txtIDEstatus.Text = "0"
        txtIDDelCliente.Text = "0"
        ' The range 0 to 999999 is the default, which always passes Generar's check that the final
        ' ID is not below the initial one.
        txtIDAlCliente.Text = "999999"
        txtDiasPorPeriodo.Text = "7"
        txtNombreEmpresa.Text = "T O D O S"


        txtNombreClienteInicial.Text = "T O D O S"
        txtNombreClienteFinal.Text = "T O D O S"
        txtNombreEstatus.Text = "T O D O S"
        txtNombreAlCliente.Text = "T O D O S"
        txtIDFilial.Text = "0"
        txtNombreFilial.Text = "T O D O S"
        txtIDSucursal.Text = "0"
        txtNombreSucursal.Text = "T O D O S"

        txtNombreCliente.Text = "T O D O S"


        ' Each list is cleared before it is filled so that repeated calls do not duplicate
        ' entries. Each option starts with a code and a hyphen, which separar_dato strips down to
        ' the code, for example "3-Saldos" gives "3".
        cboIncluir.Items.Clear()
        cboIncluir.Items.Add("1-Saldo")
        cboIncluir.Items.Add("2-Saldo Vencido")
        cboIncluir.Items.Add("3-Con más de 7 días Vencidos")
        cboIncluir.Items.Add("4-Con más de 14 días Vencidos")
        cboIncluir.SelectedIndex = 0
        cboTipoDetalle.Items.Clear()
        cboTipoDetalle.Items.Add("1-X Estación")
        cboTipoDetalle.Items.Add("2-X Cliente")
        cboTipoDetalle.Items.Add("3-X Factura")
        ' Index 1 selects "2-X Cliente". The later defaults are "3-Saldos" for the order and
        ' "2-No" for the percentage.
        cboTipoDetalle.SelectedIndex = 1
        cboOrden.Items.Clear()
        cboOrden.Items.Add("1-Alfabético")
        cboOrden.Items.Add("2-Numérico")
        cboOrden.Items.Add("3-Saldos")
        cboOrden.SelectedIndex = 2
        cboIncluirPorcentaje.Items.Clear()
        cboIncluirPorcentaje.Items.Add("1-Si")
        cboIncluirPorcentaje.Items.Add("2-No")
        cboIncluirPorcentaje.SelectedIndex = 1
        cboXCliente.Items.Clear()
        cboXCliente.Items.Add("1-Condensado")
        cboXCliente.Items.Add("2-Por Estación")
        cboXCliente.SelectedIndex = 0
        ' Both sides go through UCase, so the match ignores case. For these two user names the
        ' company preset is 15, which Generar maps to zona 1.
        If UCase(NombreUsuario) = UCase("usuarioa") Or UCase(NombreUsuario) = UCase("usuariob") Then
            txtIDEmpresa.Text = "15"
            txtNombreEmpresa.Text = "COMPAÑIA ALFA"
            intEmpresa = 15
        End If
    End Sub

    Public Sub inicio()
        Dim _Files As String
        ' Every file in the temp folder is deleted permanently before the fields reset; only error
        ' dialogs appear. A missing folder or a file that cannot be deleted is skipped.
        If My.Computer.FileSystem.DirectoryExists("C:\GalnodorSystem\Temporales") Then
            For Each _Files In My.Computer.FileSystem.GetFiles("C:\GalnodorSystem\Temporales")
                Try
                    My.Computer.FileSystem.DeleteFile((_Files), Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.DeletePermanently)
                Catch ex As Exception
                End Try
            Next
        End If
        ' limpiar runs whether or not the temp folder existed.
        limpiar()
    End Sub
    Private Sub usrEXCC4360_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown, txtIDDelCliente.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Pressing Enter sends a Tab, which moves focus on, so Enter in the client ID box also
            ' triggers its LostFocus lookup.
            SendKeys.Send("{TAB}")

        End If
    End Sub
    Public Sub Generar()

        ' The checks run in order: the initial ID is numeric, then the final ID is numeric, then
        ' the range is compared as Double. For example, a range from 500 to 20 is rejected, and
        ' nothing is copied until every check passes.
        If Not IsNumeric(txtIDDelCliente.Text) Then
            MsgBox("Numero de cliente invalido")
            txtIDDelCliente.Select()
        ElseIf Not IsNumeric(txtIDAlCliente.Text) Then
            MsgBox("Numero de cliente invalido")
            txtIDAlCliente.Select()
        ElseIf CDbl(txtIDAlCliente.Text) < CDbl(txtIDDelCliente.Text) Then
            MsgBox("Numero de cliente final no puede ser menor a cliente Inicial")
        Else

            ' These are copied as text, so the cut-off date takes the date picker's displayed
            ' format.
            EXCC4360_DiasX_Periodo = txtDiasPorPeriodo.Text
            EXCC4360_Fecha_Corte = dtFechaCorte.Text
            EXCC4360_TipoDetalle = separar_dato(cboTipoDetalle.Text)
            EXCC4360_TipoOrden = separar_dato(cboOrden.Text)
            EXCC4360_TipoPorcentaje = separar_dato(cboIncluirPorcentaje.Text)
            EXCC4360_TipoPorCliente = separar_dato(cboXCliente.Text)
            EXCC4360_Incluir = separar_dato(cboIncluir.Text)

            If Not IsNumeric(txtIDDelCliente.Text) = True Then
                MsgBox("Numero de Cliente invalido, favor de revisar")
                txtIDDelCliente.Focus()

            ElseIf Not IsNumeric(txtDiasPorPeriodo.Text) = True Then

                MsgBox("Dias por periodo invalido, favor de revisar")

                txtDiasPorPeriodo.Focus()
            Else

                ' An ID of "0" keeps the shared client filter at 0, meaning all clients. Any other
                ' ID is converted from its text.
                If txtIDDelCliente.Text <> "0" Then
                    EXCC4040_lngCliente = txtIDDelCliente.Text
                Else
                    EXCC4040_lngCliente = 0
                End If

                formulario_origen = "usrEXCC4360"
                ' Only empresas 15, 30, 40 and 151 set zona and nombre_zona. Any other value
                ' leaves both as they were.
                If intEmpresa = 15 Then
                    zona = 1
                    nombre_zona = "COMPAÑIA ALFA"
                End If
                If intEmpresa = 30 Then
                    zona = 2
                    nombre_zona = "COMPAÑIA BETA"
                End If
                If intEmpresa = 40 Then
                    zona = 3
                    nombre_zona = "COMPAÑIA GAMMA"
                End If
                If intEmpresa = 151 Then
                    zona = 5
                    nombre_zona = "COMPAÑIA DELTA"
                End If
                ' formulario_origen is set just before the dialog opens, so it names this control
                ' as the caller.
                Dim frm As New frmCatalogo
                frm.ShowDialog()

            End If
        End If

    End Sub


    ''' <summary>
    ''' Returns the text before the first hyphen, or the whole string when there is no hyphen. The
    ''' function has no As clause, so its result is typed Object.
    ''' </summary>
    Public Function separar_dato(ByVal dato As String)
        Dim Arr() As String
        Arr = Split(dato, "-")
        Return Arr(0)

    End Function


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelcliente.Click
        formulario_origen = "Cliente_usrEXCC4360"
        Variables.zona = empresa.IntZona

        Dim frm As New frmCatalogo
        frm.ShowDialog()
        ' These assignments run unconditionally after the dialog closes, so the boxes show
        ' whatever Cliente and NombreCliente hold at that moment.
        txtIDDelCliente.Text = Cliente
        txtNombreCliente.Text = NombreCliente
    End Sub

    Private Sub btnAlcliente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAlcliente.Click
        formulario_origen = "Cliente_usrEXCC4360"
        Variables.zona = empresa.IntZona
        Dim frm As New frmCatalogo
        frm.ShowDialog()
        txtIDAlCliente.Text = Cliente
        txtNombreAlCliente.Text = NombreCliente
    End Sub

    Private Sub btnEmpresa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEmpresa.Click
        ' Only this user name can change the company. For anyone else the button does nothing.
        If UCase(NombreUsuario) = UCase("usuarioa") Then
            formulario_origen = "Empresa_usrEXCC4360"
            Variables.zona = empresa.IntZona
            Dim frm As New frmCatalogo
            frm.ShowDialog()
            txtIDEmpresa.Text = intEmpresa
            txtNombreEmpresa.Text = NombreEmpresa
            ' After a company change, the status and the client range go back to all, because the
            ' earlier choices applied to the previous company.
            txtIDEstatus.Text = "0"
            txtNombreEstatus.Text = "T O D O S"
            intestatus = 0
            NombreEstatus = ""
            Cliente = 0
            NombreCliente = 0
            txtIDDelCliente.Text = "0"
            txtNombreCliente.Text = "T O D O S"
            txtIDAlCliente.Text = "999999"
            txtNombreAlCliente.Text = "T O D O S"
        Else
            Exit Sub
        End If
    End Sub

    Private Sub btnEstatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEstatus.Click
        formulario_origen = "Estatus_usrEXCC4360"
        Variables.zona = empresa.IntZona

        Dim frm As New frmCatalogo
        frm.ShowDialog()
        ' The status ID and name are read back from the shared variables once the dialog closes,
        ' as the client pickers do.
        txtIDEstatus.Text = intestatus
        txtNombreEstatus.Text = NombreEstatus
    End Sub

End Class

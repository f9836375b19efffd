''' <summary>
''' Captures a credit note against a client's invoice for the selected station. The station's
''' company record from wsf.ObtieneEmpresa supplies the zone and station numbers used by the ws
''' queries that read folios and the invoice and write the note. A host calls inicio_EXCC2020 to
''' clear the capture, Extraer_Nota to get the zone's series, and then the public Validacion_
''' functions, each of which reports a problem only through the Mensaje event and returns False. The
''' saving functions reuse dblNota, strLetraNota and the totals that calcular_totales and
''' consulta_factura leave in the fields, so those must be current before saving.
''' </summary>
Public Class usrEXCC2020
    ''' <summary>
    ''' Raised instead of showing message boxes, so the host decides how validation and service
    ''' errors are displayed.
    ''' </summary>
    Public Event Mensaje(ByVal texto As String)
    Public Usuario As String = ""
    ''' <summary>
    ''' False while frmPrincipal assigns the stations, so the station change does not reach the
    ''' services before the screen is ready.
    ''' </summary>
    Public EstacionesCargadas As Boolean = False
    ''' <summary>
    ''' The zone's note letter and the folio of its last note, as Extraer_Nota reads them; the
    ''' screen offers the next folio, so after Facturar they name the note just generated.
    ''' </summary>
    Public strLetraNota As String = ""
    Public intFolioNota As Integer = 0
    ''' <summary>
    ''' The number the note is saved under, despite its name an Integer; llenar_Folios_Notas sets it
    ''' to intFolioNota + 1, and inicio_EXCC2020 resets it to 0.
    ''' </summary>
    Dim dblNota As Integer = 0
    ''' <summary>
    ''' The station's invoice letter, set by llenar_Folios_Notas; it stays empty when that lookup
    ''' fails or returns nothing.
    ''' </summary>
    Dim strLetraFactura As String = ""
    ''' <summary>
    ''' Read by consulta_factura and reset to 0 at each lookup; their difference is the balance the
    ''' note may not exceed.
    ''' </summary>
    Dim dblTotalFactura As Decimal = 0, dblPagadoFactura As Decimal = 0
    ''' <summary>
    ''' Kept from the last invoice consulta_factura found, since a failed lookup does not reset it;
    ''' Validacion_FechaNota compares against it.
    ''' </summary>
    Dim datFechaFactura As Date
    ''' <summary>
    ''' Written only by calcular_totales and then sent by the header, detail and movement saves.
    ''' </summary>
    Dim dblSubtotal As Decimal = 0, dblIVA As Decimal = 0, dblTotalNota As Decimal = 0

    ''' <summary>
    ''' DisplayMember and ValueMember are set before DataSource so the first SelectedValueChanged
    ''' raised by the binding already yields the ID column.
    ''' </summary>
    Public WriteOnly Property Estaciones() As DataTable
        Set(ByVal value As DataTable)
            Me.cboEstaciones.DisplayMember = "NOMBRE"
            Me.cboEstaciones.ValueMember = "ID"
            Me.cboEstaciones.DataSource = value
        End Set
    End Property

    Private Sub cboEstaciones_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboEstaciones.SelectedValueChanged
        If EstacionesCargadas = False Then
            Exit Sub
        End If
        ' Loads the company record whose IntZona and IntEstacion every later query uses.
        cargar_estacion()
        ' Another station may be of another zone, with its own letter and folios.
        If strLetraNota <> "" Then
            Extraer_Nota()
        End If
    End Sub

    ''' <summary>
    ''' The record is replaced first, so if ObtieneEmpresa throws, the error is swallowed and
    ''' empresa is left as a fresh empty Empresa.
    ''' </summary>
    Private Sub cargar_estacion()
        Try
            empresa = New wsFactura.Empresa
            empresa = wsf.ObtieneEmpresa(CInt(Me.cboEstaciones.SelectedValue))
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Se inicializan las variables y la captura; el folio lo muestra Extraer_Nota.
    ''' </summary>
    Public Sub inicio_EXCC2020()
        ' Before the stations are bound the combo has no selected value to look up.
        If EstacionesCargadas = True Then
            cargar_estacion()
        End If
        strLetraNota = ""
        intFolioNota = 0
        dblNota = 0
        lblFolioNota.Text = ""
        Variables.Cliente = 0
        Variables.NombreCliente = ""
        Variables.Filial = 0
        Variables.NombreFilial = ""
        Variables.Sucursal = 0
        Variables.NombreSucursal = ""
        Variables.TipoNota = 0
        Variables.NombreTipoNota = ""
        txtCliente.Text = ""
        txtNombreCliente.Text = ""
        txtFilial.Text = ""
        txtNombreFilial.Text = ""
        txtSucursal.Text = ""
        txtNombreSucursal.Text = ""
        txtTipoNota.Text = ""
        txtNombreTipoNota.Text = ""
        txtFactura.Text = ""
        lblFactura.Text = ""
        txtCuentaPago.Text = ""
        txtConcepto.Text = ""
        dtpFecha.Value = Today
        ' The code before the dash is what the movement stores as the payment form.
        cboFormaPago.Items.Clear()
        cboFormaPago.Items.Add("01-Efectivo")
        cboFormaPago.Items.Add("02-Cheque")
        cboFormaPago.Items.Add("03-Transferencia")
        cboFormaPago.Items.Add("04-Tarjeta de Credito")
        cboFormaPago.Items.Add("28-Tarjeta de Debito")
        cboFormaPago.Items.Add("99-Otros")
        ' No form is preselected, so Validacion_FormaPago forces an explicit choice.
        cboFormaPago.SelectedIndex = -1
        dgDetalle.Rows.Clear()
        ' With the grid cleared this shows zeros and zeroes the note totals.
        calcular_totales()
    End Sub

    Public Function Extraer_Nota() As Boolean
        Try
            ' Depends on cargar_estacion having set empresa; only the first row of the answer is
            ' used.
            Dim arrFolio() As wsWelridor.clsqryEXCC2020_LetraFolio_NotaCredito = ws.qryEXCC2020_LetraFolio_NotaCredito(empresa.IntZona)
            If arrFolio.Length = 0 Then
                RaiseEvent Mensaje("No hay serie de notas de credito para la zona de la estacion!")
                Return False
            End If
            strLetraNota = arrFolio(0).strLetra
            intFolioNota = arrFolio(0).intFolio
            ' The label offers the next folio, e.g. a stored last folio of 57 shows the letter
            ' followed by -58.
            lblFolioNota.Text = strLetraNota & "-" & (intFolioNota + 1)
            Return True
        Catch ex As Exception
            RaiseEvent Mensaje(ex.Message.ToString)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The note takes the folio shown, and the invoice the station's letter-folio.
    ''' </summary>
    Public Sub llenar_Folios_Notas()
        ' Run after Extraer_Nota; otherwise intFolioNota is 0 and the note number becomes 1.
        dblNota = intFolioNota + 1
        Try
            strLetraFactura = ""
            Dim arrLetra() As wsWelridor.clsqryEXCC2020_LetraFolio = ws.qryEXCC2020_LetraFolio(empresa.IntZona, empresa.IntEstacion)
            If arrLetra.Length > 0 Then
                strLetraFactura = arrLetra(0).strLetraFolio
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The note number and invoice letter are refreshed before the invoice lookup because
    ''' consulta_factura queries with strLetraFactura.
    ''' </summary>
    Private Sub txtFactura_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFactura.Leave
        llenar_Folios_Notas()
        consulta_factura()
    End Sub

    ''' <summary>
    ''' Reads the invoice's total, paid amount and date; False when the client has no such invoice.
    ''' </summary>
    Private Function consulta_factura() As Boolean
        lblFactura.Text = ""
        dblTotalFactura = 0
        dblPagadoFactura = 0
        ' Sucursal and filial may be blank, since Val turns them into 0 in the query below.
        If Not IsNumeric(txtFactura.Text) Or Not IsNumeric(txtCliente.Text) Then
            Return False
        End If
        Dim arrFactura() As wsWelridor.clsqryEXCC2020_FacturasEnc = ws.qryEXCC2020_FacturasEnc(empresa.IntZona, strLetraFactura, txtFactura.Text, CInt(txtCliente.Text), Val(txtSucursal.Text), Val(txtFilial.Text))
        If arrFactura.Length = 0 Then
            Return False
        End If
        dblTotalFactura = CDec(arrFactura(0).dblTotal)
        ' The paid amount is what has already been settled on the invoice, e.g. total 1000 and
        ' paid 400 leave 600 for the note.
        dblPagadoFactura = CDec(arrFactura(0).dblMontoSaldado)
        datFechaFactura = CDate(arrFactura(0).datFecha)
        lblFactura.Text = strLetraFactura & "-" & txtFactura.Text & "   Fecha: " & datFechaFactura.ToShortDateString &
            "   Total: " & FormatNumber(dblTotalFactura, 2) & "   Pagado: " & FormatNumber(dblPagadoFactura, 2)
        Return True
    End Function

    ''' <summary>
    ''' Empty or non-numeric cells count as 0, so an unfinished row adds nothing to the totals.
    ''' </summary>
    Private Function valor(ByVal fila As DataGridViewRow, ByVal columna As String) As Decimal
        If IsNumeric(fila.Cells(columna).Value) Then
            Return CDec(fila.Cells(columna).Value)
        End If
        Return 0
    End Function

    Private Sub calcular_totales()
        dblSubtotal = 0
        dblIVA = 0
        For Each fila As DataGridViewRow In dgDetalle.Rows
            If fila.IsNewRow Then Continue For
            ' Importe is derived here and written back to the grid on every recalculation, so
            ' edits to that column are overwritten.
            Dim importe As Decimal = valor(fila, "Cantidad") * valor(fila, "Precio")
            fila.Cells("Importe").Value = FormatNumber(importe, 2)
            dblSubtotal = dblSubtotal + importe
            ' VAT is rounded per line before summing: quantity 3 at price 10.25 gives 30.75, at 16
            ' percent 4.92, total 35.67.
            dblIVA = dblIVA + Math.Round(importe * valor(fila, "PtajeIVA") / 100, 2)
        Next
        dblTotalNota = dblSubtotal + dblIVA
        lblSubtotal.Text = FormatNumber(dblSubtotal, 2)
        lblIVA.Text = FormatNumber(dblIVA, 2)
        lblTotal.Text = FormatNumber(dblTotalNota, 2)
    End Sub

    Private Sub dgDetalle_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgDetalle.CellEndEdit
        calcular_totales()
    End Sub

    Public Function Validacion_FormaPago() As Boolean
        If cboFormaPago.SelectedIndex < 0 Then
            RaiseEvent Mensaje("Favor de seleccionar la forma de pago!")
            cboFormaPago.Select()
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Cash and other forms need no account; the rest need at least its last four digits.
    ''' </summary>
    Public Function Validacion_CuentaPago() As Boolean
        ' The code before the dash decides, e.g. "28-Tarjeta de Debito" gives "28", which needs an
        ' account.
        Select Case Split(cboFormaPago.Text, "-")(0)
            Case "01", "99"
                Return True
        End Select
        ' At least four characters, all forming a number; longer numbers are accepted too.
        If Len(txtCuentaPago.Text) < 4 Or Not IsNumeric(txtCuentaPago.Text) Then
            RaiseEvent Mensaje("Favor de capturar al menos los ultimos 4 digitos de la cuenta de pago!")
            txtCuentaPago.Select()
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' The note needs its type, an invoice of the client, complete lines, and a total within the
    ''' invoice's balance.
    ''' </summary>
    Public Function Validacion_Detalle() As Boolean
        Try
            If Val(txtTipoNota.Text) = 0 Then
                RaiseEvent Mensaje("Favor de seleccionar el tipo de nota!")
                Return False
            End If
            ' Also refreshes the invoice total, paid amount and date used by the checks below and
            ' by Validacion_FechaNota.
            If consulta_factura() = False Then
                RaiseEvent Mensaje("No existe la factura " & strLetraFactura & "-" & txtFactura.Text & " del cliente!")
                Return False
            End If
            Dim partida As Integer = 0
            For Each fila As DataGridViewRow In dgDetalle.Rows
                If fila.IsNewRow Then Continue For
                partida = partida + 1
                ' Producto must be numeric because Validacion_GuardaDetalle converts it with CInt.
                If valor(fila, "Cantidad") <= 0 Or valor(fila, "Precio") <= 0 Or Not IsNumeric(fila.Cells("Producto").Value) Then
                    RaiseEvent Mensaje("Favor de revisar la partida " & partida & " del detalle!")
                    Return False
                End If
            Next
            ' Partida counts only real rows, so a grid holding just the new-row placeholder is
            ' rejected here.
            If partida = 0 Then
                RaiseEvent Mensaje("Favor de capturar el detalle de la nota!")
                Return False
            End If
            ' Recomputes so a value still being edited, with no CellEndEdit yet, is included in
            ' the total compared next.
            calcular_totales()
            ' With total 1000 and paid 400 a note of 600.00 passes and 600.01 is rejected.
            If dblTotalNota > dblTotalFactura - dblPagadoFactura Then
                RaiseEvent Mensaje("El total de la nota excede el saldo de la factura!")
                Return False
            End If
            Return True
        Catch ex As Exception
            RaiseEvent Mensaje(ex.Message.ToString)
            Return False
        End Try
    End Function

    Public Function Validacion_ExisteNota() As Boolean
        Try
            ' An empty letter means Extraer_Nota has not succeeded since the last inicio_EXCC2020.
            If strLetraNota = "" Then
                RaiseEvent Mensaje("Favor de dar Nuevo para obtener el folio de la nota!")
                Return False
            End If
            Dim arrRegistro() As wsWelridor.clsqryEXCC2020_ValidacionRegistro = ws.qryEXCC2020_ValidacionRegistro(empresa.IntZona, strLetraNota, dblNota, empresa.IntEstacion)
            ' An empty answer counts as the note not existing; any positive ExisteRegistro blocks
            ' the save.
            If arrRegistro.Length > 0 AndAlso arrRegistro(0).ExisteRegistro > 0 Then
                RaiseEvent Mensaje("La nota " & strLetraNota & "-" & dblNota & " ya existe, favor de dar Nuevo!")
                Return False
            End If
            Return True
        Catch ex As Exception
            RaiseEvent Mensaje(ex.Message.ToString)
            Return False
        End Try
    End Function

    Public Function Validacion_FechaNota() As Boolean
        ' The time of day is dropped, so a note dated the same day as the invoice passes.
        If dtpFecha.Value.Date < datFechaFactura Then
            RaiseEvent Mensaje("La fecha de la nota no puede ser menor a la fecha de la factura!")
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Each saving step answers ExisteRegistro = 1 when its record was written.
    ''' </summary>
    Private Function registrado(ByVal arrRegistro() As wsWelridor.clsqryEXCC2020_ValidacionRegistro, ByVal texto As String) As Boolean
        ' Anything other than exactly 1, including an empty answer, is treated as a failed step.
        If arrRegistro.Length = 0 OrElse arrRegistro(0).ExisteRegistro <> 1 Then
            RaiseEvent Mensaje(texto)
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Writes the header with the subtotal, VAT, total and its amount in words, and the user and
    ''' machine name; non-numeric client, invoice or type text throws and is reported through
    ''' Mensaje.
    ''' </summary>
    Public Function Validacion_GuardaEncabezado() As Boolean
        Try
            ' The client lookup gives no numeric client type, so TipoCte goes as 0.
            Return registrado(ws.qryEXCC2020_GuardaEncabezado(empresa.IntZona, dblNota, empresa.IntEstacion, CInt(txtCliente.Text), Val(txtSucursal.Text), Val(txtFilial.Text),
                                                              CInt(txtFactura.Text), dtpFecha.Value.Date, CInt(txtTipoNota.Text), txtConcepto.Text, dblSubtotal, dblIVA, dblTotalNota,
                                                              Letras(dblTotalNota), Usuario, My.Computer.Name, 0, strLetraFactura, ""),
                              "No se pudo guardar el encabezado de la nota " & strLetraNota & "-" & dblNota & "!")
        Catch ex As Exception
            RaiseEvent Mensaje(ex.Message.ToString)
            Return False
        End Try
    End Function

    Public Function Validacion_GuardaDetalle() As Boolean
        Try
            ' Earlier lines of the same note are deleted first, so repeating the save does not
            ' duplicate them.
            ws.qryEXCC2020_EliminaDetalle(empresa.IntZona, dblNota, empresa.IntEstacion, strLetraNota)
            Dim partida As Integer = 0
            For Each fila As DataGridViewRow In dgDetalle.Rows
                If fila.IsNewRow Then Continue For
                ' Lines are numbered from 1 in grid order, matching the numbers Validacion_Detalle
                ' reports.
                partida = partida + 1
                Dim importe As Decimal = valor(fila, "Cantidad") * valor(fila, "Precio")
                If registrado(ws.qryEXCC2020_GuardaDetalle(empresa.IntZona, dblNota, empresa.IntEstacion, CInt(txtTipoNota.Text), partida, CInt(valor(fila, "Cantidad")), CInt(fila.Cells("Producto").Value),
                                                           valor(fila, "Precio"), valor(fila, "PtajeIVA"), Math.Round(importe * valor(fila, "PtajeIVA") / 100, 2), strLetraNota, CDbl(txtFactura.Text)),
                              "No se pudo guardar la partida " & partida & " de la nota!") = False Then
                    ' Stops at the first failed line; lines already written stay in place.
                    Return False
                End If
            Next
            Return True
        Catch ex As Exception
            RaiseEvent Mensaje(ex.Message.ToString)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The movement credits the note's total to the invoice, with the payment form as reference
    ''' and the payment account as bank; the update then applies it to the invoice's balance.
    ''' </summary>
    Public Function Validacion_GuardaMovimiento() As Boolean
        Try
            ' The payment form goes as its code before the dash, e.g. "03" for transfer.
            If registrado(ws.qryEXCC2020_GuardaMovimientosDetalle(empresa.IntZona, dblNota, 1, empresa.NoEmpresa, empresa.IntEstacion, CInt(txtCliente.Text), Val(txtSucursal.Text), Val(txtFilial.Text),
                                                                  "A", dblTotalNota, dtpFecha.Value.Date, dblNota, 1, txtCuentaPago.Text, Split(cboFormaPago.Text, "-")(0), strLetraFactura,
                                                                  CInt(txtFactura.Text), 1, "", "NC", Usuario, My.Computer.Name),
                          "No se pudo guardar el movimiento de la nota!") = False Then
                Return False
            End If
            ' Applied to the invoice balance only after the movement itself was registered.
            Return registrado(ws.qryEXCC2020_UpdateMovimientosDetalle(empresa.IntZona, dblNota, empresa.IntEstacion, dblTotalNota, strLetraNota),
                              "No se pudo aplicar la nota al saldo de la factura!")
        Catch ex As Exception
            RaiseEvent Mensaje(ex.Message.ToString)
            Return False
        End Try
    End Function

    Public Function Validacion_GeneraDocumento() As Boolean
        Try
            Return registrado(ws.qryEXCC2020_Layout_NotasCred(empresa.IntZona, dblNota, strLetraNota, empresa.IntEstacion),
                              "No se pudo generar el documento de la nota " & strLetraNota & "-" & dblNota & "!")
        Catch ex As Exception
            RaiseEvent Mensaje(ex.Message.ToString)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The amount in words for the header: "MIL CIENTO SESENTA PESOS 00/100 M.N.".
    ''' </summary>
    Private Function Letras(ByVal monto As Decimal) As String
        ' Fix drops the cents, which are rebuilt below from the remainder.
        Dim entero As Long = Fix(monto)
        ' For 21.35 the integer part is 21, written "VEINTIUN", and the cents give "35", so the
        ' text is "VEINTIUN PESOS 35/100 M.N."; only 1 uses "PESO".
        Return Numero_Letras(entero) & If(entero = 1, " PESO ", " PESOS ") & Format(CInt((monto - entero) * 100), "00") & "/100 M.N."
    End Function

    Private Function Numero_Letras(ByVal n As Long) As String
        Dim unidades() As String = {"CERO", "UN", "DOS", "TRES", "CUATRO", "CINCO", "SEIS", "SIETE", "OCHO", "NUEVE", "DIEZ", "ONCE", "DOCE", "TRECE", "CATORCE", "QUINCE",
                                    "DIECISEIS", "DIECISIETE", "DIECIOCHO", "DIECINUEVE", "VEINTE", "VEINTIUN", "VEINTIDOS", "VEINTITRES", "VEINTICUATRO", "VEINTICINCO",
                                    "VEINTISEIS", "VEINTISIETE", "VEINTIOCHO", "VEINTINUEVE"}
        ' The first three entries are never used, because numbers below 30 come from unidades.
        Dim decenas() As String = {"", "", "", "TREINTA", "CUARENTA", "CINCUENTA", "SESENTA", "SETENTA", "OCHENTA", "NOVENTA"}
        Dim centenas() As String = {"", "CIENTO", "DOSCIENTOS", "TRESCIENTOS", "CUATROCIENTOS", "QUINIENTOS", "SEISCIENTOS", "SETECIENTOS", "OCHOCIENTOS", "NOVECIENTOS"}
        ' Cases are tested in order, so exactly 100 reaches "CIEN" only after failing the two
        ' lower ranges.
        Select Case n
            Case Is < 30
                Return unidades(n)
            Case Is < 100
                ' Tens and units join with " Y ", e.g. 45 is "CUARENTA Y CINCO" and 60 is just
                ' "SESENTA".
                Return decenas(n \ 10) & If(n Mod 10 > 0, " Y " & unidades(n Mod 10), "")
            Case 100
                Return "CIEN"
            Case Is < 1000
                ' The remainder recurses, e.g. 160 is "CIENTO" plus "SESENTA".
                Return centenas(n \ 100) & If(n Mod 100 > 0, " " & Numero_Letras(n Mod 100), "")
            Case Is < 1000000
                ' Below 2000 the thousands count is omitted, so 1160 is "MIL CIENTO SESENTA" while
                ' 2500 is "DOS MIL QUINIENTOS".
                Return If(n < 2000, "", Numero_Letras(n \ 1000) & " ") & "MIL" & If(n Mod 1000 > 0, " " & Numero_Letras(n Mod 1000), "")
            Case Else
                ' One million is singular; 2500000 gives "DOS MILLONES QUINIENTOS MIL".
                Return If(n < 2000000, "UN MILLON", Numero_Letras(n \ 1000000) & " MILLONES") & If(n Mod 1000000 > 0, " " & Numero_Letras(n Mod 1000000), "")
        End Select
    End Function

    Private Sub btnCliente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCliente.Click
        ' frmCatalogo is steered through shared variables, and after the modal dialog closes the
        ' boxes take whatever the shared client variables hold.
        formulario_origen = "Cliente"
        Variables.zona = empresa.IntZona
        Dim frm As New frmCatalogo
        frm.ShowDialog()
        txtCliente.Text = Cliente
        txtNombreCliente.Text = NombreCliente
    End Sub

    Private Sub btnFilial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFilial.Click
        formulario_origen = "Filial"
        Variables.zona = empresa.IntZona
        ' The chosen client is passed on with the zone, and the dialog's answer fills both the
        ' filial and the sucursal.
        Variables.Cliente = Val(txtCliente.Text)
        Dim frm As New frmCatalogo
        frm.ShowDialog()
        txtFilial.Text = Filial
        txtNombreFilial.Text = NombreFilial
        txtSucursal.Text = Sucursal
        txtNombreSucursal.Text = NombreSucursal
    End Sub

    Private Sub btnTipoNota_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTipoNota.Click
        formulario_origen = "TipoNota"
        Variables.zona = empresa.IntZona
        Dim frm As New frmCatalogo
        frm.ShowDialog()
        txtTipoNota.Text = TipoNota
        txtNombreTipoNota.Text = NombreTipoNota
    End Sub

    ''' <summary>
    ''' Earlier notes of the client (all clients when none is chosen) in the zone's letter; the
    ''' catalog downloads and opens the one picked, and its messages are shown here.
    ''' </summary>
    Private Sub btnNotas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNotas.Click
        formulario_origen = "Notas"
        Variables.zona = empresa.IntZona
        Variables.Cliente = Val(txtCliente.Text)
        Variables.serieNota = strLetraNota
        Dim frm As New frmCatalogo
        ' Attached before the modal ShowDialog so messages the catalog raises while open are
        ' relayed through this control's Mensaje.
        AddHandler frm.Mensaje, AddressOf muestra_mensaje
        frm.ShowDialog()
    End Sub

    Private Sub muestra_mensaje(ByVal texto As String)
        RaiseEvent Mensaje(texto)
    End Sub
End Class

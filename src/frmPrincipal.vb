' Hosts a set of user controls as selectable options on the main form and turns the form's button
' clicks into calls on those controls. At start-up frmPrincipal_Inicio names each control, gives
' it the station list and registers it with AgregarOpcion, with some options' last argument True
' only for listed users. Selecting an option runs frmPrincipal_OpcionSeleccionada, which replaces
' the button bar with that option's buttons. A click then reaches frmPrincipal_Boton_Click with
' the option index and button text, and that pair picks the action. Most actions first check the
' chosen station and, for output, that data was already processed, so Procesar comes before
' Imprimir, Archivo or Guardar.
Imports System.Data.SqlClient

Public Class frmPrincipal

    'Variables en el ambito global
    Private Reporte As New Usr_EXCC2130

    Private WithEvents Notas As New usrEXCC2020
    Private WithEvents PolizaPiso As New usrEXVT2135
    Private WithEvents AntiguedadSaldos As New usrEXCC4360
    Private WithEvents ConciliacionVales As New usrConciliacionVales
    Private WithEvents ConciliacionCobranza As New usrConciliacionCobranza
    Private WithEvents ConciliacionPiso As New usrConciliacionPiso
    Private WithEvents conciliaciones As New usrConciliaciones

    Private DtPermisos As New DataTable

    ''' <summary>
    ''' Posicion follows the order in which frmPrincipal_Inicio registers the controls (0 Reporte, 1
    ''' Notas, 2 PolizaPiso, 3 AntiguedadSaldos, 4 conciliaciones, 5 ConciliacionVales), so
    ''' reordering those AgregarOpcion calls shifts which case runs; BotonTexto must match the text
    ''' given to AgregarBoton exactly.
    ''' </summary>
    Private Sub frmPrincipal_Boton_Click(ByVal Posicion As Integer, ByVal BotonTexto As String) Handles Me.Boton_Click
        Select Case Posicion
            Case 0 ' EXCC2130 - Poliza-Cobranza
                Select Case BotonTexto
                    Case "Archivo"
                        ' An unselected or blank station stops the action and resets the combo to
                        ' its first entry; under VB string comparison a Nothing SelectedValue also
                        ' equals "" and is caught here.
                        If Reporte.cboEstaciones.SelectedValue = "" Then
                            Mensaje("Favor de seleccionar una estacion correcta!")
                            Reporte.cboEstaciones.SelectedIndex = 0
                            Return
                        End If
                        ' Puedo_imprimir gates every output action, so Archivo, Imprimir and
                        ' Guardar only act on data a prior Procesar produced.
                        If Reporte.Puedo_imprimir = True Then
                            Reporte.Archivo()
                        Else
                            Mensaje("No hay información, favor de procesar!")
                        End If
                        Return
                    Case "Imprimir"
                        If Reporte.cboEstaciones.SelectedValue = "" Then
                            Mensaje("Favor de seleccionar una estacion correcta!")
                            Reporte.cboEstaciones.SelectedIndex = 0
                            Return
                        End If
                        If Reporte.Puedo_imprimir = True Then
                            ' Prints Reporte.Datos through the rdlc layout at the given path; the
                            ' page size and margin values are passed as fixed numbers.
                            Imprimir(Reporte.Datos, "C:/GalnodorSystem/Reportes/rptEXCC2130.rdlc", TipoImpresion.Normal, "", "", 27.94, 21.59, 0.762, 0.762, 0.977, 0.977)
                        Else
                            Mensaje("No hay información, favor de procesar!")
                        End If
                        Return
                    Case "Guardar"
                        If Reporte.cboEstaciones.SelectedValue = "" Then
                            Mensaje("Favor de seleccionar una estacion correcta!")
                            Reporte.cboEstaciones.SelectedIndex = 0
                            Return
                        End If
                        If Reporte.Puedo_imprimir = True Then
                            Reporte.Guardar()
                        Else
                            Mensaje("No hay información, favor de procesar!")
                        End If
                        Return
                    Case "Procesar"
                        If Reporte.cboEstaciones.SelectedValue = "" Then
                            Mensaje("Favor de seleccionar una estacion correcta!")
                            Reporte.cboEstaciones.SelectedIndex = 0
                            Return
                        End If
                        ' Validacion_Fechas decides whether the query may run; when it returns
                        ' False nothing is queried and the user is told the range exceeds a month.
                        If Reporte.Validacion_Fechas = True Then
                            Reporte.consultar()
                        Else
                            Mensaje("No se puede consultar, mas de un mes!")
                        End If
                        Return
                End Select
                Return
            Case 1 'EXCC2020 - Nota - Credito
                Select Case BotonTexto
                    Case "Nuevo"
                        Notas.inicio_EXCC2020() ' Se inicializan las variables y se procede a buscar un nuevo consecutivo de numero de nota 
                        ' A False result ends the click, leaving the control as inicio_EXCC2020
                        ' left it.
                        If Notas.Extraer_Nota() = False Then
                            Exit Sub
                        End If
                    Case "Facturar"
                        ' This runs before the station check, so it executes even when the click
                        ' is then rejected.
                        Notas.llenar_Folios_Notas()

                        If Notas.cboEstaciones.SelectedValue = "" Then
                            Mensaje("Favor de seleccionar una estacion correcta!")
                            Notas.cboEstaciones.SelectedIndex = 0
                            Exit Sub
                        End If
                        ' The credit-note steps run in a fixed order and the first one returning
                        ' False ends the click; the checks come first so nothing is written for a
                        ' note that fails them.
                        If Notas.Validacion_FormaPago() = False Then
                            Exit Sub
                        End If
                        If Notas.Validacion_CuentaPago() = False Then
                            Exit Sub
                        End If


                        If Notas.Validacion_Detalle() = False Then
                            Exit Sub
                        End If

                        If Notas.Validacion_ExisteNota() = False Then
                            Exit Sub
                        End If

                        If Notas.Validacion_FechaNota() = False Then
                            Exit Sub
                        End If

                        ' From here the steps write data; if a later step returns False the
                        ' earlier ones have already run and nothing in this handler undoes them.
                        If Notas.Validacion_GuardaEncabezado() = False Then
                            Exit Sub
                        End If

                        If Notas.Validacion_GuardaDetalle() = False Then
                            Exit Sub
                        End If

                        If Notas.Validacion_GuardaMovimiento() = False Then
                            Exit Sub
                        End If

                        If Notas.Validacion_GeneraDocumento() = False Then
                            Exit Sub
                        End If

                        ' Extraer_Nota runs again after the document is generated so strLetraNota
                        ' and intFolioNota are current for the message.
                        If Notas.Extraer_Nota() = False Then
                            Exit Sub
                        End If

                        ' With strLetraNota "A" and intFolioNota 15 the message ends "Documento
                        ' generado A-15".
                        Mensaje("Proceso Existoso!  Documento generado " & Notas.strLetraNota & "-" & Notas.intFolioNota)

                        ' Resets the note control so the next Facturar starts from a fresh note.
                        Notas.inicio_EXCC2020()

                End Select

            Case 2 'EXVT2135 - Poliza-Piso
                Select Case BotonTexto
                    Case "Procesar"
                        If PolizaPiso.cboEstaciones.SelectedValue = "" Then
                            Mensaje("Favor de seleccionar una estacion correcta!")
                            PolizaPiso.cboEstaciones.SelectedIndex = 0
                            Exit Sub
                        End If
                        If PolizaPiso.Validacion_Fechas = True Then
                            PolizaPiso.Procesar()
                        Else
                            Mensaje("No se puede consultar, mas de un mes!")
                        End If

                    Case "Imprimir"
                        If PolizaPiso.cboEstaciones.SelectedValue = "" Then
                            Mensaje("Favor de seleccionar una estacion correcta!")
                            PolizaPiso.cboEstaciones.SelectedIndex = 0
                            Exit Sub
                        End If
                        If PolizaPiso.Puedo_imprimir = True Then
                            Imprimir(PolizaPiso.Datos, "C:/GalnodorSystem/Reportes/rptEXVT2135.rdlc", TipoImpresion.Normal, "", "", 27.94, 21.59, 0.762, 0.762, 0.977, 0.977)
                        Else
                            Mensaje("No hay información, favor de procesar!")
                        End If
                    Case "Archivo"
                        If PolizaPiso.cboEstaciones.SelectedValue = "" Then
                            Mensaje("Favor de seleccionar una estacion correcta!")
                            PolizaPiso.cboEstaciones.SelectedIndex = 0
                            Exit Sub
                        End If
                        If PolizaPiso.Puedo_imprimir = True Then
                            PolizaPiso.Archivo()
                        Else
                            Mensaje("No hay información, favor de procesar!")
                        End If
                    ' Opens the ConciliacionVales form directly, with no station or data check.
                    Case "Dep V.Vales"
                        ConciliacionVales.mostrar_formulario()
                End Select
            Case 3 'EXCC4360 - Antigüedad de Saldos

                Select Case BotonTexto
                    Case "Generar"
                        ' Generar is passed straight to the control with no checks here.
                        AntiguedadSaldos.Generar()
                End Select

            Case 4
                Select Case BotonTexto
                    ' Swaps the bar for the vales-reconciliation buttons and moves the selection
                    ' to option 5, whose clicks arrive under Case 5 below.
                    Case "Vales"
                        QuitarBotones()
                        AgregarBoton("Cerrar", Nothing, Nothing)
                        AgregarBoton("Importar EC", Nothing, Nothing)
                        AgregarBoton("Depositos", Nothing, Nothing)
                        AgregarBoton("Conciliar", Nothing, Nothing)
                        SeleccionaOpcion(5)

                        ConciliacionVales.inicio()
                    Case "Cerrar"
                        ' Rebuilds the option-4 buttons by calling the selection handler directly.
                        frmPrincipal_OpcionSeleccionada(4, "")
                        Exit Select
                    Case "Cobranza"
                        ' Cobranza and Piso only show a message box and open nothing.
                        MsgBox("Modulo en Etapa de  Analisis!")
                    Case "Piso"
                        MsgBox("Modulo en Etapa de  Analisis!")

                End Select
            Case 5
                Select Case BotonTexto
                    Case "Cerrar"
                        ' Returns the selection to option 4 and rebuilds its buttons through the
                        ' handler, undoing what the Vales button set up.
                        SeleccionaOpcion(4)
                        frmPrincipal_OpcionSeleccionada(4, "")
                        Exit Select
                    Case "Importar EC"
                        ConciliacionVales.Importar_Edo_Cuenta()
                        Exit Select
                    Case "Depositos"
                        ConciliacionVales.mostrar_formulario()
                        Exit Select
                    Case "Conciliar"
                        ' Conciliar runs ConciliacionVales.ligar; Importar EC and Depositos above
                        ' likewise pass straight to that control.
                        ConciliacionVales.ligar()

                End Select
        End Select
    End Sub

    Private Sub frmPrincipal_ErrorVersion() Handles Me.ErrorVersion
        ' Raising ErrorVersion closes the main form and with it every hosted control.
        Me.Close()
    End Sub

    Private Sub frmPrincipal_Inicio() Handles Me.Inicio
        Titulo = "Welridor"

        Reporte.Name = "EXCC2130"
        Reporte.Text = "Poliza-Cobranza"
        ' Estaciones() is called separately for each control that receives a station list.
        Reporte.Estaciones = Estaciones()

        Notas.Name = "EXCC2020"
        Notas.Text = "Notas-Credito"
        ' EstacionesCargadas is False while Estaciones and Usuario are assigned and True only
        ' after, so anything reading it during assignment sees False.
        Notas.EstacionesCargadas = False
        Notas.Estaciones = Estaciones()
        Notas.Usuario = Usuario

        ' The session user is stored in Variables as well as on Notas.
        Variables.usuario_session = Usuario
        Notas.EstacionesCargadas = True

        PolizaPiso.Name = "EXVT2135"
        PolizaPiso.Text = "Poliza-Piso"
        PolizaPiso.Estaciones = Estaciones()

        AntiguedadSaldos.Name = "EXCC4360"
        AntiguedadSaldos.Text = "Antigüedad Saldos"

        conciliaciones.Name = "Conciliaciones"
        conciliaciones.Text = "Conciliaciones"

        ConciliacionVales.Name = "C-Vales"
        ConciliacionVales.Text = "C-Vales"
        ConciliacionVales.Estaciones = Estaciones()

        conciliaciones.Estaciones = Estaciones()

        conciliaciones.cboTipoPolizas.Items.Clear()
        conciliaciones.cboTipoPolizas.Items.Add("VALES")
        conciliaciones.cboTipoPolizas.Items.Add("PISO")
        conciliaciones.cboTipoPolizas.Items.Add("COBRANZA")
        ' Index 0 selects "VALES" by default.
        conciliaciones.cboTipoPolizas.SelectedIndex = 0

        ConciliacionCobranza.Name = "C-Cobranza"
        ConciliacionCobranza.Text = "C-Cobranza"

        ConciliacionPiso.Name = "C-Piso"
        ConciliacionPiso.Text = "C-Piso"

        ' The order of these AgregarOpcion calls fixes the option indices used by both handlers
        ' below.
        AgregarOpcion(Reporte, False, "", My.Resources.alliance1, My.Resources.alliance, True)
        AgregarOpcion(Notas, False, "", My.Resources.product1, My.Resources.product, True)
        AgregarOpcion(PolizaPiso, False, "", My.Resources.report21, My.Resources.report2, True)

        Variables.NombreUsuario = UCase(Usuario)

        ' Both sides go through UCase, so the match ignores case: a user "COBRANZAZN" matches
        ' "cobranzazn"; every other user gets False as the last argument.
        If UCase(Usuario) = UCase("usuarioa") Or
            UCase(Usuario) = UCase("usuariob") Or
            UCase(Usuario) = UCase("cobranzazn") Or
            UCase(Usuario) = UCase("usuarioc") Then

            AgregarOpcion(AntiguedadSaldos, False, "", My.Resources.report21, My.Resources.report2, True)
        Else
            AgregarOpcion(AntiguedadSaldos, False, "", My.Resources.report21, My.Resources.report2, False)
        End If


        ' For listed users only conciliaciones gets True; the three reconciliation controls get
        ' False for everyone.
        If UCase(Usuario) = UCase("usuarioa") Or UCase(Usuario) = UCase("usuariod") Or UCase(Usuario) = UCase("usuarioe") Or
            UCase(Usuario) = UCase("Usuariof") Or UCase(Usuario) = UCase("usuariog") Or UCase(Usuario) = UCase("conta01") Or
            UCase(Usuario) = UCase("conta02") Or UCase(Usuario) = UCase("conta03") Then

            AgregarOpcion(conciliaciones, False, "", My.Resources.report21, My.Resources.report2, True)
            AgregarOpcion(ConciliacionVales, False, "", My.Resources.report21, My.Resources.report2, False)
            AgregarOpcion(ConciliacionCobranza, False, "", My.Resources.report21, My.Resources.report2, False)
            AgregarOpcion(ConciliacionPiso, False, "", My.Resources.report21, My.Resources.report2, False)

        Else
            AgregarOpcion(conciliaciones, False, "", My.Resources.report21, My.Resources.report2, False)
            AgregarOpcion(ConciliacionVales, False, "", My.Resources.report21, My.Resources.report2, False)
            AgregarOpcion(ConciliacionCobranza, False, "", My.Resources.report21, My.Resources.report2, False)
            AgregarOpcion(ConciliacionPiso, False, "", My.Resources.report21, My.Resources.report2, False)
        End If

        ' Messages raised by Notas are routed to muestramensaje, which shows them through Mensaje.
        AddHandler Notas.Mensaje, AddressOf muestramensaje
        SeleccionaOpcion(0)

        ' The handler is called directly so the option-0 buttons exist at start-up.
        frmPrincipal_OpcionSeleccionada(0, "")

    End Sub

    Private Sub frmPrincipal_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Modulo = "Welridor"
        ' Modulo and Version are set before IniciarAplicacion runs, so both are in place when it
        ' starts.
        Version = "2015.09.23"
        IniciarAplicacion()
    End Sub

    ''' <summary>
    ''' idx uses the same numbering as Posicion in frmPrincipal_Boton_Click; each case clears the
    ''' bar before adding its buttons, and options 1 to 4 also reinitialise their control on every
    ''' selection.
    ''' </summary>
    Private Sub frmPrincipal_OpcionSeleccionada(ByVal idx As Integer, ByVal Texto As String) Handles Me.OpcionSeleccionada
        Select Case idx
            Case 0 'EXCC2130 - Poliza-Cobranza
                QuitarBotones()
                AgregarBoton("Imprimir", Nothing, Nothing)
                AgregarBoton("Procesar", Nothing, Nothing)
                AgregarBoton("Guardar", Nothing, Nothing)
                AgregarBoton("Archivo", Nothing, Nothing)
            Case 1 'EXCC2020 - Nota - Credito
                QuitarBotones()
                AgregarBoton("Nuevo", Nothing, Nothing)
                AgregarBoton("Facturar", Nothing, Nothing)
                Notas.inicio_EXCC2020()
            Case 2 'EXVT2135 - Poliza-Piso
                QuitarBotones()
                AgregarBoton("Imprimir", Nothing, Nothing)
                AgregarBoton("Procesar", Nothing, Nothing)
                AgregarBoton("Archivo", Nothing, Nothing)
                AgregarBoton("Dep V.Vales", Nothing, Nothing)
                PolizaPiso.inicio()
            Case 3 'EXCC4360 - Antigüedad de Saldos
                QuitarBotones()
                AgregarBoton("Generar", Nothing, Nothing)
                AntiguedadSaldos.inicio()
            Case 4 'Conciliaciones
                QuitarBotones()
                AgregarBoton("Vales", Nothing, Nothing)
                AgregarBoton("Cobranza", Nothing, Nothing)
                AgregarBoton("Piso", Nothing, Nothing)
                conciliaciones.inicio()

        End Select

    End Sub

    Sub muestramensaje(ByVal texto_a_mostrar As String)

        ' Adapter whose signature matches the Notas.Mensaje handler, forwarding the text to
        ' Mensaje.
        Mensaje(texto_a_mostrar)

    End Sub

    Function convertir_datatable(ByVal array As Object()) As DataTable
        ' Passes the array straight to Variables.ConvertToDataTable and returns its result
        ' unchanged.
        Return Variables.ConvertToDataTable(array)
    End Function
End Class

' SKELETON (to be replaced by the Notas-Credito work, issue 4): members that frmPrincipal calls.
Public Class usrEXCC2020
    Inherits UserControl
    Public Event Mensaje(ByVal texto As String)
    Public Usuario As String = ""
    Public EstacionesCargadas As Boolean
    Public cboEstaciones As New ComboBox
    Public strLetraNota As String = ""
    Public intFolioNota As Integer
    Public WriteOnly Property Estaciones() As DataTable
        Set(ByVal value As DataTable)
        End Set
    End Property
    Public Sub inicio_EXCC2020()
    End Sub
    Public Function Extraer_Nota() As Boolean
    End Function
    Public Sub llenar_Folios_Notas()
    End Sub
    Public Function Validacion_FormaPago() As Boolean
    End Function
    Public Function Validacion_CuentaPago() As Boolean
    End Function
    Public Function Validacion_Detalle() As Boolean
    End Function
    Public Function Validacion_ExisteNota() As Boolean
    End Function
    Public Function Validacion_FechaNota() As Boolean
    End Function
    Public Function Validacion_GuardaEncabezado() As Boolean
    End Function
    Public Function Validacion_GuardaDetalle() As Boolean
    End Function
    Public Function Validacion_GuardaMovimiento() As Boolean
    End Function
    Public Function Validacion_GeneraDocumento() As Boolean
    End Function
End Class

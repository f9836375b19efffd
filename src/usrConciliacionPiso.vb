''' <summary>
''' Screen of the analysis stage: frmPrincipal gives it only a Name and a Text.
''' </summary>
Public Class usrConciliacionPiso
    Inherits UserControl
End Class

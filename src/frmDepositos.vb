' SKELETON (to be replaced by the Depositos work, issue 5).
Public Class frmDepositos
    Inherits Form
End Class

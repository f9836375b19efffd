'------------------------------------------------------------------------------
' The six option images of frmPrincipal. The original art is not in the project:
' each is a blank placeholder PNG under My Project/Resources, embedded in the assembly.
'------------------------------------------------------------------------------

Option Strict On
Option Explicit On

Namespace My.Resources

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources

        Private Function Imagen(ByVal nombre As String) As Global.System.Drawing.Bitmap
            Return New Global.System.Drawing.Bitmap(GetType(Resources).Assembly.GetManifestResourceStream("MellaLin." & nombre & ".png"))
        End Function

        Friend ReadOnly Property alliance() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("alliance")
            End Get
        End Property

        Friend ReadOnly Property alliance1() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("alliance1")
            End Get
        End Property

        Friend ReadOnly Property product() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("product")
            End Get
        End Property

        Friend ReadOnly Property product1() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("product1")
            End Get
        End Property

        Friend ReadOnly Property report2() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("report2")
            End Get
        End Property

        Friend ReadOnly Property report21() As Global.System.Drawing.Bitmap
            Get
                Return Imagen("report21")
            End Get
        End Property
    End Module
End Namespace

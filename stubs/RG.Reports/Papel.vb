' Stand-in for RG.Reports.Papel of the maker's report library, which can't be had: the page
' size and margins, in centimetres.
Namespace RG.Reports

    Public Class Papel
        Public ReadOnly Alto, Ancho, MargenIzquierdo, MargenDerecho, MargenSuperior, MargenInferior As Double

        Public Sub New(ByVal Alto As Double, ByVal Ancho As Double, ByVal MargenIzquierdo As Double, ByVal MargenDerecho As Double, ByVal MargenSuperior As Double, ByVal MargenInferior As Double)
            Me.Alto = Alto
            Me.Ancho = Ancho
            Me.MargenIzquierdo = MargenIzquierdo
            Me.MargenDerecho = MargenDerecho
            Me.MargenSuperior = MargenSuperior
            Me.MargenInferior = MargenInferior
        End Sub
    End Class
End Namespace

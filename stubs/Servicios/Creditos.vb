' Operations of the wsCreditos stand-in (see Programa.vb): each has the name and parameters of
' the proxy method of MellaLin.wsCreditos.Service1 that calls it.
Partial Public Class Creditos
End Class

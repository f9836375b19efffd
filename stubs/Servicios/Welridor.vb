' Operations of the wsWelridor stand-in (see Programa.vb): each has the name and parameters of
' the proxy method of MellaLin.wsWelridor.Service1 that calls it.
Partial Public Class Welridor
End Class

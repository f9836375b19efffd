' Operations of the wsFactura stand-in (see Programa.vb): each has the name and parameters of
' the proxy method of MellaLin.wsFactura.wsFactura that calls it.
Partial Public Class Factura

    Public Shared Function ObtieneEmpresa(ByVal Estacion As Integer) As wsFactura.Empresa
        Dim est As DataRow = Filas("Estacion", Function(f) CInt(f("ID")) = Estacion).FirstOrDefault
        If est Is Nothing Then Return Nothing
        Dim emp As DataRow = Filas("Empresa", Function(f) f("NoEmpresa") = est("NoEmpresa")).First
        Return New wsFactura.Empresa With {.NoEmpresa = CInt(emp("NoEmpresa")), .NombreEmpresa = emp("NombreEmpresa"), .RFCEmpresa = emp("RFCEmpresa"),
                                           .IntZona = CInt(emp("IntZona")), .IntEstacion = Estacion, .NoEstacion = Estacion, .NombreEstacion = est("NOMBRE")}
    End Function
End Class

' Operations of the wsWelridor stand-in (see Programa.vb): each has the name and parameters of
' the proxy method of MellaLin.wsWelridor.Service1 that calls it.
Partial Public Class Welridor

    ''' <summary>
    ''' The customer of that number in the zone (none when it is not a number or not there).
    ''' </summary>
    Public Shared Function qryEXCC2020_Consultacliente(ByVal intzona As Integer, ByVal lngCliente As String) As wsWelridor.clsqryEXCC2020_Consultacliente()
        Return Filas("Cliente", Function(f) CInt(f("IntZona")) = intzona AndAlso IsNumeric(lngCliente) AndAlso Val(f("lngCliente")) = Val(lngCliente)).Select(AddressOf Cliente).ToArray
    End Function

    ''' <summary>
    ''' The customers of the zone whose name holds the text, in any case, by name.
    ''' </summary>
    Public Shared Function qryEXCC2020_ConsultaclienteXNombre(ByVal intzona As Integer, ByVal strNombre As String) As wsWelridor.clsqryEXCC2020_Consultacliente()
        Return Filas("Cliente", Function(f) CInt(f("IntZona")) = intzona AndAlso CStr(f("NombreCliente")).ToUpper.Contains(UCase(strNombre))).
            OrderBy(Function(f) f("NombreCliente")).Select(AddressOf Cliente).ToArray
    End Function

    Private Shared Function Cliente(ByVal f As DataRow) As wsWelridor.clsqryEXCC2020_Consultacliente
        Return New wsWelridor.clsqryEXCC2020_Consultacliente With {.lngCliente = CInt(f("lngCliente")), .NombreCliente = f("NombreCliente"), .TipoCte = f("TipoCte")}
    End Function

    ''' <summary>
    ''' Every company: the zone given is the user's, and the screen that asks (usrEXCC4360) turns
    ''' the company picked into the zone of its report, so the list spans the zones.
    ''' </summary>
    Public Shared Function qryEXCC2020_ConsultaEmpresas(ByVal intzona As Integer) As wsWelridor.clsEmpresas()
        Return Filas("Empresa").Select(Function(f) New wsWelridor.clsEmpresas With {.intEmpresa = CInt(f("NoEmpresa")), .Nombre = f("NombreEmpresa")}).ToArray
    End Function

    ''' <summary>
    ''' The customer statuses of the zone.
    ''' </summary>
    Public Shared Function qryEXCC2020_ConsultaEstatus(ByVal intzona As Integer) As wsWelridor.clsEstatus()
        Return Filas("Estatus", Function(f) CInt(f("IntZona")) = intzona).Select(Function(f) New wsWelridor.clsEstatus With {.intEstatus = CInt(f("intEstatus")), .Estatus = f("Estatus")}).ToArray
    End Function
End Class

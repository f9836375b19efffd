' Deposit operations of the wsCreditos stand-in (see Programa.vb), for the program's frmDepositos.
' The deposits are the table Deposito of datos.xml, one row per deposit with the fields of
' wsCreditos.Depositos and who captured it (activo, usuario, maquina).
Partial Public Class Creditos

    ''' <summary>
    ''' The deposits of a station dated between the two dates; each one carries the sums of each kind
    ''' over all of them.
    ''' </summary>
    Public Shared Function Detalle_Depositos_2Fechas_V2(ByVal strEstacion As String, ByVal datFecha As Date, ByVal datFecha2 As Date, ByVal nombre_estacion As String, ByVal intzona As Integer) As wsCreditos.Depositos()
        Dim desde As String = datFecha.ToString("yyyy-MM-dd")
        Dim hasta As String = datFecha2.ToString("yyyy-MM-dd")
        Dim lista As List(Of wsCreditos.Depositos) = Filas("Deposito", Function(f) f("strEstacion") = strEstacion AndAlso f("datFecha") >= desde AndAlso f("datFecha") <= hasta).Select(AddressOf Deposito).ToList
        Dim suma = Function(tipo As String) lista.Where(Function(d) d.strtipoDeposito = tipo).Sum(Function(d) d.dblImporte)
        For Each d As wsCreditos.Depositos In lista
            d.suma_cheq_bte = suma("CHEQUE BTE")
            d.suma_cheq_otros = suma("CHEQUE OTROS")
            d.suma_efectivo = suma("EFECTIVO")
            d.suma_transf = suma("TRANSFERENCIA")
            d.suma_tarjcredito = suma("TARJETA CREDITO")
            d.suma_clientecredito = suma("CLIENTE CREDITO")
            d.suma_ajuste = suma("AJUSTE")
        Next
        Return lista.ToArray
    End Function

    ''' <summary>
    ''' Saves a new deposit with the next number and answers with it as saved.
    ''' </summary>
    Public Shared Function Captura_Depositos(ByVal intDeposito As Integer, ByVal strTipoDeposito As String, ByVal strEstacion As String, ByVal datFecha As Date, ByVal strconcepto As String, ByVal dblImporte As Decimal, ByVal strObservacion As String, ByVal strFolioTransferencia As String, ByVal strcuentaOrigen As String, ByVal strBancoCuentaOrsan As String, ByVal strFechaTransferOAplicacion As String, ByVal activo As Integer, ByVal usuario As String, ByVal maquina As String) As wsCreditos.Depositos()
        Dim fila As DataRow = Datos.Tables("Deposito").NewRow
        fila("intDeposito") = Filas("Deposito").Max(Function(f) CInt(f("intDeposito"))) + 1
        fila("strtipoDeposito") = strTipoDeposito
        fila("strEstacion") = strEstacion
        fila("datFecha") = datFecha.ToString("yyyy-MM-dd")
        fila("strconcepto") = strconcepto
        fila("dblImporte") = Welridor.Texto(dblImporte)
        fila("strObservacion") = strObservacion
        fila("strFoliotransferencia") = strFolioTransferencia
        fila("strCuentaOrigen") = strcuentaOrigen
        fila("strBancoOCuentaOrsan") = strBancoCuentaOrsan
        fila("strFechaTransferOAplicacion") = strFechaTransferOAplicacion
        fila("activo") = activo
        fila("usuario") = usuario
        fila("maquina") = maquina
        Datos.Tables("Deposito").Rows.Add(fila)
        Return {Deposito(fila)}
    End Function

    Private Shared Function Deposito(ByVal f As DataRow) As wsCreditos.Depositos
        Return New wsCreditos.Depositos With {.intDeposito = CInt(f("intDeposito")), .strtipoDeposito = f("strtipoDeposito"), .strEstacion = f("strEstacion"),
            .datFecha = Welridor.FechaDato(f("datFecha")), .strconcepto = f("strconcepto"),
            .dblImporte = Welridor.Importe(f("dblImporte")), .strObservacion = f("strObservacion"),
            .strFoliotransferencia = f("strFoliotransferencia"), .strCuentaOrigen = f("strCuentaOrigen"), .strBancoOCuentaOrsan = f("strBancoOCuentaOrsan"),
            .strFechaTransferOAplicacion = f("strFechaTransferOAplicacion")}
    End Function
End Class

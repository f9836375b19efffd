' Operations of the wsWelridor stand-in for the credit-note screen usrEXCC2020 (see Programa.vb):
' each has the name and parameters of the proxy method of MellaLin.wsWelridor.Service1 that calls
' it. A zone's notes carry its letter (SerieNota) and follow its highest folio. Saving a note
' writes its header (Nota), lines (NotaDetalle) and movement (MovimientoNota); the movement's
' amount comes off the invoice's balance (Factura.Saldo). The layout stamps the note (Nota.UUID),
' and from then on the portal's stand-in (Portal.vb) hands out its XML and PDF.

Partial Public Class Welridor

    Private Shared Function Serie(ByVal intZona As Integer) As String
        Dim fila As DataRow = Filas("SerieNota", Function(f) CInt(f("IntZona")) = intZona).FirstOrDefault
        Return If(fila Is Nothing, "", CStr(fila("Letra")))
    End Function

    Public Shared Function Notas(ByVal intZona As Integer, ByVal letra As String, Optional ByVal dblNota As String = "", Optional ByVal intEstacion As String = "") As List(Of DataRow)
        Return Filas("Nota", Function(f) CInt(f("IntZona")) = intZona AndAlso f("Letra") = letra AndAlso (dblNota = "" OrElse f("dblNota") = dblNota) AndAlso (intEstacion = "" OrElse f("intEstacion") = intEstacion))
    End Function

    Private Shared Function Siguiente(ByVal intZona As Integer, ByVal letra As String) As Integer
        Return Notas(intZona, letra).Select(Function(f) CInt(f("dblNota"))).DefaultIfEmpty(0).Max + 1
    End Function

    Private Shared Function RegistroNota(ByVal existe As Boolean, Optional ByVal siguiente As Integer = 0) As wsWelridor.clsqryEXCC2020_ValidacionRegistro()
        Return {New wsWelridor.clsqryEXCC2020_ValidacionRegistro With {.ExisteRegistro = If(existe, 1, 0), .NotaSiguiente = siguiente}}
    End Function

    ''' <summary>
    ''' A new row of the table, its columns named as the properties of valores.
    ''' </summary>
    Private Shared Sub AgregarFila(ByVal tabla As String, ByVal valores As Object)
        Dim fila As DataRow = Datos.Tables(tabla).NewRow
        For Each propiedad As Reflection.PropertyInfo In valores.GetType.GetProperties
            Dim valor As Object = propiedad.GetValue(valores)
            fila(propiedad.Name) = If(TypeOf valor Is Date, Format(valor, "yyyy-MM-dd"), If(TypeOf valor Is Decimal, Texto(valor), CStr(valor)))
        Next
        Datos.Tables(tabla).Rows.Add(fila)
    End Sub

    Public Shared Function EstacionDe(ByVal intEstacion As Object) As DataRow
        Return Filas("Estacion", Function(f) f("ID") = CStr(intEstacion)).FirstOrDefault
    End Function

    Public Shared Function EmisorDe(ByVal intEstacion As Object) As DataRow
        Dim est As DataRow = EstacionDe(intEstacion)
        Return If(est Is Nothing, Nothing, Filas("Empresa", Function(f) f("NoEmpresa") = est("NoEmpresa")).First)
    End Function

    Public Shared Function FacturaDe(ByVal intEstacion As Object, ByVal letra As Object, ByVal numero As Object) As DataRow
        Return Filas("Factura", Function(f) f("intEstacion") = CStr(intEstacion) AndAlso f("LetraFolio") = CStr(letra) AndAlso f("Factura") = CStr(numero)).FirstOrDefault
    End Function

    Public Shared Function qryEXCC2020_LetraFolio_NotaCredito(ByVal intzona As Integer) As wsWelridor.clsqryEXCC2020_LetraFolio_NotaCredito()
        Dim letra As String = Serie(intzona)
        If letra = "" Then Return {}
        Return {New wsWelridor.clsqryEXCC2020_LetraFolio_NotaCredito With {.strLetra = letra, .intFolio = Siguiente(intzona, letra) - 1}}
    End Function

    ''' <summary>
    ''' A station's invoices all carry its letter-folio.
    ''' </summary>
    Public Shared Function qryEXCC2020_LetraFolio(ByVal intzona As Integer, ByVal intEstacion As Integer) As wsWelridor.clsqryEXCC2020_LetraFolio()
        Return Filas("Factura", Function(f) CInt(f("intEstacion")) = intEstacion).Select(Function(f) CStr(f("LetraFolio"))).Distinct.
            Select(Function(l) New wsWelridor.clsqryEXCC2020_LetraFolio With {.strLetraFolio = l}).ToArray
    End Function

    ''' <summary>
    ''' The client's invoice of that letter-folio and number in the zone; the invoices hold no
    ''' filial, so area and department don't narrow it.
    ''' </summary>
    Public Shared Function qryEXCC2020_FacturasEnc(ByVal intzona As Integer, ByVal strLetrafolio As String, ByVal dblFactura As String, ByVal lngCliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer) As wsWelridor.clsqryEXCC2020_FacturasEnc()
        Return Filas("Factura", Function(f) f("LetraFolio") = strLetrafolio AndAlso f("Factura") = dblFactura AndAlso CInt(f("lngCliente")) = lngCliente AndAlso
                                              CInt(EmisorDe(f("intEstacion"))("IntZona")) = intzona).
            Select(Function(f) New wsWelridor.clsqryEXCC2020_FacturasEnc With {.dblTotal = f("Total"), .dblMontoSaldado = Texto(Importe(f("Total")) - Importe(f("Saldo"))), .datFecha = f("Fecha")}).ToArray
    End Function

    Public Shared Function qryEXCC2020_ValidacionRegistro(ByVal intzona As Integer, ByVal strLetraFolio As String, ByVal dblNota As String, ByVal intEstacion As String) As wsWelridor.clsqryEXCC2020_ValidacionRegistro()
        Return RegistroNota(Notas(intzona, strLetraFolio, dblNota, intEstacion).Count > 0, Siguiente(intzona, strLetraFolio))
    End Function

    ''' <summary>
    ''' The header takes the zone's letter; a note that exists already is not written again.
    ''' </summary>
    Public Shared Function qryEXCC2020_GuardaEncabezado(ByVal intZona As Integer, ByVal dblNota As Integer, ByVal intEstacion As Integer, ByVal lngCliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal dblFactura As Integer, ByVal datFecha As Date, ByVal intTipoNota As Integer, ByVal strConcepto As String, ByVal dblSubtotal As Decimal, ByVal dblIVANota As Decimal, ByVal dblMontoNota As Decimal, ByVal strCantidadLetra As String, ByVal strUsuario As String, ByVal strMaquina As String, ByVal TipoCte As Integer, ByVal strLetraFactura As String, ByVal strNoEntrada As String) As wsWelridor.clsqryEXCC2020_ValidacionRegistro()
        Dim letra As String = Serie(intZona)
        If letra = "" OrElse Notas(intZona, letra, dblNota, intEstacion).Count > 0 Then Return RegistroNota(False)
        AgregarFila("Nota", New With {.IntZona = intZona, .Letra = letra, dblNota, intEstacion, lngCliente, intArea, intDepto, strLetraFactura, dblFactura, datFecha, intTipoNota, strConcepto,
                                  dblSubtotal, dblIVANota, dblMontoNota, strCantidadLetra, strUsuario, strMaquina, TipoCte, strNoEntrada, .UUID = ""})
        Return RegistroNota(True, Siguiente(intZona, letra))
    End Function

    Public Shared Function qryEXCC2020_EliminaDetalle(ByVal intZona As Integer, ByVal dblNota As Integer, ByVal intEstacion As Integer, ByVal strLetraFolio As String) As wsWelridor.clsqryEXCC2020_ValidacionRegistro()
        For Each fila As DataRow In Filas("NotaDetalle", Function(f) CInt(f("IntZona")) = intZona AndAlso f("Letra") = strLetraFolio AndAlso CInt(f("dblNota")) = dblNota AndAlso CInt(f("intEstacion")) = intEstacion)
            fila.Delete()
        Next
        Datos.Tables("NotaDetalle").AcceptChanges()
        Return RegistroNota(Notas(intZona, strLetraFolio, dblNota, intEstacion).Count > 0)
    End Function

    Public Shared Function qryEXCC2020_GuardaDetalle(ByVal intZona As Integer, ByVal dblNota As Integer, ByVal intEstacion As Integer, ByVal intTipoNota As Integer, ByVal intPartida As Integer, ByVal dblCantidad As Integer, ByVal intProducto As Integer, ByVal dblPrecio As Double, ByVal dblPtajeIVA As Double, ByVal dblMontoIVA As Double, ByVal strLF As String, ByVal dblFactura As Double) As wsWelridor.clsqryEXCC2020_ValidacionRegistro()
        If Notas(intZona, strLF, dblNota, intEstacion).Count = 0 Then Return RegistroNota(False)
        AgregarFila("NotaDetalle", New With {.IntZona = intZona, .Letra = strLF, dblNota, intEstacion, intTipoNota, intPartida, dblCantidad, intProducto, .dblPrecio = CDec(dblPrecio),
                                         dblPtajeIVA, .dblMontoIVA = CDec(dblMontoIVA), dblFactura})
        Return RegistroNota(True)
    End Function

    Public Shared Function qryEXCC2020_GuardaMovimientosDetalle(ByVal intZona As Integer, ByVal consec As Double, ByVal par As Integer, ByVal emp As Integer, ByVal est As Integer, ByVal cte As Integer, ByVal area As Integer, ByVal dep As Integer, ByVal cyc As String, ByVal monto As Decimal, ByVal fecha As Date, ByVal numdocto As Double, ByVal moneda As Integer, ByVal banco As String, ByVal ref As String, ByVal letrafolio As String, ByVal fact As Integer, ByVal tc As Double, ByVal car As String, ByVal tipod As String, ByVal strUsuario As String, ByVal strMAquina As String) As wsWelridor.clsqryEXCC2020_ValidacionRegistro()
        If FacturaDe(est, letrafolio, fact) Is Nothing Then Return RegistroNota(False)
        AgregarFila("MovimientoNota", New With {.IntZona = intZona, consec, par, emp, est, cte, area, dep, cyc, monto, fecha, numdocto, moneda, banco, ref, letrafolio, fact, tc, car, tipod,
                                            strUsuario, .strMaquina = strMAquina, .MS = 0D})
        Return RegistroNota(True)
    End Function

    ''' <summary>
    ''' The note's movement is marked paid with MS, and MS comes off its invoice's balance.
    ''' </summary>
    Public Shared Function qryEXCC2020_UpdateMovimientosDetalle(ByVal intZona As Integer, ByVal dblNota As Double, ByVal intEstacion As Integer, ByVal MS As Double, ByVal Letrafolio As String) As wsWelridor.clsqryEXCC2020_ValidacionRegistro()
        Dim nota As DataRow = Notas(intZona, Letrafolio, CStr(dblNota), CStr(intEstacion)).FirstOrDefault
        If nota Is Nothing Then Return RegistroNota(False)
        Dim mov As DataRow = Movimiento(nota)
        Dim fac As DataRow = FacturaDe(intEstacion, nota("strLetraFactura"), nota("dblFactura"))
        If mov Is Nothing OrElse fac Is Nothing Then Return RegistroNota(False)
        mov("MS") = Texto(CDec(MS))
        fac("Saldo") = Texto(Importe(fac("Saldo")) - CDec(MS))
        Return RegistroNota(True)
    End Function

    Public Shared Function Movimiento(ByVal nota As DataRow) As DataRow
        Return Filas("MovimientoNota", Function(f) f("IntZona") = nota("IntZona") AndAlso f("est") = nota("intEstacion") AndAlso f("numdocto") = nota("dblNota") AndAlso f("tipod") = "NC" AndAlso
                                                     f("letrafolio") = nota("strLetraFactura") AndAlso f("fact") = nota("dblFactura")).FirstOrDefault
    End Function

    Public Shared Function Detalle(ByVal nota As DataRow) As List(Of DataRow)
        Return Filas("NotaDetalle", Function(f) f("IntZona") = nota("IntZona") AndAlso f("Letra") = nota("Letra") AndAlso f("dblNota") = nota("dblNota") AndAlso f("intEstacion") = nota("intEstacion"))
    End Function

    ''' <summary>
    ''' A note with its lines and movement is stamped with a folio fiscal; the portal then has its
    ''' documents.
    ''' </summary>
    Public Shared Function qryEXCC2020_Layout_NotasCred(ByVal intZona As Integer, ByVal dblNota As Double, ByVal Serie As String, ByVal intEstacion As Integer) As wsWelridor.clsqryEXCC2020_ValidacionRegistro()
        Dim nota As DataRow = Notas(intZona, Serie, CStr(dblNota), CStr(intEstacion)).FirstOrDefault
        If nota Is Nothing OrElse Detalle(nota).Count = 0 OrElse Movimiento(nota) Is Nothing Then Return RegistroNota(False)
        If nota("UUID").ToString = "" Then nota("UUID") = Guid.NewGuid.ToString.ToUpper
        Return RegistroNota(True)
    End Function

    Public Shared Function qryEXCC2020_ConsultaTipoNota(ByVal intzona As Integer, ByVal intNota As Integer) As wsWelridor.clsqryEXCC2020_ConsultaTipoNota()
        Return Filas("TipoNota", Function(f) CInt(f("IntZona")) = intzona AndAlso (intNota = 0 OrElse CInt(f("intTipoNota")) = intNota)).
            Select(Function(f) New wsWelridor.clsqryEXCC2020_ConsultaTipoNota With {.intTipoNota = CInt(f("intTipoNota")), .strNombre = f("strNombre")}).ToArray
    End Function

    ''' <summary>
    ''' The client's departments and branches; a department or branch of 0 means all.
    ''' </summary>
    Public Shared Function qryEXCC2020_ConsultaFilial(ByVal intzona As Integer, ByVal lngCliente As String, ByVal intDepto As String, ByVal intArea As String) As wsWelridor.clsqryEXCC2020_ConsultaFilial()
        Return Filas("Filial", Function(f) CInt(f("IntZona")) = intzona AndAlso f("lngCliente") = lngCliente AndAlso (Val(intDepto) = 0 OrElse f("intDepto") = intDepto) AndAlso
                                             (Val(intArea) = 0 OrElse f("intArea") = intArea)).
            Select(Function(f) New wsWelridor.clsqryEXCC2020_ConsultaFilial With {.intDepto = CInt(f("intDepto")), .Depto = f("Depto"), .intArea = CInt(f("intArea")), .Area = f("Area")}).ToArray
    End Function

    ''' <summary>
    ''' The zone's notes; a client of 0, an empty letter or an empty number means all.
    ''' </summary>
    Public Shared Function qryEXCC2020_ConsultaNotas(ByVal intzona As Integer, ByVal lngcliente As String, ByVal strLetrafolio As String, ByVal dblNota As String) As wsWelridor.clsqryEXCC2020_NotasCredito()
        Return Filas("Nota", Function(f) CInt(f("IntZona")) = intzona AndAlso (Val(lngcliente) = 0 OrElse f("lngCliente") = lngcliente) AndAlso (strLetrafolio = "" OrElse f("Letra") = strLetrafolio) AndAlso
                                           (dblNota = "" OrElse f("dblNota") = dblNota)).
            Select(Function(f) New wsWelridor.clsqryEXCC2020_NotasCredito With {.strletrafolio = f("Letra"), .dblNota = f("dblNota"), .lngCliente = f("lngCliente"), .intEstacion = f("intEstacion"),
                                                                                 .dblMontoNota = f("dblMontoNota"), .NombreCliente = Filas("Cliente", Function(c) c("lngCliente") = f("lngCliente")).First()("NombreCliente"),
                                                                                 .NombreEstacion = EstacionDe(f("intEstacion"))("NOMBRE")}).ToArray
    End Function
End Class

' Stand-in for the e-invoice portal (Konesh) that frmCatalogo downloads a credit note's XML and
' PDF from: GET http://127.0.0.1:8090/CFDPortalWs/getDocumento?rfcemisor=&serie=&folio=&tipo=XML|PDF.
' A note that the layout has stamped (Nota.UUID, see NotasCredito.vb) and whose station belongs to
' the issuer is answered with its document, written from the note's data; any other request gets
' an empty body, as the portal answers for a document not generated yet.
Imports System.Net
Imports System.Xml.Linq

Module Portal

    Public Sub getDocumento(ByVal contexto As HttpListenerContext)
        Dim pide As Specialized.NameValueCollection = contexto.Request.QueryString
        Dim nota As DataRow = Filas("Nota", Function(f) f("Letra") = pide("serie") AndAlso f("dblNota") = pide("folio") AndAlso f("UUID").ToString <> "" AndAlso
                                               Welridor.EmisorDe(f("intEstacion"))("RFCEmpresa") = pide("rfcemisor")).FirstOrDefault
        Dim bytes As Byte() = {}
        If nota IsNot Nothing Then
            bytes = If(pide("tipo") = "PDF", Pdf(nota), Text.Encoding.UTF8.GetBytes(Xml(nota).ToString))
        End If
        contexto.Response.ContentType = If(pide("tipo") = "PDF", "application/pdf", "text/xml; charset=utf-8")
        contexto.Response.ContentLength64 = bytes.Length
        contexto.Response.OutputStream.Write(bytes, 0, bytes.Length)
        contexto.Response.Close()
    End Sub

    Private Function Cliente(ByVal nota As DataRow) As DataRow
        Return Filas("Cliente", Function(f) f("lngCliente") = nota("lngCliente")).First
    End Function

    ''' <summary>
    ''' The note as a CFDI 3.2 egreso: issuer, receiver, lines, tax, the credited invoice and the
    ''' stamp.
    ''' </summary>
    Private Function Xml(ByVal nota As DataRow) As XElement
        Dim emisor As DataRow = Welridor.EmisorDe(nota("intEstacion"))
        Dim movimiento As DataRow = Welridor.Movimiento(nota)
        ' Unlike a CFDI 3.2 as the standard defines it, this carries no sello, noCertificado,
        ' certificado or LugarExpedicion, the Receptor has no rfc, and the Emisor has no
        ' RegimenFiscal. The TimbreFiscalDigital element takes the literal's default cfd/3
        ' namespace rather than the TimbreFiscalDigital namespace, and it holds only the UUID,
        ' with no version, stamping date, certificate number or seals.
        Return <Comprobante xmlns="http://www.sat.gob.mx/cfd/3" version="3.2" serie=<%= nota("Letra") %> folio=<%= nota("dblNota") %> fecha=<%= nota("datFecha") %>
                   tipoDeComprobante="egreso" formaDePago="PAGO EN UNA SOLA EXHIBICION" metodoDePago=<%= movimiento("ref") %> NumCtaPago=<%= movimiento("banco") %>
                   subTotal=<%= nota("dblSubtotal") %> total=<%= nota("dblMontoNota") %>>
                   <Emisor rfc=<%= emisor("RFCEmpresa") %> nombre=<%= emisor("NombreEmpresa") %>/>
                   <Receptor nombre=<%= Cliente(nota)("NombreCliente") %>/>
                   <Conceptos>
                       <%= From l In Welridor.Detalle(nota) Select <Concepto cantidad=<%= l("dblCantidad") %> noIdentificacion=<%= l("intProducto") %> descripcion=<%= nota("strConcepto") %>
                                                                       valorUnitario=<%= l("dblPrecio") %> importe=<%= Welridor.Texto(Welridor.Importe(l("dblCantidad")) * Welridor.Importe(l("dblPrecio"))) %>/> %>
                   </Conceptos>
                   <Impuestos totalImpuestosTrasladados=<%= nota("dblIVANota") %>/>
                   <Complemento>
                       <TimbreFiscalDigital UUID=<%= nota("UUID") %>/>
                   </Complemento>
                   <Addenda>
                       <FacturaRelacionada serie=<%= nota("strLetraFactura") %> folio=<%= nota("dblFactura") %> importeLetra=<%= nota("strCantidadLetra") %>/>
                   </Addenda>
               </Comprobante>
    End Function

    ''' <summary>
    ''' A one-page PDF with the note's text in Helvetica.
    ''' </summary>
    Private Function Pdf(ByVal nota As DataRow) As Byte()
        Dim emisor As DataRow = Welridor.EmisorDe(nota("intEstacion"))
        Dim lineas As New List(Of String) From {
            "NOTA DE CREDITO " & nota("Letra") & "-" & nota("dblNota") & "   Fecha: " & nota("datFecha"),
            emisor("NombreEmpresa") & "   RFC: " & emisor("RFCEmpresa"),
            "Cliente: " & nota("lngCliente") & " " & Cliente(nota)("NombreCliente"),
            "Factura: " & nota("strLetraFactura") & "-" & nota("dblFactura") & "   Concepto: " & nota("strConcepto")}
        For Each l As DataRow In Welridor.Detalle(nota)
            lineas.Add(l("dblCantidad") & " x " & l("intProducto") & " a " & l("dblPrecio") & "   IVA " & l("dblPtajeIVA") & "%")
        Next
        lineas.Add("Subtotal: " & nota("dblSubtotal") & "   IVA: " & nota("dblIVANota") & "   Total: " & nota("dblMontoNota"))
        lineas.Add(nota("strCantidadLetra"))
        lineas.Add("Folio fiscal: " & nota("UUID"))
        Dim texto As String = "BT /F1 11 Tf 50 800 Td 16 TL" & String.Concat(lineas.Select(Function(l) " (" & l.Replace("\", "\\").Replace("(", "\(").Replace(")", "\)") & ") '")) & " ET"
        Dim objetos As String() = {
            "<< /Type /Catalog /Pages 2 0 R >>",
            "<< /Type /Pages /Kids [3 0 R] /Count 1 >>",
            "<< /Type /Page /Parent 2 0 R /MediaBox [0 0 612 842] /Contents 4 0 R /Resources << /Font << /F1 5 0 R >> >> >>",
            "<< /Length " & texto.Length & " >>" & vbLf & "stream" & vbLf & texto & vbLf & "endstream",
            "<< /Type /Font /Subtype /Type1 /BaseFont /Helvetica /Encoding /WinAnsiEncoding >>"}
        Dim documento As New Text.StringBuilder("%PDF-1.4" & vbLf)
        Dim posiciones As New List(Of Integer)
        For i As Integer = 0 To objetos.Length - 1
            posiciones.Add(documento.Length)
            documento.Append(i + 1 & " 0 obj" & vbLf & objetos(i) & vbLf & "endobj" & vbLf)
        Next
        Dim xref As Integer = documento.Length
        documento.Append("xref" & vbLf & "0 " & objetos.Length + 1 & vbLf & "0000000000 65535 f " & vbLf)
        For Each posicion As Integer In posiciones
            documento.Append(posicion.ToString("0000000000") & " 00000 n " & vbLf)
        Next
        documento.Append("trailer << /Size " & objetos.Length + 1 & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF" & vbLf)
        ' Latin-1 keeps one byte per character, so the offsets above are byte offsets.
        Return Text.Encoding.GetEncoding(28591).GetBytes(documento.ToString)
    End Function
End Module

' Stand-in for the SOAP services wsWelridor, wsFactura and wsCreditos, which can't be had.
' One HttpListener on 127.0.0.1 answers SOAP 1.1 at the URLs of the program's settings. The
' operation is the first element of the request's Body; its parameters are read with the types of
' the program's own proxy method, the Shared method of the same name in the class Welridor,
' Factura or Creditos computes the answer from datos.xml, and the answer is written with the
' proxy's return type. Saving calls change the data in memory for the later calls. The same
' listener answers, on port 8090, the e-invoice portal's document downloads (Portal.vb).
Imports System.IO
Imports System.Net
Imports System.Reflection
Imports System.Xml
Imports System.Xml.Serialization

Module Programa

    Public Const Tns As String = "http://tempuri.org/"
    Public Const Soap As String = "http://schemas.xmlsoap.org/soap/envelope/"

    ''' <summary>
    ''' The data of all three services, read from datos.xml at start.
    ''' </summary>
    Public Datos As New DataSet

    Private Servicios As New Dictionary(Of String, Type()) From {
        {"wsWelridor", {GetType(wsWelridor.Service1), GetType(Welridor)}},
        {"wsFactura", {GetType(wsFactura.wsFactura), GetType(Factura)}},
        {"wsCreditos", {GetType(wsCreditos.Service1), GetType(Creditos)}}}

    Sub Main(ByVal args As String())
        ' Read by hand: each element under the root is a row of the table of its name, its children
        ' the columns. ReadXml would infer a nested table where a column is named as its table
        ' (Estatus, Factura).
        Dim documento As New XmlDocument
        documento.Load(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "datos.xml"))
        For Each elemento As XmlElement In documento.DocumentElement.ChildNodes.OfType(Of XmlElement)
            If Not Datos.Tables.Contains(elemento.Name) Then Datos.Tables.Add(elemento.Name)
            Dim tabla As DataTable = Datos.Tables(elemento.Name)
            Dim fila As DataRow = tabla.NewRow
            For Each campo As XmlElement In elemento.ChildNodes.OfType(Of XmlElement)
                If Not tabla.Columns.Contains(campo.Name) Then tabla.Columns.Add(campo.Name)
                fila(campo.Name) = campo.InnerText
            Next
            tabla.Rows.Add(fila)
        Next
        Dim escucha As New HttpListener
        escucha.Prefixes.Add("http://127.0.0.1:8085/")
        escucha.Prefixes.Add("http://127.0.0.1:8090/")
        escucha.Start()
        Console.WriteLine("Servicios en http://127.0.0.1:8085/")
        Do
            Dim contexto As HttpListenerContext = escucha.GetContext()
            Try
                If contexto.Request.Url.AbsolutePath = "/CFDPortalWs/getDocumento" Then
                    Portal.getDocumento(contexto)
                Else
                    Atender(contexto)
                End If
            Catch ex As Exception
                Console.WriteLine(ex.ToString)
            End Try
        Loop
    End Sub

    Private Sub Atender(ByVal contexto As HttpListenerContext)
        Dim servicio As String = contexto.Request.Url.Segments(1).TrimEnd("/"c)
        Dim peticion As New XmlDocument
        peticion.Load(contexto.Request.InputStream)
        Dim operacion As XmlElement = peticion.GetElementsByTagName("Body", Soap)(0).FirstChild
        Dim respuesta As String
        Dim estado As Integer = 200
        Try
            respuesta = Responder(servicio, operacion)
        Catch ex As Exception
            If TypeOf ex Is TargetInvocationException Then ex = ex.InnerException
            Console.WriteLine(operacion.LocalName & ": " & ex.ToString)
            estado = 500
            respuesta = "<soap:Fault><faultcode>soap:Server</faultcode><faultstring>" & System.Security.SecurityElement.Escape(ex.Message) & "</faultstring></soap:Fault>"
        End Try
        Dim bytes As Byte() = Text.Encoding.UTF8.GetBytes("<?xml version=""1.0"" encoding=""utf-8""?><soap:Envelope xmlns:soap=""" & Soap & """ xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema""><soap:Body>" & respuesta & "</soap:Body></soap:Envelope>")
        contexto.Response.StatusCode = estado
        contexto.Response.ContentType = "text/xml; charset=utf-8"
        contexto.Response.ContentLength64 = bytes.Length
        contexto.Response.OutputStream.Write(bytes, 0, bytes.Length)
        contexto.Response.Close()
    End Sub

    Private Function Responder(ByVal servicio As String, ByVal operacion As XmlElement) As String
        Dim nombre As String = operacion.LocalName
        Dim proxy As MethodInfo = Servicios(servicio)(0).GetMethod(nombre)
        Dim trabajo As MethodInfo = Servicios(servicio)(1).GetMethod(nombre)
        If proxy Is Nothing OrElse trabajo Is Nothing Then Throw New NotSupportedException(servicio & " no atiende " & nombre)
        Dim valores As New List(Of Object)
        For Each parametro As ParameterInfo In proxy.GetParameters()
            Dim nodo As XmlElement = operacion(parametro.Name, Tns)
            If nodo Is Nothing Then
                valores.Add(If(parametro.ParameterType.IsValueType, Activator.CreateInstance(parametro.ParameterType), Nothing))
            Else
                Dim lector As New XmlSerializer(parametro.ParameterType, New XmlRootAttribute(parametro.Name) With {.Namespace = Tns})
                valores.Add(lector.Deserialize(New XmlNodeReader(nodo)))
            End If
        Next
        Dim resultado As Object = trabajo.Invoke(Nothing, valores.ToArray)
        Dim texto As New StringWriter
        Using escritor As XmlWriter = XmlWriter.Create(texto, New XmlWriterSettings With {.OmitXmlDeclaration = True})
            escritor.WriteStartElement(nombre & "Response", Tns)
            If proxy.ReturnType IsNot GetType(Void) Then
                Dim serializador As New XmlSerializer(proxy.ReturnType, New XmlRootAttribute(nombre & "Result") With {.Namespace = Tns})
                serializador.Serialize(escritor, resultado)
            End If
            escritor.WriteEndElement()
        End Using
        Return texto.ToString
    End Function

    ''' <summary>
    ''' The rows of a table of datos.xml that meet a filter, in file order.
    ''' </summary>
    Public Function Filas(ByVal tabla As String, Optional ByVal filtro As Func(Of DataRow, Boolean) = Nothing) As List(Of DataRow)
        Return Datos.Tables(tabla).Rows.Cast(Of DataRow).Where(If(filtro, Function(f) True)).ToList
    End Function
End Module

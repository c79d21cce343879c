' Stand-in for the licence web service: a SOAP 1.1 endpoint on HttpListener. The operation is
' the body's first element (or the SOAPAction); its fields are read by child element name, and
' LicenseStore answers. The reply is the project's own response body for that operation,
' written by the DataContractSerializer, so every element comes in its contract's Order.
Imports System.IO
Imports System.Net
Imports System.Xml

Public Class LicenseServer
    Public Const ServiceNamespace As String = "http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService"
    Private Const SoapNamespace As String = "http://schemas.xmlsoap.org/soap/envelope/"
    Private Shared ReadOnly XsiNil As XName = XName.Get("nil", "http://www.w3.org/2001/XMLSchema-instance")

    Private ReadOnly listener As New HttpListener()
    Private ReadOnly store As New LicenseStore()

    Public Sub New(port As Integer)
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
    End Sub

    Public Sub Start()
        listener.Start()
        Dim loopThread As New System.Threading.Thread(AddressOf Serve) With {.IsBackground = True}
        loopThread.Start()
    End Sub

    Public Sub [Stop]()
        listener.Close()
    End Sub

    Private Sub Serve()
        While listener.IsListening
            Dim context As HttpListenerContext
            Try
                context = listener.GetContext()
            Catch ex As Exception When TypeOf ex Is HttpListenerException OrElse TypeOf ex Is ObjectDisposedException
                Return
            End Try
            System.Threading.ThreadPool.QueueUserWorkItem(Sub() Answer(context))
        End While
    End Sub

    Private Sub Answer(context As HttpListenerContext)
        Dim status = 200
        Dim reply As String
        Try
            Dim message = XDocument.Load(context.Request.InputStream)
            Dim operation = message.Descendants(XName.Get("Body", SoapNamespace)).Elements().FirstOrDefault()
            Dim name = If(operation IsNot Nothing, operation.Name.LocalName,
                          If(context.Request.Headers("SOAPAction"), "").Trim(""""c).Split("/"c).Last())
            Dim fields As New Dictionary(Of String, String)
            If operation IsNot Nothing Then
                For Each field In operation.Elements()
                    fields(field.Name.LocalName) = If(CStr(field.Attribute(XsiNil)) = "true", Nothing, field.Value)
                Next
            End If
            Dim body = store.Handle(name, fields)
            If body Is Nothing Then
                status = 500
                reply = Fault("The stand-in has no operation " & name & ".")
            Else
                reply = Envelope(body, name & "Response")
            End If
        Catch ex As Exception
            status = 500
            reply = Fault(ex.Message)
        End Try
        Dim bytes = System.Text.Encoding.UTF8.GetBytes(reply)
        context.Response.StatusCode = status
        context.Response.ContentType = "text/xml; charset=utf-8"
        context.Response.ContentLength64 = bytes.Length
        context.Response.OutputStream.Write(bytes, 0, bytes.Length)
        context.Response.Close()
    End Sub

    Private Shared Function Envelope(body As Object, elementName As String) As String
        Dim text As New StringWriter()
        Using writer = XmlWriter.Create(text, New XmlWriterSettings With {.OmitXmlDeclaration = True})
            writer.WriteStartElement("s", "Envelope", SoapNamespace)
            writer.WriteStartElement("s", "Body", SoapNamespace)
            Dim serializer As New DataContractSerializer(body.GetType(), elementName, ServiceNamespace)
            serializer.WriteObject(writer, body)
            writer.WriteEndElement()
            writer.WriteEndElement()
        End Using
        Return text.ToString()
    End Function

    Private Shared Function Fault(message As String) As String
        Dim soap As XNamespace = SoapNamespace
        Return New XElement(soap + "Envelope", New XAttribute(XNamespace.Xmlns + "s", SoapNamespace),
            New XElement(soap + "Body", New XElement(soap + "Fault",
                New XElement("faultcode", "s:Client"), New XElement("faultstring", message)))).ToString(SaveOptions.DisableFormatting)
    End Function
End Class

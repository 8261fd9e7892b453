' Stand-in for the kidsOps web service. It takes the SOAP 1.1 wordUpload request that the program's
' kidsOpsSoapClient sends, keeps each upload in a folder of its own (word.txt, definition.txt,
' user.txt and the photo's bytes in photo), prints a line for it and answers as the service does;
' a request it can't read gets a SOAP fault.
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Xml.Linq

Public Class KidsOpsService
    Private Const Soap As String = "http://schemas.xmlsoap.org/soap/envelope/"
    Private Const Service As String = "http://tempuri.org/"

    Private ReadOnly listener As New HttpListener()
    Private ReadOnly uploadFolder As String

    Public Sub New(prefix As String, uploadFolder As String)
        listener.Prefixes.Add(prefix)
        Me.uploadFolder = uploadFolder
        Directory.CreateDirectory(uploadFolder)
    End Sub

    Public Sub Start()
        listener.Start()
        Dim serving As New Threading.Thread(
            Sub()
                Do
                    Answer(listener.GetContext())
                Loop
            End Sub) With {.IsBackground = True}
        serving.Start()
    End Sub

    Private Sub Answer(context As HttpListenerContext)
        Dim body As XElement
        Try
            ' Any path and any SOAPAction are accepted, and the operation is read from the body
            ' alone. ASMX picks the method from SOAPAction.
            Dim request As XElement = XDocument.Load(context.Request.InputStream).Root.Element(XName.Get("Body", Soap)).Element(XName.Get("wordUpload", Service))
            Dim enWord As String = request.Element(XName.Get("enWord", Service)).Value
            Dim photo As Byte() = Convert.FromBase64String(request.Element(XName.Get("wordImage", Service)).Value)
            Dim folder As String = Path.Combine(uploadFolder, DateTime.Now.ToString("yyyyMMdd-HHmmss-fffffff"))
            Directory.CreateDirectory(folder)
            File.WriteAllText(Path.Combine(folder, "word.txt"), enWord)
            File.WriteAllText(Path.Combine(folder, "definition.txt"), request.Element(XName.Get("defWord", Service)).Value)
            File.WriteAllText(Path.Combine(folder, "user.txt"), request.Element(XName.Get("userName", Service)).Value)
            File.WriteAllBytes(Path.Combine(folder, "photo"), photo)
            Console.WriteLine("kidsOps stand-in: uploaded '" & enWord & "' with " & photo.Length & " bytes of photo to " & folder)
            body = New XElement(XName.Get("wordUploadResponse", Service))
        Catch ex As Exception
            context.Response.StatusCode = 500
            ' Every failure, whether a bad request or a failed write, gets faultcode soap:Client.
            ' ASMX reports a method's exception as soap:Server.
            body = New XElement(XName.Get("Fault", Soap), New XElement("faultcode", "soap:Client"), New XElement("faultstring", ex.Message))
        End Try
        Dim envelope As New XElement(XName.Get("Envelope", Soap), New XAttribute(XNamespace.Xmlns + "soap", Soap), New XElement(XName.Get("Body", Soap), body))
        Dim data As Byte() = Encoding.UTF8.GetBytes(envelope.ToString(SaveOptions.DisableFormatting))
        context.Response.ContentType = "text/xml; charset=utf-8"
        context.Response.OutputStream.Write(data, 0, data.Length)
        context.Response.Close()
    End Sub
End Class

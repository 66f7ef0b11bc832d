' Stand-in for the SOAP activation service, which can't be had here. Its argument is the port; it
' listens on http://localhost:<port>/ and, for each SOAP 1.1 POST, prints the operation's name and
' each child element as Name=value, tab-separated. The four status reports are answered with an
' empty response; every other operation belongs to licensing and activation, and this stand-in for
' a licence server always refuses it with a SOAP fault.

Imports System.Net
Imports System.Text

Module Program

    ReadOnly Soap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"

    ReadOnly StatusReports() As String = {"InsertInstallStatus", "UpdateInstallOrUninstallStatus", "UpdateUsageStatus", "UpdateExtendStatus"}

    Sub Main(ByVal args() As String)
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://localhost:" & args(0) & "/")
        listener.Start()
        Console.WriteLine("listening on http://localhost:" & args(0) & "/Activation/Activation.asmx")
        Do
            Dim context As HttpListenerContext = listener.GetContext()
            Dim operation As XElement = XDocument.Load(context.Request.InputStream).Root.Element(Soap + "Body").Elements().First()
            Dim name As String = operation.Name.LocalName
            Dim line As String = String.Join(vbTab, {name}.Concat(operation.Elements().Select(Function(child) child.Name.LocalName & "=" & child.Value)))
            Dim answer As XElement
            If StatusReports.Contains(name) Then
                Console.WriteLine(line)
                answer = New XElement(XName.Get(name & "Response", "http://tempuri.org/"))
            Else
                Console.WriteLine(line & vbTab & "refused")
                context.Response.StatusCode = 500
                answer = New XElement(Soap + "Fault",
                                      New XElement("faultcode", "soap:Server"),
                                      New XElement("faultstring", name & " refused by the stand-in licence server"))
            End If
            Dim envelope As New XElement(Soap + "Envelope", New XAttribute(XNamespace.Xmlns + "soap", Soap.NamespaceName), New XElement(Soap + "Body", answer))
            Dim bytes() As Byte = Encoding.UTF8.GetBytes(envelope.ToString(SaveOptions.DisableFormatting))
            context.Response.ContentType = "text/xml; charset=utf-8"
            context.Response.ContentLength64 = bytes.Length
            context.Response.OutputStream.Write(bytes, 0, bytes.Length)
            context.Response.Close()
        Loop
    End Sub

End Module

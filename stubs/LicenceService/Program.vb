' Stand-in for the licence web service, not the real server. It answers the four SOAP calls
' of localhost1.Licensing and always refuses: AddCustomer 0, CheckClientID False,
' ValidateCDKey "0", CheckOutGetKey an empty key. Each call is printed with its arguments.
' Usage: mono LicenceService.exe http://localhost:8731/
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Xml

Module Program

    Private Const SoapNs As String = "http://schemas.xmlsoap.org/soap/envelope/"
    Private Const ServiceNs As String = "http://tempuri.org/"

    Sub Main(ByVal args As String())
        Dim listener As New HttpListener
        listener.Prefixes.Add(args(0))
        listener.Start()
        Console.WriteLine("Licence stand-in listening on " & args(0))
        Do
            Dim context As HttpListenerContext = listener.GetContext()
            Answer(context)
        Loop
    End Sub

    Private Sub Answer(ByVal context As HttpListenerContext)
        Dim request As New XmlDocument
        request.Load(context.Request.InputStream)
        Dim names As New XmlNamespaceManager(request.NameTable)
        names.AddNamespace("soap", SoapNs)
        Dim method As XmlElement = request.SelectSingleNode("/soap:Envelope/soap:Body/*", names)

        Dim arguments As New List(Of String)
        For Each argument As XmlElement In method.ChildNodes.OfType(Of XmlElement)()
            arguments.Add(argument.LocalName & "=""" & argument.InnerText & """")
        Next
        Console.WriteLine(method.LocalName & "(" & String.Join(", ", arguments) & ")")

        Dim result As String
        Select Case method.LocalName
            Case "AddCustomer" : result = "0"
            Case "CheckClientID" : result = "false"
            Case "ValidateCDKey" : result = "0"
            Case "CheckOutGetKey" : result = ""
            Case Else
                context.Response.StatusCode = 404
                context.Response.Close()
                Return
        End Select

        Dim reply As String = "<?xml version=""1.0"" encoding=""utf-8""?>" &
            "<soap:Envelope xmlns:soap=""" & SoapNs & """><soap:Body>" &
            "<" & method.LocalName & "Response xmlns=""" & ServiceNs & """>" &
            "<" & method.LocalName & "Result>" & result & "</" & method.LocalName & "Result>" &
            "</" & method.LocalName & "Response></soap:Body></soap:Envelope>"
        Dim body As Byte() = Encoding.UTF8.GetBytes(reply)
        context.Response.ContentType = "text/xml; charset=utf-8"
        context.Response.ContentLength64 = body.Length
        context.Response.OutputStream.Write(body, 0, body.Length)
        context.Response.Close()
    End Sub

End Module

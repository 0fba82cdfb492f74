' Stand-in for the licence web service that the program's LicenseManagerSoapClient calls
' (src/RENSALIXWeldLicenseServer). It serves the two SOAP 1.1 actions of that service on
' 127.0.0.1: GetLicense always answers an empty result, so every serial number is refused, and
' GetUtcDate answers the real UTC time. The address is the client's in src/App.config.
'     mono LicenseServer.exe [prefix, default http://127.0.0.1:8731/]
Imports System.Net
Imports System.Text

Module LicenseServer

    Sub Main(ByVal args() As String)
        Dim prefix As String = If(args.Length > 0, args(0), "http://127.0.0.1:8731/")
        Dim listener As New HttpListener()
        listener.Prefixes.Add(prefix)
        listener.Start()
        Console.WriteLine("Licence server stand-in on " & prefix)
        Do
            Dim context As HttpListenerContext = listener.GetContext()
            Dim action As String = If(context.Request.Headers("SOAPAction"), "").Trim(""""c)
            Dim result As String
            Select Case action
                Case "http://tempuri.org/GetLicense"
                    result = "<GetLicenseResponse xmlns=""http://tempuri.org/""><GetLicenseResult /></GetLicenseResponse>"
                Case "http://tempuri.org/GetUtcDate"
                    result = "<GetUtcDateResponse xmlns=""http://tempuri.org/""><GetUtcDateResult>" &
                        DateTime.UtcNow.ToString("yyyy-MM-dd'T'HH:mm:ss.fff'Z'") & "</GetUtcDateResult></GetUtcDateResponse>"
                Case Else
                    result = Nothing
            End Select
            Console.WriteLine(If(action = "", "(no SOAPAction)", action))
            If result Is Nothing Then
                context.Response.StatusCode = 404
            Else
                Dim body() As Byte = Encoding.UTF8.GetBytes("<?xml version=""1.0"" encoding=""utf-8""?>" &
                    "<soap:Envelope xmlns:soap=""http://schemas.xmlsoap.org/soap/envelope/""><soap:Body>" &
                    result & "</soap:Body></soap:Envelope>")
                context.Response.ContentType = "text/xml; charset=utf-8"
                context.Response.ContentLength64 = body.Length
                context.Response.OutputStream.Write(body, 0, body.Length)
            End If
            context.Response.Close()
        Loop
    End Sub

End Module

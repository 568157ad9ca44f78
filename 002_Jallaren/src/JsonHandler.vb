Imports System.IO
Imports System.Net
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Public Class JsonHandler
    ''' <summary>
    ''' Returns the text at the JSON path token, or "0" when the lookup throws, such as when the
    ''' path is absent and SelectToken yields Nothing.
    ''' </summary>
    Public Shared Function GetJsonSection(JsonObj As JObject, token As String) As String
        Dim found As Boolean
        Try
            ' Probes only; the value is discarded and read again below.
            JsonObj.SelectToken(token).ToString()
        Catch
            Return "0"
        Finally
            found = True
        End Try

        If found Then
            Return JsonObj.SelectToken(token).ToString()
        Else
            Return "0"
        End If
    End Function

    Private Shared Function RemoteFileOk(Url As String) As Boolean
        ' Sets TLS 1.2 for the whole process, so later requests use it too.
        ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
        Dim request As WebRequest = WebRequest.Create(Url)
        Dim response As WebResponse

        ' Any WebException, such as an HTTP error status or a timeout, makes the probe return
        ' False.
        Try
            response = request.GetResponse()
        Catch ex As WebException
            Return False
        End Try

        response.Close()
        Return True
    End Function

    Public Shared Function GetJsonObject(url As String) As JObject
        Dim request As WebRequest
        Dim response As WebResponse
        Dim jsonString As String

        ' The API's host as the URLs name it gives way to the address in the setting Apiadress.
        url = url.Replace("https://api.www.svenskaspel.se", My.Settings.Apiadress).Replace("https://api.spela.svenskaspel.se", My.Settings.Apiadress)

        ' Every probe failure is reported as error code 404, whatever its cause, so callers can
        ' check error.code.
        If Not RemoteFileOk(url) Then Return JObject.Parse("{'error':{'code':404}}")

        request = WebRequest.Create(New Uri(url))
        ' 15000 milliseconds is a 15 second timeout.
        request.Timeout = 15000
        request.Method = "GET"
        Dim actualOrders As New JObject

        Try
            response = request.GetResponse()
        Catch ex As WebException
            MsgBox(ex.ToString)
            Return actualOrders
        End Try

        Dim respStream As New StreamReader(response.GetResponseStream())
        Try
            jsonString = respStream.ReadToEnd()
            ' Parse throws if the body is not a JSON object, for example a top-level array.
            actualOrders = JObject.Parse(jsonString)
        Finally
            respStream.Close()
            response.Close()
        End Try
        Return actualOrders
    End Function

    ''' <summary>
    ''' With kupong "stryktipset" and draw number 4800, the path is
    ''' draw/stryktipset/draws/4800/forecast.
    ''' </summary>
    Public Shared Function GetLiveJsonurl(kupong As String) As String
        Return "https://api.www.svenskaspel.se/external/1/draw/" + kupong + "/draws/" + CStr(kupong_drawnr) + "/forecast?accesskey=YOUR_ACCESS_KEY"
    End Function
    Public Shared Function GetresultJsonurl(kupong As String) As String
        Return "https://api.www.svenskaspel.se/external/1/draw/" + kupong + "/draws/" + CStr(kupong_drawnr) + "/result?accesskey=YOUR_ACCESS_KEY"
    End Function

    Public Shared Function GetkupongJsonurl(kupong As String) As String
        Return "https://api.www.svenskaspel.se/external/1/draw/" + kupong + "/draws/" + CStr(kupong_drawnr) + "?accesskey=YOUR_ACCESS_KEY"
    End Function
End Class

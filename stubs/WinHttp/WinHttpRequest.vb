' Stands in for the Windows COM class WinHttp.WinHttpRequest.5.1 (Microsoft WinHTTP Services) that
' FrmPOS.SMS makes with CreateObject: Open, Send and ResponseText, doing the real HTTP request.
Imports System.IO
Imports System.Net
Imports System.Runtime.InteropServices

<ProgId("WinHttp.WinHttpRequest.5.1")>
Public Class WinHttpRequest
    Private request As HttpWebRequest
    Private answer As String

    ''' <summary>Prepares a request; only synchronous requests are made.</summary>
    Public Sub Open(Method As String, Url As String, Optional Async As Object = False)
        request = CType(WebRequest.Create(Url), HttpWebRequest)
        request.Method = Method
    End Sub

    ''' <summary>Sends the request without a body and waits for the whole answer.</summary>
    Public Sub Send()
        If request.Method <> "GET" Then request.ContentLength = 0
        Dim response As HttpWebResponse
        Try
            response = CType(request.GetResponse(), HttpWebResponse)
        Catch ex As WebException When ex.Response IsNot Nothing
            ' Like WinHTTP, an answer with an error status is still an answer: its text is kept.
            response = CType(ex.Response, HttpWebResponse)
        End Try
        Using reader As New StreamReader(response.GetResponseStream())
            answer = reader.ReadToEnd()
        End Using
    End Sub

    Public ReadOnly Property ResponseText As String
        Get
            Return answer
        End Get
    End Property
End Class

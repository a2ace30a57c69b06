' Stands in for the SMS gateway that FrmPOS.SMS sends each bill's text message to:
' http://<host from SMS_Settings.txt>:8090/SendSMS?username=&password=&phone=&message=
' Each message it is sent is recorded as one line of sms.txt in its working folder (time, user,
' phone, message); a request without a phone number or message is refused.
Imports System.IO
Imports Microsoft.AspNetCore.Http

Module SmsGateway
    Private ReadOnly record As New Object

    Async Function SendSMS(context As HttpContext) As Task
        Dim q = context.Request.Query
        Dim phone = q("phone").ToString().Trim()
        Dim message = q("message").ToString()
        If phone = "" OrElse message = "" Then
            context.Response.StatusCode = 400
            Await context.Response.WriteAsync("Error: phone and message are required")
            Return
        End If
        SyncLock record
            File.AppendAllText("sms.txt", Date.Now.ToString("yyyy-MM-dd HH:mm:ss") & vbTab & q("username").ToString() & vbTab & phone & vbTab & message.Replace(vbLf, " ") & vbLf)
        End SyncLock
        Await context.Response.WriteAsync("Message sent to " & phone)
    End Function
End Module

' Starts the stand-ins for the web services the program calls, each on its own port of this machine:
'   FiscalService.vb     the tax authority's local fiscal service   http://localhost:8524
'   DigitalInvoicing.vb  the tax authority's digital-invoicing gateway  https://gw.fbr.gov.pk (port 443)
'   SmsGateway.vb        the SMS gateway named in SMS_Settings.txt  http://<host>:8090
'   (here)               https://www.google.com (port 443), which the program GETs to see that it is online:
'                        answered with 200 and nothing else
' Start from the program's working folder run/:
'   dotnet ../stubs/WebServices/bin/Debug/net10.0/WebServices.dll <certificate.pem> <key.pem>
' (the certificate is the one port 443 shows for gw.fbr.gov.pk and www.google.com; run.sh makes it with openssl).
Imports System.Net
Imports System.Security.Cryptography.X509Certificates
Imports Microsoft.AspNetCore.Builder
Imports Microsoft.AspNetCore.Hosting
Imports Microsoft.AspNetCore.Http
Imports Microsoft.Extensions.Logging

Module Program
    Sub Main(args As String())
        Dim certificate = X509Certificate2.CreateFromPemFile(args(0), args(1))
        Dim builder = WebApplication.CreateBuilder()
        builder.Logging.ClearProviders()
        builder.WebHost.ConfigureKestrel(Sub(k)
                                             k.Listen(IPAddress.Loopback, 8524)
                                             k.Listen(IPAddress.Loopback, 443, Sub(l) l.UseHttps(certificate))
                                             k.Listen(IPAddress.Loopback, 8090)
                                         End Sub)
        Dim app = builder.Build()
        app.MapPost("/api/IMSFiscal/GetInvoiceNumberByModel", New RequestDelegate(AddressOf FiscalService.GetInvoiceNumberByModel)).RequireHost("*:8524")
        app.MapPost("/di_data/v1/di/postinvoicedata", New RequestDelegate(AddressOf DigitalInvoicing.PostInvoiceData)).RequireHost("gw.fbr.gov.pk")
        app.MapGet("/", New RequestDelegate(Function(c) Threading.Tasks.Task.CompletedTask)).RequireHost("www.google.com")
        app.MapMethods("/SendSMS", {"GET", "POST"}, New RequestDelegate(AddressOf SmsGateway.SendSMS)).RequireHost("*:8090")
        System.Console.WriteLine("Web services listening on 127.0.0.1:8524, :443 and :8090")
        app.Run()
    End Sub
End Module

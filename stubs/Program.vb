' Stand-in for the DataAccess web service: starts the in-memory service (DataAccessService.vb) on loopback,
' at the Url of appsettings.json or at the address given as the first argument.
Imports Microsoft.AspNetCore.Builder
Imports Microsoft.AspNetCore.Hosting
Imports Microsoft.Extensions.DependencyInjection
Imports SoapCore

Module Program
    Sub Main(ByVal args As String())
        Dim builder = WebApplication.CreateBuilder(New WebApplicationOptions With {.ContentRootPath = AppContext.BaseDirectory})
        Dim address As New Uri(If(args.Length > 0, args(0), builder.Configuration("Url")))
        builder.WebHost.UseUrls("http://localhost:" & address.Port)
        builder.Services.AddSoapCore()
        builder.Services.AddSingleton(Of DataAccessService)()
        Dim app = builder.Build()
        CType(app, IApplicationBuilder).UseSoapEndpoint(Of DataAccessService)(address.AbsolutePath, New SoapEncoderOptions(), SoapSerializer.XmlSerializer)
        Console.WriteLine("DataAccess stand-in listening at " & address.ToString())
        app.Run()
    End Sub
End Module

' Stand-in for the vendor's two SOAP services (/pmsWebService.asmx and the licence service
' /Service.asmx), listening on 127.0.0.1:8089. Only the operations the library calls. The data
' folder (first argument; default stubs/PmsServer/data) is read at each call.
Imports Microsoft.AspNetCore.Builder
Imports Microsoft.Extensions.DependencyInjection
Imports SoapCore

Module Program
    Public DataFolder As String

    Sub Main(args As String())
        DataFolder = Path.GetFullPath(If(args.Length > 0, args(0), Path.Combine("stubs", "PmsServer", "data")))
        Directory.CreateDirectory(DataFolder)
        Dim builder = WebApplication.CreateBuilder()
        builder.Services.AddSoapCore()
        builder.Services.AddSingleton(Of VendorService)()
        builder.Services.AddSingleton(Of LicenceService)()
        Dim app = builder.Build()
        Dim pipeline As IApplicationBuilder = app
        pipeline.UseSoapEndpoint(Of VendorService)("/pmsWebService.asmx", New SoapEncoderOptions(), SoapSerializer.XmlSerializer)
        pipeline.UseSoapEndpoint(Of LicenceService)("/Service.asmx", New SoapEncoderOptions(), SoapSerializer.XmlSerializer)
        app.Run("http://127.0.0.1:8089")
    End Sub
End Module

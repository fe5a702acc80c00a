Imports System.IO

Public Class AppConfigManagerTests

    ''' <summary>
    ''' Reads DeploymentEnvironment in a new AppDomain whose config file holds the value given (or
    ''' none): ConfigurationManager reads appSettings once per domain.
    ''' </summary>
    <Theory>
    <InlineData("Live", AppConfigManager.EnumDeploymentEnvironment.Live)>
    <InlineData("live", AppConfigManager.EnumDeploymentEnvironment.Local)>
    <InlineData(Nothing, AppConfigManager.EnumDeploymentEnvironment.Local)>
    Public Sub DeploymentEnvironment_IsLiveOnlyForLive(ByVal setting As String, ByVal expected As AppConfigManager.EnumDeploymentEnvironment)
        Dim config = Path.GetTempFileName()
        File.WriteAllText(config, "<configuration><appSettings>" & If(setting Is Nothing, "", "<add key=""DeploymentEnvironment"" value=""" & setting & """ />") & "</appSettings></configuration>")
        ' The new domain shares this one's ApplicationBase, so it can load the assemblies under
        ' test, but it reads its settings from the temporary file.
        Dim domain = AppDomain.CreateDomain("AppConfigManagerTests", Nothing, New AppDomainSetup With {.ApplicationBase = AppDomain.CurrentDomain.BaseDirectory, .ConfigurationFile = config})
        Try
            ' DoCallBack runs the lambda inside the new domain, and its answer comes back through
            ' that domain's data slot, which GetData reads below.
            domain.DoCallBack(Sub() AppDomain.CurrentDomain.SetData("result", AppConfigManager.DeploymentEnvironment()))
            Assert.Equal(expected, domain.GetData("result"))
        Finally
            ' Unloading and deleting in Finally leaves no domain or temporary file behind when the
            ' assertion fails.
            AppDomain.Unload(domain)
            File.Delete(config)
        End Try
    End Sub

    <Fact>
    Public Sub ServicePaths_StandUnderSubFolder()
        Assert.Equal("/Services/InformationService.svc", AppConfigManager.InformationServicePath)
        ' SubFolder is shared state: with "/docs/" the paths become "/docs/Services/...", and the
        ' Finally puts back "/" so that later tests see the default paths.
        AppConfigManager.SubFolder = "/docs/"
        Try
            Assert.Equal("/docs/Services/ManagementService.svc", AppConfigManager.ManagementServicePath)
            Assert.Equal("/docs/Services/ActionService.svc", AppConfigManager.ActionServicePath)
        Finally
            AppConfigManager.SubFolder = "/"
        End Try
    End Sub

End Class

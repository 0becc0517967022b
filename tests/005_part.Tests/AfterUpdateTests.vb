''' <summary>
''' Tests the configuration upgrade run against a temporary XML file. Program.AfterUpdate and Main
''' apply numbered IUpdate steps in order, and each step records its own number through
''' VersionHelper, so a second run leaves finished work alone. A step that finds its change already
''' made returns without recording anything. When a step throws, Main returns 1 and the file keeps
''' the number of the last step that finished.
''' </summary>
Public Class AfterUpdateTests
    ''' <summary>
    ''' Holds recorded version 1, an old-style handler, a SOAP binding with an empty client, a
    ''' machineKey, a small httpRuntime limit, empty providers and a Newtonsoft.Json redirect: the
    ''' parts the assertions below check.
    ''' </summary>
    Private Const Config As String = "<?xml version=""1.0"" encoding=""utf-8""?>
<configuration>
  <appSettings>
    <add key=""AfterUpdateVersion"" value=""1"" />
    <add key=""ConexaoUtilizadores"" value=""Server=s;User ID=Dbuser; Password=YOUR_PASSWORD;Database=u"" />
  </appSettings>
  <connectionStrings>
    <add name=""InovarPessoalCnnStr"" connectionString=""Server=s; Database=InovarPessoal; User Id=dbuser; Password=YOUR_PASSWORD"" />
  </connectionStrings>
  <SubSonicService><providers /></SubSonicService>
  <PrivateVersion value=""5"" />
  <system.web>
    <machineKey validationKey=""k"" />
    <httpRuntime maxRequestLength=""4096"" />
    <httpHandlers><add path=""*.wgx"" verb=""*"" type=""Old.Router, Old"" /></httpHandlers>
  </system.web>
  <system.webServer />
  <system.serviceModel>
    <bindings><basicHttpBinding><binding name=""SIGE3WebServiceSoap"" /></basicHttpBinding></bindings>
    <client />
  </system.serviceModel>
  <runtime>
    <assemblyBinding xmlns=""urn:schemas-microsoft-com:asm.v1"">
      <dependentAssembly>
        <assemblyIdentity name=""Newtonsoft.Json"" />
        <bindingRedirect oldVersion=""0.0.0.0-6.0.0.0"" newVersion=""6.0.0.0"" />
      </dependentAssembly>
    </assemblyBinding>
  </runtime>
</configuration>"

    Private Shared Function NewConfig(text As String) As String
        ' Each test writes to its own temporary file, since the steps rewrite the file in place.
        Dim path = IO.Path.GetTempFileName()
        File.WriteAllText(path, text)
        Return path
    End Function

    <Fact>
    Public Sub RunsEveryStepInOrderAndRecordsTheLastVersion()
        Dim path = NewConfig(Config)
        ' After the full run the file records 29. httpHandlers, which step 1 removes when run
        ' alone, is still present here, with its entries rewritten.
        Program.AfterUpdate(path)
        Dim x = XDocument.Load(path)

        Assert.Equal(29, VersionHelper.GetVersion(path))
        Assert.Equal(2, x.Descendants("location").Count())
        Assert.Equal("SIGE3WebServiceSoap", x.Descendants("client").Elements("endpoint").Single().@name)
        Assert.Equal("MilaLia.Core.Web.WgxRouter, MilaLia.Core.Web", x.Descendants("httpHandlers").Elements().First().@type)
        Assert.Equal("Telerik.Web.UI.WebResource.axd", x.Descendants("httpHandlers").Elements().Last().@path)
        Assert.Contains("999999999", x.Descendants("basicHttpBinding").Single().ToString())
        Assert.Empty(x.Descendants("machineKey"))
        ' httpRuntime gets an executionTimeout of 600 and a maxRequestLength of 100000000 / 1024 =
        ' 97656.25, truncated to 97656.
        Assert.Equal("600", x.Descendants("httpRuntime").Single().@executionTimeout)
        ' maxRequestLength is in kilobytes (at most 2097151): the 100000000 bytes that IIS is given.
        Assert.Equal("97656", x.Descendants("httpRuntime").Single().@maxRequestLength)
        Assert.Single(x.Root.Elements("system.webServer"))
        ' The providers element starts empty, and both providers end up in it in this order.
        Assert.Equal({"SubSonicProviderContabilidade", "SubSonicProvider"}, x.Descendants("providers").Elements().Select(Function(e) e.@name))
        Dim contab = x.Descendants("connectionStrings").Elements().Single(Function(e) e.@name = "ContabilidadeCnnStr")
        Assert.Contains("Database=GalmelioContabilidade", contab.@connectionString)
        ' v27 puts the credential name in place of the login, whatever the casing of Id.
        Assert.Equal("Server=s;cnninovarazDatabase=u", x.Descendants("appSettings").Elements().ElementAt(1).@value)
        ' The same replacement also removes the User Id and Password pairs from the connection
        ' string and keeps the text before them.
        Assert.Equal("Server=s; Database=InovarPessoal; cnninovaraz", x.Descendants("connectionStrings").Elements().First().@connectionString)
        ' PrivateVersion goes from 5 to 6.
        Assert.Equal("6", x.Descendants("PrivateVersion").Single().@value)
        Assert.Equal("TelerikWebRequestFilteringModule", x.Descendants("modules").Elements().Single().@name)
    End Sub

    <Fact>
    Public Sub NancyStepDropsHandlersAndRedirectsNewtonsoft()
        ' Step 1 runs on a file with no recorded version.
        Dim path = NewConfig(Config.Replace("<add key=""AfterUpdateVersion"" value=""1"" />", ""))
        Dim v01 As IUpdate = New v01_Nancy()
        v01.Run(path)
        Dim text = File.ReadAllText(path)
        Assert.Contains("<assemblyBinding xmlns=""urn:schemas-microsoft-com:asm.v1"">", text)
        Assert.Contains("oldVersion=""0.0.0.0-7.0.0.0"" newVersion=""7.0.0.0""", text)
        Assert.DoesNotContain("httpHandlers", text)
        Assert.Equal(1, VersionHelper.GetVersion(path))
    End Sub

    <Fact>
    Public Sub SecondRunLeavesTheFileAsItIs()
        Dim path = NewConfig(Config)
        Program.AfterUpdate(path)
        Dim once = File.ReadAllText(path)
        ' Main returns 0 on success. With 29 already recorded, the file text stays exactly the
        ' same, so even its formatting is kept.
        Assert.Equal(0, Program.Main({path}))
        Assert.Equal(once, File.ReadAllText(path))
    End Sub

    <Fact>
    Public Sub AFailingStepStopsTheRunBelowItsVersion()
        ' Without a client element in system.serviceModel, step 9 throws.
        Dim path = NewConfig(Config.Replace("<client />", ""))
        ' Main returns 1 on failure, and the file keeps 8, from the last step that finished.
        Assert.Equal(1, Program.Main({path}))
        Assert.Equal(8, VersionHelper.GetVersion(path))
    End Sub

    <Fact>
    Public Sub StepsThatFindTheirWorkDoneReturnWithoutRecording()
        Dim path = NewConfig(Config.Replace("<client />", "<client><endpoint name=""SIGE3WebServiceSoap"" /></client>"))
        Dim before = File.ReadAllText(path)
        Dim v09 As IUpdate = New v09_CreateConfigSige3_36_EndPoint()
        ' Step 9 finds the endpoint it would add, so the file text is unchanged and the version
        ' stays at 1 instead of 9.
        v09.Run(path)
        Assert.Equal(before, File.ReadAllText(path))
        Assert.Equal(1, VersionHelper.GetVersion(path))
    End Sub

    <Fact>
    Public Sub ContabilidadeConnectionFallsBackToTheDefault()
        ' With the staff connection string renamed, step 18 falls back to a SQLEXPRESS default
        ' that uses integrated security. It still records 18, jumping straight from 1.
        Dim path = NewConfig(Config.Replace("InovarPessoalCnnStr", "Outra"))
        Dim v18 As IUpdate = New v18_CreateContabilidadeConnectionStr()
        v18.Run(path)
        Dim added = XDocument.Load(path).Descendants("connectionStrings").Elements().Last()
        Assert.Equal("Data Source=.\SQLEXPRESS; Database=GalmelioContabilidade; Integrated Security=true;", added.@connectionString)
        Assert.Equal(18, VersionHelper.GetVersion(path))
    End Sub

    <Fact>
    Public Sub ContabilidadeConnectionFollowsTheStaffDatabaseAfterAClear()
        ' A leading <clear /> does not stop step 18 from finding the staff entry. Written as
        ' Initial Catalog, the database name is swapped and that keyword is kept; the check
        ' ignores case.
        Dim path = NewConfig(Config.Replace("<connectionStrings>", "<connectionStrings><clear />").Replace("Database=InovarPessoal", "Initial Catalog=InovarPessoal"))
        Dim v18 As IUpdate = New v18_CreateContabilidadeConnectionStr()
        v18.Run(path)
        Dim added = XDocument.Load(path).Descendants("connectionStrings").Elements().Last()
        Assert.Contains("Initial Catalog=GalmelioContabilidade;", added.@connectionString, StringComparison.OrdinalIgnoreCase)
        Assert.Equal(18, VersionHelper.GetVersion(path))
    End Sub
End Class

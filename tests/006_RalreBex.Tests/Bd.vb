Imports System.Configuration
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test's databases: one SQL Server stand-in database (SQLite) in a new directory, which
''' every BdItem and every SubSonic provider points at, and a mail pickup directory.
''' </summary>
Public Class Bd
    Public ReadOnly Directorio As String
    Public ReadOnly Correio As String
    Public ReadOnly Ligacao As String

    Private Shared ReadOnly Providers As String() = {"Basico", "Ident", "Efa", "FModulares", "Imagens", "Misi", "Pessoal", "Profissional", "Recorrente", "Sase"}

    Public Sub New(ParamArray ddl As String())
        Directorio = Path.Combine(Path.GetTempPath(), "ralrebex-" & Guid.NewGuid().ToString("N"))
        Correio = Path.Combine(Directorio, "mail")
        Directory.CreateDirectory(Correio)
        AddHandler AppDomain.CurrentDomain.ProcessExit, Sub()
                                                            Try
                                                                Directory.Delete(Directorio, True)
                                                            Catch ex As IOException
                                                            End Try
                                                        End Sub
        Ligacao = "Data Source=standin:" & Directorio & ";Initial Catalog=Escola"
        For Each item As BdItem In [Enum].GetValues(GetType(BdItem))
            SQL.SetConnectionString(item, Ligacao)
        Next
        For Each p In Providers
            SubSonic.DataService.GetInstance(p).SetDefaultConnectionString(Ligacao)
        Next
        UsarConfig()
        X("create table D_Log (PK_Log integer primary key, IP text, Tipo text, Descricao text, Ficheiro blob, NomeFicheiro text, CreatedOn datetime, CreatedBy text)")
        X(ddl)
    End Sub

    ''' <summary>The connections a scheduler hands a task: every BdItem to this database.</summary>
    Public Function Ligacoes() As Dictionary(Of BdItem, String)
        Return [Enum].GetValues(GetType(BdItem)).Cast(Of BdItem).ToDictionary(Function(b) b, Function(b) Ligacao)
    End Function

    Public Function Q(sqlText As String) As DataTable
        Return SQL.Q(BdItem.Basico, sqlText)
    End Function

    ''' <summary>Runs the test's own SQL on the database file directly (SQLite, not through the stand-in).</summary>
    Public Sub X(ParamArray statements As String())
        Using c As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & SqlServerStandIn.StandIn.FileOf(Directorio, "Escola"))
            c.Open()
            For Each s In statements
                Using cmd = c.CreateCommand()
                    cmd.CommandText = s
                    cmd.ExecuteNonQuery()
                End Using
            Next
        End Using
    End Sub

    ''' <summary>The e-mails written to the pickup directory: headers, then the body (decoded when in base64).</summary>
    Public Function Emails() As List(Of String)
        Return Directory.GetFiles(Correio, "*.eml").Select(Function(f)
                                                             Dim partes = File.ReadAllText(f).Split({vbCrLf & vbCrLf}, 2, StringSplitOptions.None)
                                                             If Not partes(0).Contains("base64") Then Return partes(0) & vbCrLf & partes(1)
                                                             Return partes(0) & vbCrLf & Text.Encoding.UTF8.GetString(Convert.FromBase64String(partes(1).Trim()))
                                                         End Function).ToList()
    End Function

    ''' <summary>
    ''' Points Mono's client configuration at a file with this test's pickup directory and the
    ''' recipients' addresses, and the settings given as key, value pairs (the runner's own config
    ''' file is the one loaded otherwise).
    ''' </summary>
    Public Sub UsarConfig(ParamArray definicoes As String())
        Dim extra = String.Join("", Enumerable.Range(0, definicoes.Length \ 2).Select(Function(i) "<add key=""" & definicoes(2 * i) & """ value=""" & definicoes(2 * i + 1) & """ />"))
        Dim config = Path.Combine(Directorio, "test.config")
        File.WriteAllText(config,
"<?xml version=""1.0""?>
<configuration>
  <appSettings>
    <add key=""Email.Default"" value=""geral@escola.test"" />
    <add key=""Email.CyleRo"" value=""cylero@escola.test"" />
    <add key=""Email.MisaRix"" value=""misarix@escola.test"" />
    <add key=""Email.RalmeNix"" value=""ralmenix@escola.test"" />
    <add key=""Email.RenneRix"" value=""rennerix@escola.test"" />
    <add key=""Email.SoniaFigueirinhas"" value=""sonia@escola.test"" />" & extra & "
  </appSettings>
  <system.net>
    <mailSettings>
      <smtp deliveryMethod=""SpecifiedPickupDirectory"" from=""tarefas@escola.test"">
        <specifiedPickupDirectory pickupDirectoryLocation=""" & Correio & """ />
      </smtp>
    </mailSettings>
  </system.net>
</configuration>")
        Dim map As New ExeConfigurationFileMap With {.ExeConfigFilename = config}
        Dim sistema = GetType(ConfigurationManager).GetField("configSystem", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing)
        sistema.GetType().GetField("cfg", BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(sistema, ConfigurationManager.OpenMappedExeConfiguration(map, ConfigurationUserLevel.None))
    End Sub
End Class

Imports System.Threading
Imports System.Web
Imports System.Web.Hosting
Imports System.Web.SessionState
Imports GraphCashe = MilaLia.Core.Interface.ViewTransporte.Grafic

''' <summary>
''' The chart pages served by ASP.NET's own hosting, in a web application made of the part's
''' pages and assemblies, each request handed over as a web server hands it.
''' </summary>
Public Class PaginaGraficoTests

    ''' <summary>
    ''' Shared, so the web application is built once and every test in the class sends its requests
    ''' to it.
    ''' </summary>
    Private Shared ReadOnly Servidor As Servidor = CriarAplicacao()

    <Fact>
    Public Sub PageWritesTheDataArrayOfItsSessionEntry()
        Dim html = Servidor.Pedir("grafico.axd", "pagina=GraficoBarrasPorGrupo.aspx")

        ' The series were stored as Docentes first and come out in name order, and 950.125 is
        ' written as 950.13.
        Assert.Contains("var dados = [[['Despesas por grupo (€)','Despesa'],['Assistentes técnicos',950.13],['Docentes',3000]]];", html)
        Assert.Contains("{ title: 'Despesas por grupo (€)', colors:['#70ad47'] }", html)
        ' The chart was stored at 400 by 300, and the page writes 380 by 265.
        Assert.Contains("style=""width:380px; height:265px;""", html)
    End Sub

    <Fact>
    Public Sub PageWritesAQuoteInTheTitleAsAScriptEscape()
        Dim html = Servidor.Pedir("grafico.axd", "pagina=GraficoBarrasAnalogoEscolaSecundaria.aspx&titulo=" & HttpUtility.UrlEncode("Escola Secundária de Sant'Ana (€)"))

        Assert.Contains("var dados = [[['Escola Secundária de Sant\u0027Ana (€)','Despesa'],", html)
        Assert.Contains("{ title: 'Escola Secundária de Sant\u0027Ana (€)', colors:['#70ad47'] }", html)
    End Sub

    <Fact>
    Public Sub PageWritesNoDataForAnUnknownChart()
        ' Requested directly, with no session entry for the id, the page still writes its chart
        ' type and an empty data array.
        Dim html = Servidor.Pedir("WebComponent/Graph/Despesa/GraficoCircularPorGrupo.aspx", "ID_Graf=desconhecido")

        Assert.Contains("var dados = [];", html)
        Assert.Contains("google.visualization.PieChart", html)
    End Sub

    ''' <summary>
    ''' The temp directory becomes the application root. Every test DLL is copied into its bin so
    ''' the hosting can load Servidor and the handler there. The chart pages go into the same folder
    ''' path as in the program, and web.config routes grafico.axd to GraficoNaSessao.
    ''' CreateApplicationHost returns a proxy to a Servidor living inside the application.
    ''' </summary>
    Private Shared Function CriarAplicacao() As Servidor
        Dim programa = Path.GetDirectoryName(GetType(Servidor).Assembly.Location)
        ' A new Guid per run keeps separate runs from sharing a directory.
        Dim raiz = Path.Combine(Path.GetTempPath(), "pessoal-dashboard-web-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(raiz, "bin"))
        For Each f In Directory.GetFiles(programa, "*.dll")
            File.Copy(f, Path.Combine(raiz, "bin", Path.GetFileName(f)))
        Next
        Directory.CreateDirectory(Path.Combine(raiz, "WebComponent", "Graph", "Despesa"))
        For Each f In Directory.GetFiles(Path.Combine(programa, "WebComponent", "Graph", "Despesa"))
            File.Copy(f, Path.Combine(raiz, "WebComponent", "Graph", "Despesa", Path.GetFileName(f)))
        Next
        File.WriteAllText(Path.Combine(raiz, "web.config"),
            "<configuration><system.web><httpHandlers><add verb=""*"" path=""grafico.axd"" type=""PessoalDashboard.Tests.GraficoNaSessao, 014_PessoalDashboard.Tests"" /></httpHandlers></system.web></configuration>")
        Return CType(ApplicationHost.CreateApplicationHost(GetType(Servidor), "/", raiz), Servidor)
    End Function

End Class

''' <summary>Hands requests to the web application it runs in and returns what they write.</summary>
Public Class Servidor
    Inherits MarshalByRefObject

    ''' <summary>
    ''' ProcessRequest may end the request on another thread, so the method waits up to 60 seconds
    ''' for EndOfRequest before reading what was written.
    ''' </summary>
    Public Function Pedir(ByVal pagina As String, ByVal query As String) As String
        Using saida As New StringWriter
            Dim p As New Pedido(pagina, query, saida)
            HttpRuntime.ProcessRequest(p)
            p.Fim.WaitOne(TimeSpan.FromSeconds(60))
            Return saida.ToString()
        End Using
    End Function

    ''' <summary>A request for a page by its path in the application, signalled when it ends.</summary>
    Private Class Pedido
        Inherits SimpleWorkerRequest

        Public ReadOnly Fim As New ManualResetEvent(False)
        Private ReadOnly _caminho As String

        Public Sub New(ByVal pagina As String, ByVal query As String, ByVal saida As TextWriter)
            MyBase.New(pagina, query, saida)
            ' The page is given relative to the root, so a / in front makes the application path
            ' that the URI and file overrides both return.
            _caminho = "/" & pagina
        End Sub

        Public Overrides Function GetUriPath() As String
            Return _caminho
        End Function

        Public Overrides Function GetFilePath() As String
            Return _caminho
        End Function

        Public Overrides Function GetPathInfo() As String
            Return ""
        End Function

        ''' <summary>
        ''' The runtime calls this when the response is complete, which releases Pedir.
        ''' </summary>
        Public Overrides Sub EndOfRequest()
            Fim.Set()
        End Sub
    End Class

End Class

''' <summary>
''' Stores a chart in the request's session as a chart control does (400 by 300 pixels, two
''' series out of order, titled by "titulo" if given) and runs, in the same request, the chart
''' page named by "pagina" for it.
''' </summary>
Public Class GraficoNaSessao
    Implements IHttpHandler, IRequiresSessionState

    Public ReadOnly Property IsReusable As Boolean Implements IHttpHandler.IsReusable
        Get
            ' False, so a new handler is made for each request.
            Return False
        End Get
    End Property

    Public Sub ProcessRequest(ByVal context As HttpContext) Implements IHttpHandler.ProcessRequest
        ' A new id per request keeps each chart's entry in the session apart from the others.
        Dim id = Guid.NewGuid().ToString()
        SessionH.GrafSession(id) = New GraphCashe With {.Titutlo = If(context.Request.QueryString("titulo"), "Despesas por grupo (€)"), .Cor = "colors:['#70ad47']", .GWidth = 400, .GHeight = 300}
        SessionH.GrafSession(id).DataSource.Add(Serie("Docentes", 3000))
        SessionH.GrafSession(id).DataSource.Add(Serie("Assistentes técnicos", 950.125))
        ' Server.Execute runs the page inside this same request, so it reads the entry stored just
        ' above from the same session.
        context.Server.Execute("~/WebComponent/Graph/Despesa/" & context.Request.QueryString("pagina") & "?ID_Graf=" & id)
    End Sub

    Private Shared Function Serie(ByVal nome As String, ByVal valor As Double) As GraphCashe.Info
        Dim s As New GraphCashe.Info With {.SerieName = nome}
        ' The single value key "Despesa" becomes the header of the value column in the data array
        ' the page writes.
        s.DicValues.Add("Despesa", valor)
        Return s
    End Function

End Class

Imports Telerik.Reporting

' Every report class of the part that a host can create without arguments is built and rendered
' by the stand-in's text rendering: it catches layouts, resources and stand-in gaps in one place.
Public Class ReportsRenderTests

    Public Shared ReadOnly Property ReportTypes As IEnumerable(Of Object())
        Get
            Return GetType(Relatorios.Alunos.EB013Worker).Assembly.GetTypes().
                Where(Function(t) GetType(Report).IsAssignableFrom(t) AndAlso Not t.IsAbstract AndAlso t.GetConstructor(Type.EmptyTypes) IsNot Nothing).
                Where(Function(t) Not ReportsDataTests.Pendentes.ContainsKey(t.FullName)).
                OrderBy(Function(t) t.FullName).
                Select(Function(t) New Object() {t.FullName})
        End Get
    End Property

    <Theory>
    <MemberData(NameOf(ReportTypes))>
    Public Sub EveryReportBuildsAndRenders(nome As String)
        Relatorios.Common.DadosComuns.Escola.Nome = "Escola Básica de Teste"
        Dim tipo = GetType(Relatorios.Alunos.EB013Worker).Assembly.GetType(nome)
        Dim relatorio = DirectCast(Activator.CreateInstance(tipo), Report)
        Dim texto = TextRendering.Render(relatorio)
        Assert.NotNull(texto)
        If relatorio.Items.Find("txtNomeEscola", True).Any(Function(i) i.Visible) Then Assert.Contains("Escola Básica de Teste", texto)
    End Sub
End Class

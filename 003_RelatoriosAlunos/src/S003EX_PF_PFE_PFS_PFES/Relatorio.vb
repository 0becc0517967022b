' Builds a Telerik report from a Formula object filled with the settings of a Construtor, and
' shows an HTML legend of the abbreviations used. Callers then fill two lists on that object: main
' rows (Formula.Dados) and statistics rows (Formula.Estatistica). Rows can be added one at a time,
' as a sequence, or from a DataTable. The report only gets its data when SetToReport assigns
' Source to DataSource, so fill the lists before that call.
Imports MilaLia.Core.Extensions.Data
Imports MilaLia.Core.Modelos

Namespace Relatorios.Alunos.S003EX_PF_PFE_PFS_PFES
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private WithEvents TextBox132 As Telerik.Reporting.TextBox
    Private WithEvents TextBox133 As Telerik.Reporting.TextBox
    Private WithEvents TextBox134 As Telerik.Reporting.TextBox
    Private WithEvents TextBox135 As Telerik.Reporting.TextBox
    Private WithEvents TextBox136 As Telerik.Reporting.TextBox
    Private WithEvents TextBox254 As Telerik.Reporting.TextBox
    Private WithEvents TextBox497 As Telerik.Reporting.TextBox
    Private WithEvents TextBox498 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' InitializeComponent must run first so that designer controls such as htxtLegenda exist
    ''' before the legend is set.
    ''' </summary>
    Sub New(preencheConstrutor As Construtor)
        InitializeComponent()

        Utils.SetDadosComuns(Me)

        ' Each setting is copied field by field, so a new Construtor field reaches the report only
        ' if a line is added here.
        Dim novaFormula As New Formula
        novaFormula.IDRelatorio = preencheConstrutor.IDRelatorio
        novaFormula.Alienas = preencheConstrutor.Alienas
        novaFormula.AverbamentosDescricao = preencheConstrutor.AverbamentosDescricao
        novaFormula.TituloDocente = preencheConstrutor.TituloDocente
        novaFormula.DTNome = preencheConstrutor.DTNome
        novaFormula.TituloSecretario = preencheConstrutor.TituloSecretario
        novaFormula.Secretario = preencheConstrutor.Secretario
        novaFormula.NomeOrgaoGestao = preencheConstrutor.NomeOrgaoGestao
        novaFormula.OrgaoGestao = preencheConstrutor.OrgaoGestao
        novaFormula.NomeCurso = preencheConstrutor.NomeCurso
        novaFormula.Ano = preencheConstrutor.Ano
        novaFormula.AnoLetivo = preencheConstrutor.AnoLetivo
        novaFormula.Escola = preencheConstrutor.Escola
        novaFormula.Turma = preencheConstrutor.Turma
        novaFormula.Periodo = preencheConstrutor.Periodo
        novaFormula.EscondeData = preencheConstrutor.EscondeData
        novaFormula.EscondeDiretor = preencheConstrutor.EscondeDiretor
        novaFormula.EscondeDT = preencheConstrutor.EscondeDT
        novaFormula.EscondeSecretario = preencheConstrutor.EscondeSecretario
        novaFormula.SemFaltas = preencheConstrutor.SemFaltas
        novaFormula.ComSombreado = preencheConstrutor.ComSombreado

        Me.Source = novaFormula

        Dim legenda = "<b>AM -</b> Anulou Matrícula; <b>TR -</b> Transferido; <b>EF -</b> Excluído por Faltas; " _
                    + "<b>CF -</b> Classificação Final; <b>CIF -</b> Classificação Interna Final;"
        ' The FJ and FI entries appear only when SemFaltas is False, which is the same flag stored
        ' in the Formula above.
        If Not preencheConstrutor.SemFaltas Then
            legenda &= " <b>FJ -</b> Faltas Justificadas; <b>FI -</b> Faltas Injustificadas;"
        End If
        ' The legend is HTML with bold tags, so the free-text averbamentos description goes
        ' through Utils.ToHtml before it is appended.
        legenda &= " <b>EX -</b> Exame; <b>NF -</b> Nota Final; <b>AV -</b> Averbamento à disciplina; " _
                 + Utils.ToHtml(preencheConstrutor.AverbamentosDescricao)
        htxtLegenda.Value = legenda
    End Sub

    Public Sub SetCabecalhoDaTabela(item As Formula.Dados)
        ' The header item goes to both lists, with an (Integer, 0) type-value pair for the Dados
        ' list and Nothing for the statistics list.
        Utils.FillPropertiesValues(Of Formula.Dados, Formula.Dados)(item, Source.ListaDados, {Tuple.Create(Of Type, Object)(GetType(Integer), 0)})
        Utils.FillPropertiesValues(Of Formula.Dados, Formula.Estatistica)(item, Source.ListaEstatistica, Nothing)
    End Sub

    Public Sub AddRow(item As Formula.Dados)
        Source.ListaDados.Add(item)
    End Sub

    Public Sub AddRows(items As IEnumerable(Of Formula.Dados))
        Source.ListaDados.AddRange(items)
    End Sub

    ''' <summary>
    ''' ToTypedList converts the DataTable into Dados objects that are appended, so repeated calls
    ''' add to the rows and never replace them.
    ''' </summary>
    Public Sub AddSource(tabela As DataTable)
        AddRows(tabela.ToTypedList(Of Formula.Dados)())
    End Sub

    Public Sub AddSubNivelRow(item As Formula.Estatistica)
        Source.ListaEstatistica.Add(item)
    End Sub

    Public Sub AddSubNivelRows(items As IEnumerable(Of Formula.Estatistica))
        Source.ListaEstatistica.AddRange(items)
    End Sub

    Public Sub AddSubNivelSource(tabela As DataTable)
        AddSubNivelRows(tabela.ToTypedList(Of Formula.Estatistica)())
    End Sub

    ''' <summary>
    ''' The report reads Source only after this assignment.
    ''' </summary>
    Public Sub SetToReport()
        DataSource = Source
    End Sub
End Class
End Namespace

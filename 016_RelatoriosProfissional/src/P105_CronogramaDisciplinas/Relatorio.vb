Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Namespace P105_CronogramaDisciplinas
Public Partial Class Relatorio
    Inherits Telerik.Reporting.Report

    Private ReportSource As Formula

#Region "Construtores"

    ''' <summary>
    ''' Cria o relatório
    ''' </summary>
    ''' <param name="dados">As informações do construtor</param>
    Public Sub New(dados As Construtor, mostraAulasCriar As Boolean)

        ' Creates the text boxes filled in below, so it must run first.
        Me.InitializeComponent()

        ' Configura opções comuns
        Utils.SetDadosComuns(Me)

        ' Atualiza as informações
        txtNomeCursoAnoInicioFim.Value = "{0} - {1}".FormatWith(dados.NomeCurso, dados.AnoInicioFim)
        txtNomeMod.Value = dados.NomeMod
        ' These three boxes are column headers in Table1, so the legends from dados become the
        ' titles of columns three to five.
        txtTemposCurriculares.Value = dados.LegendaTemposCurriculares
        txtTemposDados.Value = dados.LegendaTemposDados
        txtTemposFaltam.Value = dados.LegendaTemposFaltam

        ' Configura o que será exibido
        Me.ReportSource = New Formula With {
            .AnoInicioFim = dados.AnoInicioFim,
            .AnoLetivo = dados.AnoLetivo,
            .Disciplina = dados.Disciplina,
            .Docente = dados.Docente,
            .NomeCurso = dados.NomeCurso,
            .NomeTurma = dados.NomeTurma
        }

        ' group4 is the last column, "AULAS A CRIAR", whose body cell shows Fields.AulasCriar; the
        ' other seven columns stay.
        If mostraAulasCriar = False Then Utils.HideColumnGroup(Table1, "group4", 1)

    End Sub

#End Region

#Region "Métodos"

    ''' <summary>
    ''' Adiciona uma linha na tabela
    ''' </summary>
    ''' <param name="item">A informação a ser adicionada</param>
    Public Sub AddRow(item As Formula.CronogramaLinha)

        ReportSource.Cronograma.Add(item)

    End Sub

    ''' <summary>
    ''' Adiciona várias linhas na tabela
    ''' </summary>
    ''' <param name="items">As informações a serem adicionadas</param>
    Public Sub AddRows(items As IEnumerable(Of Formula.CronogramaLinha))

        ReportSource.Cronograma.AddRange(items)

    End Sub

    ''' <summary>
    ''' Adiciona várias linhas na tabela
    ''' </summary>
    ''' <param name="source">As informações a serem adicionadas</param>
    Public Sub AddSource(source As DataTable)

        AddRows(source.ToTypedList(Of Formula.CronogramaLinha))

    End Sub

    ''' <summary>
    ''' Configura os dados no relatório
    ''' </summary>
    Public Sub SetToReport()

        ' Until this runs, DataSource is the designer's empty ObjectDataSource1, so the table and
        ' the header's AnoLetivo and NomeTurma fields have nothing to show.
        DataSource = ReportSource

    End Sub

#End Region

End Class
End Namespace

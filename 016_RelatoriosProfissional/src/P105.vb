' Builds a Telerik report of a course module's schedule. The constructor fills the header text
' boxes from a Construtor and copies the course, year, subject, teacher and class fields into a
' new Formula kept in Source. Schedule rows are then appended to Source.Cronograma one at a time,
' in batches or from a DataTable. SetToReport binds Source as the report's DataSource.
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data
Imports Telerik.Reporting

Partial Public Class P105

    Private Source As Formula

    Public Sub New(dados As Construtor, mostraAulasCriar As Boolean)
        Me.InitializeComponent()
        Utils.SetDadosComuns(Me)

        ' With NomeCurso "Redes" and AnoInicioFim "A/B", the text box shows "Redes - A/B".
        txtNomeCursoAnoInicioFim.Value = "{0} - {1}".FormatWith(dados.NomeCurso, dados.AnoInicioFim)
        txtNomeMod.Value = dados.NomeMod

        txtTemposCurriculares.Value = dados.LegendaTemposCurriculares
        txtTemposDados.Value = dados.LegendaTemposDados
        txtTemposFaltam.Value = dados.LegendaTemposFaltam

        ' NomeMod and the three Legenda values are not copied into Formula, so they reach the
        ' report only through the text boxes set above.
        Me.Source = New Formula() With
                    {
                        .AnoInicioFim = dados.AnoInicioFim,
                        .AnoLetivo = dados.AnoLetivo,
                        .Disciplina = dados.Disciplina,
                        .Docente = dados.Docente,
                        .NomeCurso = dados.NomeCurso,
                        .NomeTurma = dados.NomeTurma
                    }

        ' When mostraAulasCriar is False, the column group "group4" of Table1 is hidden.
        If Not mostraAulasCriar Then Utils.HideColumnGroup(Me.Table1, "group4", 1)
    End Sub

    Public Sub AddRow(item As Formula.CronogramaLinha)
        Me.Source.Cronograma.Add(item)
    End Sub

    Public Sub AddRows(items As IEnumerable(Of Formula.CronogramaLinha))
        Me.Source.Cronograma.AddRange(items)
    End Sub

    Public Sub AddSource(source As DataTable)
        ' The DataTable is converted to CronogramaLinha items and passed through AddRows, so
        ' existing rows are kept.
        Me.AddRows(source.ToTypedList(Of Formula.CronogramaLinha)())
    End Sub

    Public Sub SetToReport()
        Me.DataSource = Me.Source
    End Sub

    Public Class Construtor
        Public Property NomeMod As String
        Public Property NomeCurso As String
        Public Property AnoInicioFim As String
        Public Property AnoLetivo As String
        Public Property Docente As String
        Public Property Disciplina As String
        Public Property NomeTurma As String
        Public Property LegendaTemposCurriculares As String
        Public Property LegendaTemposDados As String
        Public Property LegendaTemposFaltam As String
    End Class

    Public Class Formula
        Inherits Construtor

        Public Class CronogramaLinha
            Public Property NumOrdem As String
            Public Property Modulo As String
            Public Property TemposCurriculares As String
            Public Property TemposDados As String
            Public Property TemposFalta As String
            Public Property DataInicio As String
            Public Property DataFim As String
            Public Property AulasCriar As String
        End Class

        ''' <summary>
        ''' The list is created with the object and each add appends to it, so duplicates stay.
        ''' </summary>
        Public Property Cronograma As New List(Of CronogramaLinha)
    End Class

End Class

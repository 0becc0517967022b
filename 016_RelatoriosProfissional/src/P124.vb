' Fills a report's header fields from a Construtor and binds Formula rows as its data source, each
' pairing a phase with activity/date entries.
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Partial Public Class P124

    Public Sub New(dados As Construtor)
        InitializeComponent()
        Utils.SetDadosComuns(Me)

        txtAnoLetivo.Value = "Ano Letivo {0}".FormatWith(dados.AnoLetivo)
        txtNomeCursoAnoInicioFim.Value = "{0} - {1}".FormatWith(dados.NomeCurso, dados.AnoInicioFim)
        ' Only the class name goes through Utils.ToHtml, because it is placed inside HTML span
        ' markup.
        HtmlTextBoxTurma.Value = String.Format("Turma: <span style='color: #000080'>{0}</span>", Utils.ToHtml(dados.NomeTurma))
        ' With VB's & operator, a Nothing name gives just "Mod. ".
        txtNomeMod.Value = "Mod. " & dados.NomeMod

    End Sub


#Region "Source"

    Public Sub AddSource(items As IEnumerable(Of Formula))
        Me.DataSource = items
    End Sub

    Public Sub AddSource(source As DataTable)
        ' Converts the table's rows to Formula and reuses the list overload, so both overloads end
        ' in the same DataSource assignment.
        Me.AddSource(source.ToTypedList(Of Formula))
    End Sub

#End Region

    Public Class Construtor
        Public Property AnoLetivo As String
        Public Property NomeTurma As String
        Public Property NomeMod As String
        Public Property NomeCurso As String

        Public Property AnoInicioFim As String
    End Class

    Public Class Formula

        Public Sub New()
            ' Starts with an empty list so entries can be added without a null check.
            Dados = New List(Of CronogramaPAP)
        End Sub

        Public Property Fase As String
        Public Property Dados As List(Of CronogramaPAP)

        Public Class CronogramaPAP
            Public Property Atividade As String
            Public Property Data As String

            Public Sub New(atividade As String, data As String)
                Me.Atividade = atividade
                Me.Data = data
            End Sub
        End Class
    End Class

End Class

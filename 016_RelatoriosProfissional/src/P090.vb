' Fills a designer-built report's header text boxes from a Construtor and keeps a Configuracao for
' later use. Rows arrive as Formula items, directly or from a DataTable. Each is wrapped in a
' Source that pairs it with that same configuration, and the growing list becomes the report's
' DataSource.
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Partial Public Class P090

    Private ReadOnly ReportConfigs As Configuracao
    ''' <summary>
    ''' Never cleared, so repeated AddSource calls append rows rather than replace them.
    ''' </summary>
    Private MySource As New List(Of Source)

    Public Sub New(dados As Construtor, conf As Configuracao)
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Utils.SetDadosComuns(Me)

        ' For example, NomeCurso "A" and AnoInicioFim "B" give "A - B".
        Me.txtNomeCursoAnoInicioFim.Value = "{0} - {1}".FormatWith(dados.NomeCurso, dados.AnoInicioFim)
        Me.txtDataDeXaY.Value = dados.DataDeXaY
        Me.txtNomeMod.Value = dados.NomeMod
        Me.txtNomeTurma.Value = dados.NomeTurma

        Me.ReportConfigs = conf
    End Sub

    Public Class Configuracao
        Public Property MostraLicenciamento As Boolean
    End Class

    Public Class Construtor
        Public Property NomeCurso As String
        Public Property AnoInicioFim As String
        Public Property NomeMod As String
        Public Property NomeTurma As String
        Public Property DataDeXaY As String
    End Class

    Public Class Formula
        Public Property Dia As String
        Public Property Tempo As String
        Public Property Disciplina As String
        Public Property Professor As String
    End Class

    Public Class Source
        Public Property Data As Formula
        Public Property Conf As Configuracao
    End Class

    Public Sub AddSource(items As IEnumerable(Of Formula))

        For Each item In items
            ' Every row references the one shared configuration, so bindings can read
            ' Conf.MostraLicenciamento per row.
            Me.MySource.Add(New Source() With {
                .Conf = Me.ReportConfigs,
                .Data = item
            })
        Next

        ' Reassigned after each call so the report binds to the whole accumulated list.
        Me.DataSource = Me.MySource
    End Sub

    Public Sub AddSource(source As DataTable)
        ' ToTypedList converts the table's rows into Formula objects, which are then handled by
        ' the other overload.
        AddSource(source.ToTypedList(Of Formula))
    End Sub

End Class

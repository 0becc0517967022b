' Builds a Telerik report for one student: the constructor fills header text boxes from a
' Construtor object, and later calls supply the rows. Rows are Formula records, passed directly or
' as a DataTable converted to them. The AssuntosTratadosDeliberados1 member gets its own rows
' through the forwarding methods.
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Partial Public Class P50c
    Inherits Telerik.Reporting.Report
    Public Sub New(ByVal dados As Construtor)
        InitializeComponent()

        Utils.SetDadosComuns(Me)

        txtAnoLetivo.Value = dados.AnoLetivo
        txtCargoDireccao.Value = dados.CargoDireccao
        ' FormatWith puts the value in place of {0}, so one box shows both the label and the
        ' value.
        txtNomeAluno.Value = "Aluno(a): {0}".FormatWith(dados.NomeAluno)
        txtProcesso.Value = "N.º Processo: {0}".FormatWith(dados.Processo)
        txtNomeCurso.Value = dados.NomeCurso
        txtTurma.Value = dados.Turma
        txtNomeMod.Value = dados.NomeMod

    End Sub

#Region "Construtor"
    Public Class Construtor
        Public Property AnoLetivo As String
        Public Property CargoDireccao As String
        Public Property NomeAluno As String
        Public Property Processo As String
        Public Property Turma As String
        Public Property NomeCurso As String
        Public Property NomeMod As String
    End Class
#End Region

    Public Sub AddSource(ByVal items As IEnumerable(Of Formula))
        Me.DataSource = items
    End Sub

    Public Sub AddSource(ByVal source As DataTable)
        ' Converts the table to Formula rows, so both overloads end in the same DataSource
        ' assignment.
        AddSource(source.ToTypedList(Of Formula))
    End Sub


    Public Class Formula
        Public Property Disciplina As String
        Public Property Docente As String
        Public Property AssuntosDeliberados As String
    End Class

    ''' <summary>
    ''' Data for AssuntosTratadosDeliberados1 is passed straight to its own AddSource, separate from
    ''' this report's DataSource.
    ''' </summary>
    Public Sub AddSourceToAssuntosTratados(ByVal source As IEnumerable(Of AssuntosTratadosDeliberados.Formula))
        AssuntosTratadosDeliberados1.AddSource(source)
    End Sub

    Public Sub AddSourceToAssuntosTratados(ByVal source As DataTable)
        AssuntosTratadosDeliberados1.AddSource(source)
    End Sub
End Class

' Builds a Telerik report whose header is filled from a Construtor object passed to the
' constructor and whose detail rows are Formula records. Callers construct the report, then call
' one of the AddSource overloads to bind rows. A DataTable is first mapped to Formula objects, so
' both overloads end in the same sorting step.
Imports System.Collections.Generic
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core.Extensions.Data
Imports MilaLia.Core.Extensions

Partial Public Class P27
    Inherits Telerik.Reporting.Report
    Public Sub New(ByVal dados As Construtor, ByVal showHoraInicioFim As Boolean, ByVal incluirTempo As Boolean)

        InitializeComponent()
        Utils.SetDadosComuns(Me)

        Me.txtNomeMod.Value = dados.NomeMod
        Me.txtNomeCursoAnoInicioFim.Value = "{0} - {1}".FormatWith(dados.NomeCurso, dados.AnoInicioFim)
        Me.txtAnoLetivo.Value = dados.AnoLetivo
        Me.txtNomeTurma.Value = dados.NomeTurma

        ' When incluirTempo is true and showHoraInicioFim is false, this pair and
        ' TextBox11/TextBox17 are all visible at once.
        Me.TextBox1.Visible = showHoraInicioFim OrElse incluirTempo
        Me.TextBox2.Visible = showHoraInicioFim OrElse incluirTempo
        Me.TextBox11.Visible = Not showHoraInicioFim
        Me.TextBox17.Visible = Not showHoraInicioFim
        Me.TextBox78.Visible = dados.MostraDataImpressao
        Me.TextBox79.Visible = dados.MostraDataImpressao
        Me.TextBox80.Visible = dados.MostraDataImpressao

    End Sub
    Public Class Construtor

        Public Property AnoLetivo As String
        Public Property NomeCurso As String
        Public Property AnoInicioFim As String
        Public Property NomeMod As String
        Public Property NomeTurma As String
        Public Property MostraDataImpressao As Boolean

    End Class
    Public Class Formula
        Public Property Docente As String
        Public Property Disciplina As String
        Public Property Turma As String
        Public Property Data As Date
        Public Property NumSumario As Double
        Public Property Tempo As Double
        Public Property NumModulo As String
        Public Property TextoSumario As String
        Public Property FaltasAlunos As String
        Public Property HoraInicioTermo As String
    End Class

    Public Sub AddSource(source As DataTable)
        Me.AddSource(DataTables.ToTypedList(Of Formula)(source))
    End Sub
    Public Sub AddSource(items As IEnumerable(Of Formula))
        ' HoraInicioTermo is a string, so ordering is textual: "10:00" sorts before "9:00". Ties
        ' fall back to Tempo. The query runs only when the report enumerates it.
        Me.DataSource = items.OrderBy(Function(x) x.HoraInicioTermo).ThenBy(Function(x) x.Tempo)
    End Sub


End Class

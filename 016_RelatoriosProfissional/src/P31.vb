' Builds a Telerik report whose constructor fills text boxes from a Construtor object and shows
' either the student name or the student number. Rows come afterwards through AddSource, as
' Formula objects or as a DataTable turned into them.
Imports MilaLia.Core.Extensions

Partial Public Class P31
Inherits Telerik.Reporting.Report
Public Sub New(dados As Construtor)
    InitializeComponent()

    Utils.SetDadosComuns(Me)

    Me.txtNomeMod.Value = dados.NomeMod
    ' Joins course name and start/end years with a dash, e.g. "Informática" and "2020/2023" give
    ' "Informática - 2020/2023".
    Me.txtNomeCursoAnoInicioFim.Value = "{0} - {1}".FormatWith(dados.NomeCurso, dados.AnoInicioFim)
    Me.txtAnoLetivo.Value = dados.AnoLetivo

    ' Exactly one of name or number is visible, chosen by MostraNome.
    Me.txtNomeAluno.Visible = dados.MostraNome
    Me.txtNumAluno.Visible = Not dados.MostraNome

End Sub

Public Sub AddSource(items As IEnumerable(Of Formula))
    Me.DataSource = items
End Sub

Public Sub AddSource(source As DataTable)
    ' Converts table rows to Formula items, then reuses the other overload so DataSource is set in
    ' one place.
    Me.AddSource(MilaLia.Core.Extensions.Data.DataTables.ToTypedList(Of Formula)(source))
End Sub


Public Class Construtor
    Public Property NomeMod As String
    Public Property NomeCurso As String
    Public Property AnoInicioFim As String
    Public Property AnoLetivo As String
    Public Property NomeTurma As String
    Public Property MostraNome As Boolean
End Class

Public Class Formula
    Public Property NomeAluno As String
    Public Property Data As Date
    Public Property Docente As String
    Public Property Disciplina As String
    Public Property TextoComportamento As String
    Public Property NumAluno As String
    Public Property Turma As String

End Class

End Class

' Builds a Telerik report from an FCT01.Formula object that holds the header parameters and a list
' of rows. The constructor fills the header, AddRow, AddRows and AddSource append rows to Dados,
' and SetToReport assigns the object as the report's DataSource.
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos
Partial Public Class FCT02
    Inherits Telerik.Reporting.Report
    Public Sub New(ByVal idrelatorio As String, ByVal anoLetivo As String, escola As String, ByVal curso As String, ByVal Ano As String, ByVal Turma As String, ByVal OrgaoGestao As String, ByVal CargoDC As String, ByVal NomeOrgaoGestao As String, ByVal NomeDCurso As String, ByVal Observacoes As String)
        InitializeComponent()
        Call Utils.SetDadosComuns(Me)
        Me.Source = New FCT01.Formula() With {.IDRelatorio = idrelatorio, .AnoLetivo = anoLetivo, .Escola = escola, .Curso = curso, .Ano = Ano, .Turma = Turma, .OrgaoGestao = OrgaoGestao, .CargoDC = CargoDC, .NomeOrgaoGestao = NomeOrgaoGestao, .NomeDCurso = NomeDCurso, .Observacoes = Observacoes}
    End Sub
    Friend Shared valor As String
    Private Source As FCT01.Formula
    Public Sub AddRow(ByVal item As FCT01.Formula.Linha)
        ' Wraps the single item in an array so every addition goes through AddRows.
        Me.AddRows({item})
    End Sub

    Public Sub AddRows(ByVal items As IEnumerable(Of FCT01.Formula.Linha))
        Me.Source.Dados.AddRange(items)
    End Sub

    Public Sub AddSource(ByVal source As DataTable)
        ' ToTypedList, from the imported extensions, turns the table's rows into Linha items.
        Me.AddRows(source.ToTypedList(Of FCT01.Formula.Linha)())
    End Sub

    Public Sub SetToReport()
        Me.DataSource = Me.Source
    End Sub
End Class
End Namespace

' Telerik report whose data source is a Dados object: Turma, AnoLetivo and a list of per-student
' Linha rows, which callers pass in through SetToReport after construction.
Namespace Relatorios.Alunos.AtividadesExtra
Partial Public Class ACEPorTurma
    Inherits Telerik.Reporting.Report

    Public Class Dados
        Public Property Turma As String
        Public Property AnoLetivo As String
        Public Property Linhas As New List(Of Linha)

        Public Class Linha
            Public Property Numero As String
            Public Property Aluno As String
            Public Property ACE As String
            Public Property Horario As String
        End Class
    End Class

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' Runs after InitializeComponent, so the report items it may touch already exist.
        Utils.SetDadosComuns(Me)
    End Sub

    Public Sub SetToReport(ByVal dados As Dados)
        Me.DataSource = dados
    End Sub

End Class
End Namespace

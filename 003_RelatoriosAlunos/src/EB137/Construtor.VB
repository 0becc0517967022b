Namespace Relatorios.Alunos.EB137
    Public Class Construtor
        Public Property IDRelatorio As String
        Public Property Periodo As String
        Public Property Data As String
        Public Property Turma As String
    End Class
End Namespace

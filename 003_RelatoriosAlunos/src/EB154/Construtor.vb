' Holds one report's values as plain strings, with no checks or calculations.
Namespace Relatorios.Alunos.EB154
Public Class Construtor
    ''' <summary>
    ''' Only this property starts with a value; the others start as Nothing.
    ''' </summary>
    Public Property IDRelatorio As String = "EB154"
    Public Property Ano As String
    Public Property AnoLetivo As String
    Public Property Escola As String
    Public Property NumAlunosComOcorrenciasDisciplinares As String
    Public Property Observacoes As String
    Public Property Turma As String
End Class
End Namespace

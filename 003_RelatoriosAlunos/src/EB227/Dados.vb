Namespace Relatorios.Alunos.EB227
''' <summary>
''' The class the list is for: printed in the header.
''' </summary>
Public Class Construtor
    Public Property AnoLetivo As String
    Public Property Turma As String
    Public Property Curso As String
    Public Property DiretorTurma As String
End Class

''' <summary>
''' One instrument teacher, the instruments taught and, for each, the pupils.
''' </summary>
Public Class Linha
    Public Property NumeroProcesso As String
    Public Property NomeDocente As String
    Public Property Instrumentos As New List(Of Instrumento)

    Public Class Instrumento
        Public Property NomeInstrumento As String
        Public Property Alunos As New List(Of Aluno)
    End Class

    Public Class Aluno
        Public Property NumeroInterno As String
        Public Property NomeAluno As String
    End Class
End Class
End Namespace

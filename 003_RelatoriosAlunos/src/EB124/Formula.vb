' Holds one EB124 report record as settable string properties for the teacher, year, student,
' assessed subject, group, start, end and time counts.
Namespace Relatorios.Alunos.EB124
Public Class Formula

    ''' <summary>
    ''' Each new instance starts as "EB124", but the setter stays public, so callers can overwrite
    ''' it.
    ''' </summary>
    Public Property IDRelatorio As String = "EB124"

    Public Property Docente As String
    Public Property Ano As String

    ' Dados do Aluno
    Public Property NumeroProcesso As String
    Public Property Turma As String
    Public Property Aluno As String

    ' Dados da Avaliação
    Public Property Disciplina As String
    Public Property Grupo As String
    Public Property Inicio As String
    Public Property Termo As String

    ''' <summary>
    ''' These are kept as text, so nothing here parses or checks them.
    ''' </summary>
    Public Property TemposDados As String
    Public Property TemposFaltas As String

End Class
End Namespace

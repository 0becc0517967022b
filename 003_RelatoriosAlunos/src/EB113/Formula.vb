Namespace Relatorios.Alunos.EB113
''' <summary>
''' Holds only string properties with no validation, so Data and NumAluno stay unparsed text rather
''' than dates or numbers.
''' </summary>
Public Class Formula
    Public Property Turma As String
    Public Property NomeAluno As String
    Public Property TextoComportamento As String
    Public Property Docente As String
    Public Property NumAluno As String
    Public Property Data As String
    Public Property LegendaGraus As String
End Class
End Namespace

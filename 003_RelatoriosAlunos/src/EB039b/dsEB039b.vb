' Two plain data holders with no logic: Construtor keeps report-wide settings and Formula keeps
' one record's text fields plus an integer number.
Namespace Relatorios.Alunos.EB039b
Public Class Construtor
    ''' <summary>
    ''' Starts as the report code but stays writable.
    ''' </summary>
    Public Property IDRelatorio As String = "EB039b"
    Public Property Escola As String
    Public Property AnoLetivo As String
    Public Property Turma As String
    Public Property TemGrausConfigurados As Boolean
    Public Property ConfiguracaoGraus As String
End Class

Public Class Formula
    Public Property Aluno As String
    Public Property Docente As String
    Public Property Disciplina As String
    Public Property Data As String
    Public Property TextoComportamento As String
    Public Property NumProcesso As Integer
    Public Property Grau As String
End Class

End Namespace

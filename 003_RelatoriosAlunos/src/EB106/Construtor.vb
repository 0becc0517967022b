' Holds the header values of report EB106 as settable strings. Only the identifier and the decree
' text start with defaults; the other values stay Nothing until set.
Namespace Relatorios.Alunos.EB106
Public Class Construtor

    Public Property IDRelatorio As String = "EB106"

    Public Property AnoLetivo As String

    Public Property Ano As String

    Public Property Turma As String

    Public Property FKciclo As String

    Public Property NomeEscola As String

    Public Property CicloEnsino As String

    Public Property DL As String = "Decreto-Lei n.º 176/2012, de 2 de Agosto"

    Public Property Alunos As String

End Class
End Namespace

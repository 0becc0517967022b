' Declares two plain data holders: Construtor carries a report identifier with grade-configuration
' settings, and Formula carries per-student text values, each one a string.
Imports MilaLia
Imports MilaLia.Proxy
Imports MilaLia.Reporting

Namespace Relatorios.Alunos.EB113b
  Public Class Construtor
    Public Sub New()
      ' Every new instance starts with this value, but the public setter lets callers replace it.
      Me.IDRelatorio = "EB113b"
    End Sub

    Public Property GrausConfigurados As String
    Public Property IDRelatorio As String
    Public Property TemGrausConfigurados As Boolean
  End Class

  Public Class Formula
    Public Property Turma As String
    Public Property NomeAluno As String
    Public Property TextoComportamento As String
    Public Property Docente As String
    Public Property NumAluno As String
    Public Property Data As String
    Public Property Grau As String
    Public Property LegendaGraus As String
  End Class

End Namespace

' Holds the settings for one report run; the report identifier defaults to EB047.
Namespace Relatorios.Alunos.EB047
Public Class Construtor
      Public Property AnoLetivo As String
    Public Property IDRelatorio As String = "EB047"
End Class
End Namespace

' Holds a report's parameters as string properties, with the report identifier preset on
' construction.
Namespace Relatorios.Alunos.EB188_AgendaEscola


Public Class Formula

    Public Sub New()
        ' The property stays writable, so callers can still replace this value.
        IDRelatorio = "EB135"
    End Sub

    Public Property IDRelatorio As String
    Public Property Ano As String
    Public Property Mes As String
    Public Property Turma As String
    Public Property Data As String
    Public Property Tempo As String
    Public Property Atividade As String
    Public Property Escola As String

End Class
End Namespace

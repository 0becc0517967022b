' Plain data holder for report "EB197": a Turma value plus a list of Dados rows. Every row field
' is a String, and no validation or computation happens here.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos.EB197
Public Class Formula

    ''' <summary>
    ''' Every new instance starts with "EB197", but the value stays writable.
    ''' </summary>
    Public Property IDRelatorio As String = "EB197"
    Public Property Turma As String
    ''' <summary>
    ''' Starts as Nothing, so a list must be assigned before rows are read or added.
    ''' </summary>
    Public Property DadosAlunos As List(Of Dados)

    Public Class Dados
        Public Property Ano As String
        Public Property NumProcesso As String
        Public Property Turma As String
        Public Property NomeAluno As String

        Public Property NomeActividade As String
        Public Property Inicio As String
        Public Property Termo As String

        ''' <summary>
        ''' Totals are held as text, so nothing here checks that they are numeric.
        ''' </summary>
        Public Property TDados As String
        Public Property TFaltas As String
    End Class

End Class
End Namespace

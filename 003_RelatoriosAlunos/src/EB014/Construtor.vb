' Holds the student identification, school-year placement and certification fields for the EB014
' report as plain string properties, which Formula inherits and extends with computed flags and
' evaluation rows.
Namespace Relatorios.Alunos.EB014
Public Class Construtor
    Public Property IDRelatorio As String = "EB014"

    Public Property NomeAluno As String
    Public Property NumProcesso As String

    Public Property NumBI As String

    Public Property DataNascimento As String
    Public Property NumTelefone As String
    Public Property NomePai As String
    Public Property NomeMae As String
    Public Property Freguesia As String
    Public Property Concelho As String


    Public Property AnoLetivo As String
    Public Property NumOrdem As String
    Public Property Ano As String
    Public Property Turma As String
    ''' <summary>
    ''' Both "--" defaults mark a value as not set: Formula's MostraTransferencia and MostraTransita
    ''' return False while the value is still "--", blank or Nothing.
    ''' </summary>
    Public Property Transferencia As String = "--"
    Public Property Transita As String = "--"
    Public Property Legenda As String
    Public Property Observacoes As String
    Public Property Certificacao As String


    Public Property PertencePrimeiroCiclo As Boolean = True
End Class
End Namespace

' Holds one student's report data under the report ID EB104, which the base constructor sets:
' identity and birthplace fields, year, pass flag and a list of subjects, with the school cycle
' worked out from the year.
Namespace Relatorios.Alunos.EB104
Public Class Construtor

    Public Property IDRelatorio As String
    Public Property Escola As String

    Public Sub New()
        IDRelatorio = "EB104"
    End Sub

End Class
Public Class Formula
    Inherits Construtor

    Public Property Transita As Boolean = False
    Public Property Ano As String
    Public Property Disciplinas As New List(Of Disciplina)

    Public Property NomeAluno As String
    Public Property NumDoc As String
    Public Property NomePai As String
    Public Property NomeMae As String
    Public Property DataNascimento As String
    Public Property Estrangeiro As Boolean = False
    Public Property Naturalidade As String
    Public Property Freguesia As String
    Public Property Concelho As String

    ''' <summary>
    ''' Exact string match on Ano: "9" gives "3" and "6" gives "2". Any other value, such as "09", "
    ''' 9" or Nothing, gives an empty string.
    ''' </summary>
    Public ReadOnly Property Ciclo As String
        Get
            If Ano = "9" Then Return "3"
            If Ano = "6" Then Return "2"

            Return ""
        End Get
    End Property

    Public Class Disciplina

        Public Property ID As Integer
        Public Property NomeDisciplina As String

    End Class

End Class
End Namespace

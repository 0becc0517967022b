' Holds one student's record data as settable properties, mostly free-form strings plus one
' Boolean, with a report identifier preset to "EB029".
Namespace Relatorios.Alunos.EB029
Public Class Formula
    Public Property NomeAluno As String
    Public Property NomePai As String
    Public Property NomeMae As String

    ''' <summary>
    ''' Dates are kept as strings, so their format is not checked here.
    ''' </summary>
    Public Property DataNascimento As String

    Public Property NumProcesso As String
    Public Property DataDespacho As String
    Public Property Estrangeiro As Boolean

    Public Property Concelho As String
    Public Property Freguesia As String

    Public Property Naturalidade As String

    Public Property Curso As String
    Public Property AnoConclusao As String

    Public Property Local As String
    Public Property Escola As String

    ''' <summary>
    ''' Set at construction and still writable, so callers can replace it.
    ''' </summary>
    Public Property IDRelatorio As String = "EB029"
End Class
End Namespace

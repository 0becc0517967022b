' Mutable holder of text fields plus one boolean flag, with no logic; every property is read-write
' and only two start with a value.
Namespace Relatorios.Alunos.EB147
Public Class Formula
    ''' <summary>
    ''' Starts as "EB147" but stays settable, so an instance can carry another value.
    ''' </summary>
    Public Property IDRelatorio As String = "EB147"
    Public Property NomeEscola As String
    Public Property AnoLetivo_Conclusao As String
    Public Property Concelho As String
    Public Property Curso As String
    Public Property Data As String
    ''' <summary>
    ''' Dates are plain strings, so no format or validity is checked.
    ''' </summary>
    Public Property DataDespacho As String
    ''' <summary>
    ''' Starts False, while the String properties start as Nothing until assigned.
    ''' </summary>
    Public Property Estrangeiro As Boolean = False
    Public Property DataNascimento As String
    Public Property Freguesia As String
    Public Property Local As String
    Public Property Naturalidade As String
    Public Property NomeAluno As String
    Public Property NomePai As String
    Public Property NomeMae As String
    Public Property NProcesso As String
    Public Property TipoOrgao As String
End Class
End Namespace

' Holds the SEC004 report's values as plain settable properties with no logic, so callers fill
' each field themselves.
Namespace Relatorios.Alunos.SEC004

    Public Class Formula

#Region " Propriedades "

        ''' <summary>
        ''' Defaults to this namespace's report code but is settable, so an instance can carry
        ''' another identifier.
        ''' </summary>
        Public Property IDRelatorio As String = "SEC004"

#End Region


        Public Property CargoDireccao As String
        Public Property LocalidadeEscola As String
        Public Property Escola As String
        Public Property NomePai As String
        Public Property NomeMae As String
        Public Property NomeAluno As String
        Public Property Freguesia As String
        Public Property Concelho As String
        Public Property Naturalidade As String
        ''' <summary>
        ''' The only non-string field; it stays False unless set.
        ''' </summary>
        Public Property Estrangeiro As Boolean = False
        Public Property AnoLetivoConlusao As String
        ''' <summary>
        ''' Stored as text like the other dates, so any formatting happens before assignment.
        ''' </summary>
        Public Property DataNascimento As String
        Public Property CicloEnsino As String
        Public Property Local As String
        Public Property Data As String
        Public Property DataDespacho As String
        Public Property NProcesso As String
    End Class
End Namespace

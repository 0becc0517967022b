' Carries one student's record as settable properties with no logic; nearly all are strings, so
' dates, grades and years pass through unparsed.
Namespace Relatorios.Alunos.EB095

Public Class Construtor

    Public Property EFinanciado As Boolean

    ''' <summary>
    ''' Starts as "EB095" unless a caller overwrites it.
    ''' </summary>
    Public Property IDRelatorio As String = "EB095"

    Public Property ChefeSAE As String

    Public Property CargoServAdmin As String

    Public Property NomeEscola As String

    Public Property NomeAluno As String

    Public Property NomePai As String

    Public Property NomeMae As String

    Public Property AnoLetivoConclusao As String

    Public Property ComAproveitamento As String

    Public Property NumProcAluno As String

    ''' <summary>
    ''' Set to False explicitly, the same value EFinanciado gets by default.
    ''' </summary>
    Public Property Estrangeiro As Boolean = False

    Public Property Concelho As String

    Public Property Naturalidade As String

    Public Property Freguesia As String

    Public Property DataNascimento As String

    Public Property Concluiu_Frequenta As String

    Public Property Ciclo As String

    Public Property Mencao As String

    Public Property ConcelhoEscola As String
End Class

End Namespace

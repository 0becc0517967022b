' Holds a set of plain string values and one flag, with defaults only on the identifier and the
' flag.
Namespace Relatorios.Alunos.EB188_AgendaEscola_3
Public Class Formula

    Public Property IDRelatorio As String = "EB135"
    Public Property Ano As String
    Public Property Mes As String
    Public Property Turma As String
    Public Property Data As String
    Public Property Tempo As String
    Public Property Atividade As String
    Public Property Escola As String
    ''' <summary>
    ''' Starts as False, while the string properties without initializers start as Nothing until a
    ''' caller assigns them.
    ''' </summary>
    Public Property Colorir As Boolean = False

End Class
End Namespace

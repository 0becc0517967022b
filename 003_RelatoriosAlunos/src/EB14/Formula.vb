' Holds one report row as plain strings: a subject, marks for three periods, and further columns.
Namespace Relatorios.Alunos.EB14


 Public Class Formula

    Public Property Disciplinas As String
    ''' <summary>
    ''' Marks stay as text, and nothing here parses or checks them.
    ''' </summary>
    Public Property Nota_PrimeiroPeriodo As String
    Public Property Nota_SegundoPeriodo As String
    Public Property Nota_TerceiroPeriodo As String
    Public Property EX As String
    Public Property CI As String
    Public Property FJ As String
    Public Property FI As String
    Public Property Legenda As String


End Class

End Namespace

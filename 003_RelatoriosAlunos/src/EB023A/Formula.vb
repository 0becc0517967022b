' Plain data holder with five string properties and one integer count, and no behavior.
Namespace Relatorios.Alunos.EB023A
Public Class Formula
    Public Property Escola As String
    Public Property Nivel As String
    Public Property Turma As String
    Public Property DT As String
    Public Property Curriculo As String
    ''' <summary>
    ''' Strings start as Nothing when unset, but this Integer defaults to zero.
    ''' </summary>
    Public Property Num_Alunos As Integer
End Class
End Namespace

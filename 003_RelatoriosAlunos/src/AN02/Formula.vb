' Holds a list of per-student records, each keeping a number, name, seven grade-like fields and
' observations as text.
Namespace Relatorios.Alunos.AN02
Public Class Formula
    ''' <summary>
    ''' Starts as an empty list rather than Nothing, so callers can add records straight away.
    ''' </summary>
    Property Notas As New List(Of Dados)

    ''' <summary>
    ''' Every field is a String, so numeric work on the grades needs conversion first.
    ''' </summary>
    Public Class Dados
        Property Numero As String
        Property Nome As String
        Property MAC As String
        Property CPP As String
        Property CT As String
        Property CAP As String
        Property CPE As String
        Property CF As String
        Property Observacoes As String
    End Class

End Class
End Namespace

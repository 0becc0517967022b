' Holds four unchecked strings: training area, subjects, and marks as numerals and in words.
Namespace Relatorios.Alunos.AN04
    Public Class Formula
        Public Property Formacao As String

        Public Property Disciplinas As String

        Public Property NotaNumericas As String

        Public Property NotaPorExtenso As String
    End Class
End Namespace

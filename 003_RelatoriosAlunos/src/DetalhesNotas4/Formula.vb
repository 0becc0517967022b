' Holds up to six subject entries as plain string properties with no logic. Each entry is spread
' across five property groups that share the same suffix digit.
Namespace Relatorios.Alunos.DetalhesNotas4
Public Class Formula
    Public Property Disciplina_1 As String
    Public Property Disciplina_2 As String
    Public Property Disciplina_3 As String
    Public Property Disciplina_4 As String
    Public Property Disciplina_5 As String
    Public Property Disciplina_6 As String
    ''' <summary>
    ''' NIF_DiscN belongs with Disciplina_N only through the shared digit. Nothing in the class
    ''' links them, so callers must keep the suffixes aligned.
    ''' </summary>
    Public Property NIF_Disc1 As String
    Public Property NIF_Disc2 As String
    Public Property NIF_Disc3 As String
    Public Property NIF_Disc4 As String
    Public Property NIF_Disc5 As String
    Public Property NIF_Disc6 As String
    Public Property NumModulo_Disc1 As String
    Public Property NumModulo_Disc2 As String
    Public Property NumModulo_Disc3 As String
    Public Property NumModulo_Disc4 As String
    Public Property NumModulo_Disc5 As String
    Public Property NumModulo_Disc6 As String
    ''' <summary>
    ''' Classifications and dates are stored as strings, so nothing here parses or validates them.
    ''' Any conversion is left to whoever reads these values.
    ''' </summary>
    Public Property ClassificacaoModulo_Disc1 As String
    Public Property ClassificacaoModulo_Disc2 As String
    Public Property ClassificacaoModulo_Disc3 As String
    Public Property ClassificacaoModulo_Disc4 As String
    Public Property ClassificacaoModulo_Disc5 As String
    Public Property ClassificacaoModulo_Disc6 As String
    Public Property DataModulo_Disc1 As String
    Public Property DataModulo_Disc2 As String
    Public Property DataModulo_Disc3 As String
    Public Property DataModulo_Disc4 As String
    Public Property DataModulo_Disc5 As String
    Public Property DataModulo_Disc6 As String
End Class
End Namespace

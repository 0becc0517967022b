' Declares two plain data classes nested in the partial report class EB209b, which derives from a
' Telerik Reporting report. Cabecalho and Dados share the slot names Aluno1 through Aluno27, and
' Dados adds Grupo, Acomodacao and an integer Total. Neither class has methods or checks, so both
' only carry values their callers assign.
Namespace Relatorios.Alunos
Partial Public Class EB209b
    Inherits Telerik.Reporting.Report

    Public Class Cabecalho

#Region " Propriedades "

        ''' <summary>
        ''' Every Cabecalho slot starts as "--", so a slot that is never assigned still holds that
        ''' text rather than Nothing.
        ''' </summary>
        Property Aluno1 As String = "--"
        Property Aluno2 As String = "--"
        Property Aluno3 As String = "--"
        Property Aluno4 As String = "--"
        Property Aluno5 As String = "--"
        Property Aluno6 As String = "--"
        Property Aluno7 As String = "--"
        Property Aluno8 As String = "--"
        Property Aluno9 As String = "--"
        Property Aluno10 As String = "--"
        Property Aluno11 As String = "--"
        Property Aluno12 As String = "--"
        Property Aluno13 As String = "--"
        Property Aluno14 As String = "--"
        Property Aluno15 As String = "--"
        Property Aluno16 As String = "--"
        Property Aluno17 As String = "--"
        Property Aluno18 As String = "--"
        Property Aluno19 As String = "--"
        Property Aluno20 As String = "--"
        Property Aluno21 As String = "--"
        Property Aluno22 As String = "--"
        Property Aluno23 As String = "--"
        Property Aluno24 As String = "--"
        Property Aluno25 As String = "--"
        Property Aluno26 As String = "--"
        Property Aluno27 As String = "--"
#End Region

    End Class

    ''' <summary>
    ''' Unlike Cabecalho, no property here has an initializer, so each string starts as Nothing.
    ''' </summary>
    Public Class Dados

#Region " Propriedades "

        Property Grupo As String
        Property Acomodacao As String
        Property Aluno1 As String
        Property Aluno2 As String
        Property Aluno3 As String
        Property Aluno4 As String
        Property Aluno5 As String
        Property Aluno6 As String
        Property Aluno7 As String
        Property Aluno8 As String
        Property Aluno9 As String
        Property Aluno10 As String
        Property Aluno11 As String
        Property Aluno12 As String
        Property Aluno13 As String
        Property Aluno14 As String
        Property Aluno15 As String
        Property Aluno16 As String
        Property Aluno17 As String
        Property Aluno18 As String
        Property Aluno19 As String
        Property Aluno20 As String
        Property Aluno21 As String
        Property Aluno22 As String
        Property Aluno23 As String
        Property Aluno24 As String
        Property Aluno25 As String
        Property Aluno26 As String
        Property Aluno27 As String
        ''' <summary>
        ''' Starts at 0 and is not computed from the Aluno slots; it changes only when a caller
        ''' assigns it.
        ''' </summary>
        Property Total As Integer

#End Region

    End Class

End Class
End Namespace

' Holds further text values for the EB199 report alongside Formula, and only NomeMod has a
' default.
Namespace Relatorios.Alunos.EB199_AtaReuniaoComEE

    Public Class Info
        Public Property Ano As String
        Public Property CargoDireccao As String
        Public Property DiaDoMes As String
        Public Property HoraActa As String
        Public Property Mes As String
        Public Property DiretorTurma As String
        ''' <summary>
        ''' Defaults to the namespace's code, so it is set even when callers assign nothing.
        ''' </summary>
        Public Property NomeMod As String = "EB199"
    End Class

End Namespace

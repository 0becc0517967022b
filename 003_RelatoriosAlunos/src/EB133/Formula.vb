' Plain data record holding one student row's values, with no logic beyond settable properties.
Namespace Relatorios.Alunos.EB133
    Public Class Formula
        ''' <summary>
        ''' Each new instance starts as "EB133", but callers may overwrite it.
        ''' </summary>
        Property IDRelatorio As String = "EB133"
        Property Turma As String
        Property NumMatricula As Int32
        Property Nome As String
        Property Idade As Int32
        Property ResultadoFinal As String
        Property NumProcesso As Int32
        Property Ano As String
    End Class
End Namespace

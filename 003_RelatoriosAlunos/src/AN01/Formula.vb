Namespace Relatorios.Alunos.AN01

    Public Class Formula

        Property Ciclo As String
        Property TipoEnsino As String
        ''' <summary>
        ''' Each new instance starts with "AN01"; callers can overwrite it.
        ''' </summary>
        Property IDRelatorio As String = "AN01"
        Property Escola As String
        Property Disciplina As String
        Property Classe As String
        Property Turma As String
        Property AnoLetivo As String
        ''' <summary>
        ''' Starts as an empty list, so rows can be added without creating it first.
        ''' </summary>
        Property Notas As New List(Of Dados)

        Public Class Dados
            Property Numero As String
            Property NomeAluno As String
            Property I_Trimestre_MAC As String
            Property I_Trimestre_CPP As String
            Property I_Trimestre_CT As String
            Property II_Trimestre_MAC As String
            Property II_Trimestre_CPP As String
            Property II_Trimestre_CT As String
            Property III_Trimestre_MAC As String
            Property III_Trimestre_CPP As String
            Property III_Trimestre_CT As String
            Property CAP As String
        End Class

    End Class

End Namespace

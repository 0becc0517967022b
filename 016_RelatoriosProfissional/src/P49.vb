''' <summary>
''' Header data and rows of the module grade sheet that P49a prints.
''' </summary>
Public Class P49

    ''' <summary>
    ''' Header values for the sheet; the two Esconde flags are Booleans and stay False unless the
    ''' caller sets them.
    ''' </summary>
    Public Class Construtor
        Public Property NomeMod As String
        Public Property NomeCurso As String
        Public Property AnoInicioFim As String
        Public Property AnoLetivo As String
        Public Property NomeTurma As String
        Public Property NomeDisciplina As String
        Public Property NomeModulo As String
        Public Property DataProfessor As String
        Public Property CargoDireccao As String
        Public Property EscondeDataImpressao As Boolean
        Public Property EscondeDiretor As Boolean
    End Class

    ''' <summary>
    ''' One row per student, with the grade held as text in Classificacao beside an Observacao note.
    ''' </summary>
    Public Class Formula
        Public Property NumProcesso As String
        Public Property Nome As String
        Public Property Classificacao As String
        Public Property Observacao As String
    End Class

End Class

' Holds the values for one student's report as plain properties with no logic: identity and
' parents, place of origin, course and subject, grades and exam results, the PAT fields,
' administrative positions and dates, plus one flag.
Namespace Relatorios.Alunos.SEC006

Public Class Formula

    Public Property NomeAluno As String

    Public Property NomePai As String

    Public Property NomeMae As String

    Public Property NumProcessAluno As String

    Public Property Naturalidade As String

    Public Property Concelho As String

    Public Property Distrito As String

    Public Property Curso As String

    Public Property Disciplina As String

    ''' <summary>
    ''' Grades are stored as strings, so nothing here checks or parses them as numbers.
    ''' </summary>
    Public Property MediaFinalCurso As String

    Public Property NumTermo As String

    Public Property Formacao As String

    Public Property AnoEscolar As String

    Public Property AnoLectivo As String


    Public Property CFInterna As String

    Public Property Exame_ProvaEscritaPratica As String

    Public Property Exame_ProvaPraticaOral As String

    Public Property ExameClassificacao As String

    Public Property CFDisciplina As String

    Public Property Data As String

    Public Property Prova As String

    Public Property IdentifPAT As String

    Public Property DataPAT As String

    Public Property ClassificacaoFinalPAT As String

    Public Property CargoDireccao As String

    Public Property CargoServicosAdmin As String

    Public Property DataDiploma As String

    ''' <summary>
    ''' Starts as True on every new instance unless the caller sets it otherwise.
    ''' </summary>
    Public Property IsFormacao As Boolean = True
End Class

End Namespace

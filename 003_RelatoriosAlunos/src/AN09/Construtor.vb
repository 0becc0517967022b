' Holds one student's personal, parental, identity-document, contact and class-enrolment details
' as plain string properties, with no logic of its own.
Namespace Relatorios.Alunos.AN09

Public Class Construtor

    Public Property AreaFormacao As String
    Public Property NomeAluno As String
    Public Property NomePai As String
    Public Property NomeMae As String
    ''' <summary>
    ''' Dates and other fields are kept as unvalidated strings, so their format depends on whoever
    ''' assigns them.
    ''' </summary>
    Public Property DataNascimento As String
    Public Property Provincia As String
    Public Property Municipio As String
    Public Property NumBI_Passaporte As String
    Public Property LocalidadeEmissaoBI As String
    Public Property DataEmissaoBI As String
    Public Property Morada As String
    Public Property Telefone As String
    Public Property EncEduc As String
    Public Property TelefoneEncEduc As String
    Public Property AnoLetivo As String
    Public Property Turma As String
    Public Property NumNominalListaTurma As String
    Public Property NumProcesso As String

End Class

End Namespace

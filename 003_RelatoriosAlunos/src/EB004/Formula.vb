' Adds one student's record to the school-level data, so a single object carries both the header
' and the student fields.
Namespace Relatorios.Alunos.EB004

    Public Class Formula
        Inherits Construtor

        Public Property NMatricula As String
        ''' <summary>
        ''' Age and birth date are stored as strings, so nothing here validates them as numbers or
        ''' dates.
        ''' </summary>
        Public Property Idade As String
        Public Property DataNascimento As String
        Public Property Situacao As String
        Public Property NProcesso As String
        Public Property NomeAluno As String
        Public Property ASE As String
        Public Property NEE As String

    End Class

End Namespace

' Holds report values in auto-implemented properties with no logic of its own: school contact
' details, an image, and class, course, subject and year fields.
Imports System.Drawing

Namespace Relatorios.Alunos.EB172
Public Class Formula

    Property IDRelatorio As String

    Property NomeEscola As String
    Property MoradaEscola As String
    Property TelfEscola As String
    Property FaxEscola As String
    Property EmailEscola As String

    ''' <summary>
    ''' This is the only property that is not a String, and the System.Drawing import exists for its
    ''' Image type.
    ''' </summary>
    Property ImagemEscola As Image

    ''' <summary>
    ''' The column count is kept as text, so callers must convert it before doing any arithmetic
    ''' with it.
    ''' </summary>
    Property NumColunas As String
    Property Disciplina As String
    Property Ano1 As String
    Property Ano2 As String
    Property Ano10 As String
    Property Ano11 As String
    Property NomeTurma As String
    Property NomeCurso As String

    Property AnoInicioFim As String
    Property TotalHoras As String

End Class
End Namespace

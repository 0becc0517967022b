' Holds one report record's school contact details, logo image, description, code, subject, year,
' class, course and hours values as plain properties with no logic; everything except the image is
' text.
Namespace Relatorios.Alunos.EB172a
Public Class Formula

    Public Property IDRelatorio As String

    Public Property NomeEscola As String

    Public Property MoradaEscola As String

    Public Property TelfEscola As String

    Public Property FaxEscola As String

    Public Property EmailEscola As String

    Public Property ImagemEscola As System.Drawing.Image

    Public Property Descricao As String

    Public Property Codigo As String

    ''' <summary>
    ''' A column count kept as text, so any numeric use needs parsing first.
    ''' </summary>
    Public Property NumColunas As String

    Public Property Disciplina As String

    Public Property Ano1 As String

    Public Property Ano2 As String

    Public Property Ano10 As String

    Public Property Ano11 As String

    Public Property NomeTurma As String

    Public Property NomeCurso As String

    Public Property AnoInicioFim As String

    Public Property TotalHoras As String

End Class
End Namespace

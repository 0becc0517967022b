' Plain data holder for report EB181, carrying the school year, class, school name and image, and
' two sets of photo, name and number, suffixed 1 and 2.
Namespace Relatorios.Alunos.EB181
    Public Class Formula
        Public Property AnoLetivo As String
        ''' <summary>
        ''' Starts as "EB181" unless a caller assigns another value.
        ''' </summary>
        Public Property IDRelatorio As String = "EB181"

        Public Property Turma As String
        Public Property Foto1 As Drawing.Image
        Public Property Foto2 As Drawing.Image
        Public Property ImagemEscola As Drawing.Image
        Public Property NomeAluno1 As String
        Public Property NomeAluno2 As String
        Public Property NumAluno1 As String
        Public Property NumAluno2 As String
        Public Property NomeEscola As String

    End Class
End Namespace

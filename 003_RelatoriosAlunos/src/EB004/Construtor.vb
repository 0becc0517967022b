' Holds school-level report data: academic year, class, educator, school name, contact details and
' logo image, all as plain settable properties.
Namespace Relatorios.Alunos.EB004

    Public Class Construtor
        Public Property AnoLetivo As String
        Public Property Turma As String
        Public Property NomeEscola As String
        ''' <summary>
        ''' The only property with a default value; every other property stays Nothing until it is
        ''' assigned.
        ''' </summary>
        Public Property IDRelatorio As String = "EB004"
        Public Property MoradaEscola As String
        Public Property TelfEscola As String
        Public Property FaxEscola As String
        Public Property EmailEscola As String
        Public Property ImagemEscola As Drawing.Image
        Public Property Educadora As String
        Public Property Escola As String
    End Class

End Namespace

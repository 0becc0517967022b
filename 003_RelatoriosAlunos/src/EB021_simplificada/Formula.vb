' Carries the school's and the student's details, including two images, as plain auto-implemented
' properties with no validation or logic, so whatever the caller assigns is passed on unchanged.
Imports System.Drawing

Namespace Relatorios.Alunos.EB021_simplificada
Public Class Formula

    Public Property ImagemEscola As Image

    Public Property FotoAluno As Image

    Public Property NomeEscola As String

    Public Property NomeAluno As String

    Public Property Sexo As String

    ''' <summary>
    ''' Held as text rather than a date, so any formatting of the birth date is up to whoever fills
    ''' it.
    ''' </summary>
    Public Property DataNascimento As String

    Public Property TipoDocIdent As String

    Public Property NumDocIdent As String

    Public Property NFiscal As String

    Public Property NBeneficiario As String

    Public Property NISS As String

    Public Property Morada As String

    Public Property CodigoPostal As String

    Public Property Naturalidade As String

    Public Property Nacionalidade As String

    Public Property IDRelatorio As String

    Public Property TelfEscola As String

    Public Property FaxEscola As String

    Public Property EmailEscola As String

    Public Property MoradaEscola As String

End Class
End Namespace

' Holds images and text values as plain auto-properties, with no checks or defaults; Formula
' inherits them all from Construtor and adds nothing.
Imports Relatorios.Profissional.P019b_N
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports MilaLia.Reporting
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace P019b_N

    ''' <summary>
    ''' Every value except the two images is a String, so numbers and dates must arrive already
    ''' formatted.
    ''' </summary>
    Public Class Construtor

        Public Property ImagemGovernoPortugal As System.Drawing.Image
        Public Property POPH As System.Drawing.Image
        Public Property Escola As String
        Public Property Titular_Orgao_Admn As String
        Public Property Cargo_Titular_Orgao_Admn As String
        Public Property Aluno As String
        Public Property Doc_Aluno As String
        Public Property Num_Doc_Aluno As String
        Public Property ValidadeBI As String
        Public Property Ano_Conclusao As String
        Public Property Curso As String
        Public Property PortariaCurso As String
        Public Property Classif_Final As String
        Public Property CertificacaoProfissional As String
        Public Property CargoServicosAdministrativos As String
        Public Property Localidade As String
        ''' <summary>
        ''' Day, month and year are three separate strings rather than one date, so a caller must
        ''' fill all three consistently.
        ''' </summary>
        Public Property Dia As String
        Public Property Mes As String
        Public Property Ano As String
        Public Property CargoDireccao As String

    End Class

    Public Class Formula
        Inherits Construtor

    End Class


End Namespace

' Holds the text and images for a report header as plain settable properties with no logic:
' people, document and course details, a place, a split date and three pictures.
Imports System.Drawing
Imports MilaLia.Reporting
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace P032

    Public Class Formula

#Region "Cabeçalho"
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
        Public Property SaidaProfissional As String
        Public Property CargoServicosAdministrativos As String
        Public Property Escola As String
        Public Property CargoServicosAdmin As String
        Public Property CargoDireccao As String
        Public Property Localidade As String
        ''' <summary>
        ''' Day, month and year are three separate strings, not one date value.
        ''' </summary>
        Public Property Dia As String
        Public Property Mes As String
        Public Property Ano As String
        ''' <summary>
        ''' The class never disposes these images; whoever sets them manages their lifetime.
        ''' </summary>
        Public Property Imagem_Escola As Image
        Public Property Imagem_POPH As Image
        Public Property Imagem_MinisterioEducacao As Image
#End Region

    End Class

End Namespace

' Holds flat string and boolean values as auto-implemented properties with no methods or
' validation, so callers set and read each one independently.
Namespace Relatorios.Alunos.SEC002
    Public Class Formula

        Public Property Escola As String
        Public Property CargoDireccao As String
        Public Property CargoServicosAdmin As String
        ''' <summary>
        ''' Day, month and year are separate strings, and nothing here checks that they form a valid
        ''' date.
        ''' </summary>
        Public Property Dia As String
        Public Property Localidade As String
        Public Property Mes As String
        Public Property Ano As String
        ''' <summary>
        ''' All five flags start False, and nothing here keeps them mutually exclusive.
        ''' </summary>
        Public Property Cientifico As Boolean = False
        Public Property Tecnologico As Boolean = False
        Public Property Artistico As Boolean = False
        Public Property ArtisticoArroio As Boolean = False
        Public Property ArtisticoTelvilin As Boolean = False

        Public Property Titular_Orgao_Admn As String
        Public Property Cargo_Titular_Orgao_Admn As String
        Public Property Aluno As String
        Public Property Doc_Aluno As String
        Public Property Ano_Conclusao As String

        Public Property Curso As String
        Public Property DL As String
        ''' <summary>
        ''' Kept as text, so no numeric range is enforced.
        ''' </summary>
        Public Property Classif_Final As String
        Public Property livro As String
        Public Property folha As String

        Public Property AreaFormacao As String


    End Class
End Namespace

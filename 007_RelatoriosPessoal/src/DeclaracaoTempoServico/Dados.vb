' Holds everything the service-time declaration report prints: header image, school, worker and
' footer text, plus a list of table rows. The Relatorio constructor binds an instance as its
' DataSource and passes ImgCabecalho to Utils.ConfigureHeaderImage.
Imports System.Collections.Generic

Namespace DeclaracaoTempoServico
    Public Class Dados
        ''' <summary>
        ''' One table row. Ano, Inicio, Fim and NaoProf stay as text, so this class does no parsing
        ''' or validation of them. Integer counters left unset read as 0.
        ''' </summary>
        Public Class Linha
            Public Property Ano As String
            Public Property Inicio As String
            Public Property Fim As String
            Public Property Antiguidade As Integer
            Public Property Aposentacao As Integer
            Public Property Progressao As Integer
            Public Property Concurso As Integer
            Public Property NaoProf As String
            Public Property Concedidas As Integer
            Public Property Gozadas As Integer
            Public Property Doenca As Integer
            Public Property AssistFam As Integer
            Public Property Injust As Integer
            Public Property PerdaVenc As Integer
            Public Property Observacoes As String
        End Class

        ''' <summary>
        ''' This is not bound like the text fields. It is handed to Utils.ConfigureHeaderImage,
        ''' which places it in the pbLogoCentral item.
        ''' </summary>
        Public Property ImgCabecalho As System.Drawing.Image
        Public Property NomeEscola As String
        Public Property Titulo As String
        Public Property Texto1 As String
        Public Property Texto2 As String
        Public Property Texto3 As String
        Public Property Texto4 As String
        Public Property Texto5 As String

        Public Property NomeOrgaoGestao As String
        Public Property TipoOrgaoGestao As String
        Public Property NomeEstabelecimentoEnsino As String
        Public Property NomeTrabalhador As String
        Public Property CC As String
        Public Property ArquivoIdentificacao As String
        Public Property CodigoGrupo As String
        Public Property NISS As String
        Public Property CGA As String

        Public Property Legenda As String
        Public Property DataImpresso As String
        Public Property IDRelatorio As String

        Public Property MoradaEscola As String
        Public Property TelefoneEscola As String
        Public Property EmailEscola As String
        Public Property FaxEscola As String

        ''' <summary>
        ''' Created empty with each instance, so rows can be added without first assigning a list.
        ''' </summary>
        Public Property Linhas As New List(Of Linha)
    End Class
End Namespace

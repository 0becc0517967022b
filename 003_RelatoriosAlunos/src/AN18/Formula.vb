' Holds the text, image and three flags that describe a school, a student and a certificate, with
' every value set by the caller except the constructor defaults.
Namespace Relatorios.Alunos.AN18
  Public Class Formula

    ''' <summary>
    ''' String properties not assigned here start as Nothing, not as empty strings, so a reader must
    ''' allow for Nothing until a caller fills them.
    ''' </summary>
    Public Sub New()
      Obs = "Standard"
      PrintaASE = False

      TeveFrequencia = True

      Secundario = False
    End Sub

    Public Property ImagemEscola As System.Drawing.Image
    Public Property IDRelatorio As String
    Public Property MoradaEscola As String
    Public Property TelfEscola As String
    Public Property FaxEscola As String
    Public Property EmailEscola As String
    Public Property NomeEscola As String
    Public Property Ano As String
    Public Property AnoLetivoCorrente As String
    Public Property Ase As String
    Public Property ConcelhoEscola As String
    Public Property Curso As String
    ''' <summary>
    ''' Dates are plain strings, so this class does no date parsing, checking or formatting.
    ''' </summary>
    Public Property DataCertidao As String
    Public Property DataFinalFrequencia As String
    Public Property DataNascimento As String
    Public Property Morada As String
    Public Property NISS As String
    Public Property NomeAluno As String
    Public Property NomeChefeSA As String
    Public Property NomeMae As String
    Public Property NomePai As String
    Public Property Numero As String
    Public Property NumProcesso As String
    Public Property Obs As String
    ''' <summary>
    ''' The three Boolean properties get explicit defaults in the constructor, which override the
    ''' language default of False only for TeveFrequencia.
    ''' </summary>
    Public Property PrintaASE As Boolean
    Public Property ServicoAdmin As String
    Public Property TeveFrequencia As Boolean
    Public Property TextoFrequencia As String
    Public Property TextoSituacao As String
    Public Property TextoMatricula As String
    Public Property Turma As String
    Public Property Secundario As Boolean

  End Class

End Namespace

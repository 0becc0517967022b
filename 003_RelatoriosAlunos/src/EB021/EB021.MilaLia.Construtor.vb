' Holds one student record as a flat set of text properties that a caller fills in and later
' reads, with no logic, validation or derived values of its own. Option Strict On forbids implicit
' narrowing conversions, so dates, numbers and yes/no answers must be converted to strings
' explicitly before they are assigned.
Option Strict On
Option Explicit On
Option Infer Off


Namespace Relatorios.Alunos.EB021
    ''' <summary>
    ''' The class declares no constructor, so the default parameterless one applies and every
    ''' property starts as Nothing rather than an empty string. Code that reads a field that was
    ''' never set must handle Nothing.
    ''' </summary>
    Public Class Construtor

        Public Property Escola As String
        Public Property Sexo As String
        Public Property NumProcesso As String
        Public Property TipoDocIdent As String
        Public Property NomeAluno As String
        Public Property TelfAluno As String
        Public Property TelmAluno As String
        Public Property EmailAluno As String
        ''' <summary>
        ''' The three numbered slots are separate properties rather than a collection. Adding a
        ''' fourth means adding a new property and updating every place that reads them.
        ''' </summary>
        Public Property AnoTurmaNumOrdem_1 As String
        Public Property AnoTurmaNumOrdem_2 As String
        Public Property AnoTurmaNumOrdem_3 As String
        Public Property NFiscal As String
        Public Property NBeneficiario As String
        Public Property SSaude As String
        Public Property ValidadeVacina As String
        Public Property MoradaAluno As String
        Public Property CodigoPostal As String
        Public Property EscalaeSubsidio As String
        Public Property NumElemAgregadoFamiliar As String
        Public Property NecessidadesEducEspeciais As String
        Public Property LEI As String
        Public Property LEII As String
        Public Property TemComputadorCasa As String
        Public Property TemInternetCasa As String
        Public Property NISS As String
        Public Property AnoLetivo As String
        ''' <summary>
        ''' This date and the BI dates are stored as text, so their format is whatever the caller
        ''' assigned. Nothing here parses or checks them.
        ''' </summary>
        Public Property DataNascimento As String
        Public Property ArquivoBI As String
        Public Property EmissaoBI As String
        Public Property ValidadeBI As String
        Public Property Cedula As String
        Public Property NumBI As String
        Public Property Passaporte As String
        Public Property Naturalidade As String
        Public Property Nacionalidade As String
        Public Property NomePai As String
        Public Property NaturalidadePai As String
        Public Property NacionalidadePai As String
        Public Property ContatoPai As String
        Public Property FormacaoAcademicaPai As String
        Public Property ProfissaoPai As String
        Public Property SituacaoEmpregoPai As String
        Public Property NomeMae As String
        Public Property NaturalidadeMae As String
        Public Property NacionalidadeMae As String
        Public Property ContatoMae As String
        Public Property FormacaoAcademicaMae As String
        Public Property ProfissaoMae As String
        Public Property SituacaoEmpregoMae As String
        Public Property NomeEE As String
        Public Property NaturalidadeEE As String
        Public Property NacionalidadeEE As String
        Public Property ContatoEE As String
        Public Property FormacaoAcademicaEE As String
        Public Property ProfissaoEE As String
        Public Property SituacaoEmpregoEE As String
        Public Property ParentescoEE As String
        Public Property EmailEE As String
        Public Property MoradaEE As String
        Public Property CodPostalEE As String
        Public Property IDRelatorio As String


    End Class
End Namespace

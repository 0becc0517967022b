' Holds one student's record as a set of plain text properties: school, identity documents,
' contacts, address, health and social data, the father, mother and EE details, and a report
' identifier; it has no methods, so filling and reading the values is left to the code that uses
' it.
Namespace Relatorios.Alunos.AN22
''' <summary>
''' Every property is an auto-implemented String with no validation, so each one is Nothing until
''' assigned and accepts any text.
''' </summary>
Public Class Construtor

#Region "Propriedades"
    Public Property Escola As String
    Public Property Sexo As String
    Public Property NumProcesso As String
    Public Property NomeAluno As String
    Public Property TelfAluno As String
    Public Property TelmAluno As String
    Public Property EmailAluno As String
    ''' <summary>
    ''' These are three separate properties; nothing here orders them or requires all three to be
    ''' set.
    ''' </summary>
    Public Property AnoTurmaNumOrdam_1 As String
    Public Property AnoTurmaNumOrdam_2 As String
    Public Property AnoTurmaNumOrdam_3 As String
    Public Property NFiscal As String
    Public Property NBeneficiario As String
    Public Property SSaude As String
    ''' <summary>
    ''' Dates such as this one, DataNascimento, EmissaoBI and ValidadeBI are stored as text, so
    ''' their format and parsing are up to whoever fills or reads the object.
    ''' </summary>
    Public Property ValidadeVacina As String
    Public Property MoradaAluno As String
    Public Property ProvinciaMoradaAluno As String
    Public Property EscalaeSubsidio As String
    ''' <summary>
    ''' Counts are also kept as text, with no numeric conversion here.
    ''' </summary>
    Public Property NumElemAgregadoFamiliar As String
    Public Property NecessidadesEducEspeciais As String
    Public Property LEI As String
    Public Property LEII As String
    Public Property TemComputadorCasa As String
    Public Property TemInternetCasa As String
    Public Property NISS As String
    Public Property AnoLetivo As String
    Public Property DataNascimento As String
    Public Property ArquivoBI As String
    Public Property EmissaoBI As String
    Public Property ValidadeBI As String
    Public Property Cedula As String
    Public Property NumBI As String
    Public Property Passaporte As String
    Public Property Naturalidade As String
    Public Property Nacionalidade As String
    ''' <summary>
    ''' The father, mother and EE groups repeat the same fields, but only father and mother have
    ''' EntidadeEmpregadora properties, and only EE has parentesco, email and address.
    ''' </summary>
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
    Public Property ProvinciaMoradaEE As String
    Public Property EntidadeEmpregadoraPai As String
    Public Property EntidadeEmpregadoraMae As String
    ''' <summary>
    ''' TipoDocIdent sits apart from NumBI, Passaporte and Cedula, and the class does not tie them
    ''' together.
    ''' </summary>
    Public Property TipoDocIdent As String
    Public Property IDRelatorio As String
    
#End Region 'Propriedades

End Class
End Namespace

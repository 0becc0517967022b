Namespace Relatorios.Alunos.EB008
''' <summary>
''' Plain property bag with no constructor or logic; unset String properties stay Nothing, so every
''' consumer must handle Nothing as well as empty text.
''' </summary>
Public Class Construtor

    ''' <summary>
    ''' Validade and the identity fields down to CC are free text, so any format, including dates or
    ''' codes, passes through unchecked.
    ''' </summary>
    Public Property Validade As String
    Public Property Escola As String
    ''' <summary>
    ''' Because NumProcesso is a String, leading zeros and separators are kept exactly as assigned,
    ''' and no numeric range applies.
    ''' </summary>
    Public Property NumProcesso As String
    Public Property GrauParentesco As String
    Public Property Nome As String
    ''' <summary>
    ''' Sexo is not restricted to a fixed set of values; any text, including empty, is accepted.
    ''' </summary>
    Public Property Sexo As String
    ''' <summary>
    ''' NIF is stored as text with no length or digit check, so invalid values are only caught, if
    ''' at all, by the code that fills this object.
    ''' </summary>
    Public Property NIF As String
    Public Property ArquivoIdentificacao As String
    Public Property Emissao As String
    Public Property Naturalidade As String
    Public Property Nacionalidade As String
    Public Property NumPassaporte As String
    Public Property NumCedula As String
    Public Property CC As String
    ''' <summary>
    ''' Held as text, not Date, so no format or range is checked here; whatever string is assigned
    ''' is what gets printed.
    ''' </summary>
    Public Property DataNascimento As String
    ''' <summary>
    ''' Print options are the only non-text fields; left unset they default to False, which turns
    ''' each option off.
    ''' </summary>
    Public Property ExibirDeslocacao As Boolean
    ''' <summary>
    ''' Like ExibirDeslocacao, this flag is False on a fresh instance, so a caller must set it
    ''' explicitly to enable the option.
    ''' </summary>
    Public Property ImprimirAssEE As Boolean
    Public Property ImprimeRelatorioEB008a As Boolean

    '***************Dados pessoais da criança ************************
    Public Property Residencia As String
    ''' <summary>
    ''' CodigoPostal keeps whatever layout it is given; nothing splits or validates it.
    ''' </summary>
    Public Property CodigoPostal As String
    Public Property Morada_Distrito As String
    Public Property Morada_Concelho As String
    Public Property Freguesia As String
    Public Property Telefone As String
    Public Property Telemovel As String
    ''' <summary>
    ''' EMAIL is not checked for shape, and an unset value is Nothing rather than empty.
    ''' </summary>
    Public Property EMAIL As String

    ''' <summary>
    ''' These codes and numbers are plain strings, so each may independently be Nothing, empty or
    ''' filled.
    ''' </summary>
    Public Property TCEC As String
    Public Property TIEC As String
    Public Property SistemaSaude As String
    Public Property NumBeneficiario As String
    Public Property NumCGA As String
    Public Property NumSS As String

    ''' <summary>
    ''' IDRelatorio is text with no uniqueness or format rule enforced by this class.
    ''' </summary>
    Public Property IDRelatorio As String

    '***************Dados Pais/Mãe/EE ************************
    Public Property SemHabPai As String
    Public Property SemHabMae As String
    Public Property SemHabEE As String

    Public Property PrimeiroCicloPai As String
    Public Property PrimeiroCicloMae As String
    Public Property PrimeiroCicloEE As String

    Public Property SegundoCicloPai As String
    Public Property SegundoCicloMae As String
    Public Property SegundoCicloEE As String

    Public Property TerceiroCicloPai As String
    Public Property TerceiroCicloMae As String
    Public Property TerceiroCicloEE As String

    Public Property SecPai As String
    Public Property SecMae As String
    Public Property SecEE As String

    Public Property PosGradPai As String
    Public Property PosGradMae As String
    Public Property PosGradEE As String

    Public Property BacharPai As String
    Public Property BacharMae As String
    Public Property BacharEE As String

    Public Property LicenPai As String
    Public Property LicenMae As String
    Public Property LicenEE As String

    Public Property MestrPai As String
    Public Property MestrMae As String
    Public Property MestrEE As String

    Public Property DoutPai As String
    Public Property DoutMae As String
    Public Property DoutEE As String

    'bloqueio 5 - 18-09-2014 - 2015
    Public Property OutraHabPai As String
    Public Property OutraHabMae As String
    Public Property OutraHabEE As String

    ''' <summary>
    ''' Job situation follows the same pattern as the education levels, one property per situation
    ''' per person, with no exclusivity enforced.
    ''' </summary>
    Public Property TrabContaOutremPai As String
    Public Property TrabContaOutremMae As String
    Public Property TrabContaOutremEE As String

    Public Property TrabContaPropriaIsoladoPai As String
    Public Property TrabContaPropriaIsoladoMae As String
    Public Property TrabContaPropriaIsoladoEE As String

    Public Property TrabContaPropriaEmpregadorPai As String
    Public Property TrabContaPropriaEmpregadorMae As String
    Public Property TrabContaPropriaEmpregadorEE As String

    Public Property DesemprPai As String
    Public Property DesemprMae As String
    Public Property DesemprEE As String

    Public Property EstudanPai As String
    Public Property EstudanMae As String
    Public Property EstudanEE As String

    Public Property DomesticoPai As String
    Public Property DomesticoMae As String
    Public Property DomesticoEE As String

    Public Property ReformadoPai As String
    Public Property ReformadoMae As String
    Public Property ReformadoEE As String

    Public Property OutraPai As String
    Public Property OutraMae As String
    Public Property OutraEE As String

    ''' <summary>
    ''' The Pai and Mae contact blocks each have the same 10 fields, ending with Localidade.
    ''' </summary>
    Public Property NomePai As String
    Public Property TelefonePai As String
    Public Property EmailPai As String
    Public Property NIFPai As String
    Public Property NacionalidadePai As String
    Public Property NaturalidadePai As String
    Public Property ProfissaoPai As String
    Public Property CodPostalPai As String
    Public Property ResidenciaPai As String
    Public Property LocalidadePai As String

    Public Property NomeMae As String
    Public Property TelefoneMae As String
    Public Property EmailMae As String
    Public Property NIFMae As String
    Public Property NacionalidadeMae As String
    Public Property NaturalidadeMae As String
    Public Property ProfissaoMae As String
    Public Property CodPostalMae As String
    Public Property ResidenciaMae As String
    Public Property LocalidadeMae As String

    ''' <summary>
    ''' GrauParentescoEE is separate from GrauParentesco, so the two can hold different values; the
    ''' EE block has 11 fields, adds Obs, and has no Localidade counterpart.
    ''' </summary>
    Public Property GrauParentescoEE As String
    Public Property NomeEE As String
    Public Property TelefoneEE As String
    Public Property EmailEE As String
    Public Property NIFEE As String
    Public Property NacionalidadeEE As String
    Public Property NaturalidadeEE As String
    Public Property ProfissaoEE As String
    Public Property Obs As String
    Public Property ResidenciaEE As String
    Public Property CodPostalEE As String

    '****************Tabela II ** bloqueio 5 - 18-09-2014 - 2015 ************************
    Public Property EntidadeEmpregadoraPai As String
    Public Property EntidadeEmpregadoraMae As String
    Public Property HabilitacoesLiterariasPai As String
    Public Property HabilitacoesLiterariasMae As String
    Public Property SituacaoProfissionalPai As String
    Public Property SituacaoProfissionalMae As String

    '***Irmão já frequenta o jardim-de-escola? **
    Public Property IrmaoSim As String
    Public Property IrmaoNao As String
    Public Property NomesIrmaos As String

    '***Natação facultativa
    Public Property NatacaoFacultativaSim As String
    Public Property NatacaoFacultativaNao As String

    '***Missão assistida
    Public Property SoAlmoco As String
    Public Property Completa As String

    '*** Transporte solicitado para deslocação Casa/Colégioaprovada em 30/11/2015
    Public Property trazDeCasa As String
    Public Property VaiACasa As String

    '*** Meio de Transporte: Bloqueio 8 - 2016
    Public Property TransParticular As String
    Public Property TransColegio As String

End Class
End Namespace

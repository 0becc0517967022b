' Declares the report class P56, based on Telerik.Reporting.Report, and nests inside it
' Construtor, a data holder made only of auto-implemented String properties grouped by the
' suffixes Aluno, Pai, Mae and EE. It has no methods, constructor logic or validation, so each
' property starts as Nothing and keeps whatever text a caller assigns.
Partial Public Class P56
    Inherits Telerik.Reporting.Report

Partial Public Class Construtor

    ''' <summary>
    ''' Most fields come in parallel sets that differ only by suffix, but the sets are not uniform:
    ''' Licen has Pai and EE with no Mae variant.
    ''' </summary>
    Public Property LicenPai As String
    Public Property LicenEE As String

    Public Property MestEE As String
    Public Property MestPai As String
    Public Property MestMae As String

    Public Property NacionalidadeEE As String

    Public Property NacionalidadeAluno As String

    Public Property NacionalidadeMae As String
    Public Property NacionalidadePai As String

    ''' <summary>
    ''' The unsuffixed Naturalidade is stored separately from NaturalidadeAluno, and nothing here
    ''' keeps the two in step.
    ''' </summary>
    Public Property Naturalidade As String
    Public Property NaturalidadeAluno As String
    Public Property NaturalidadePai As String
    Public Property NaturalidadeEE As String
    Public Property NIF_Aluno As String
    Public Property NIF_EE As String
    Public Property NIF_Mae As String
    Public Property NIF_Pai As String
    Public Property NomeAluno As String
    Public Property NomeMae As String
    Public Property NomePai As String
    Public Property NomeEE As String
    Public Property NumBeneficiario As String
    Public Property NumBI As String
    Public Property NumCedula As String
    Public Property Numero As String
    Public Property NumPassaporte As String
    Public Property NumSegSocialOuADSE As String
    Public Property NomeMod As String
    Public Property Observacoes As String

    Public Property OutraHabEE As String

    Public Property OutraHabPai As String
    Public Property OutraHabMae As String
    Public Property OutraProfMae As String
    Public Property OutraProfPai As String
    Public Property OutraProfEE As String

    Public Property PosGradEE As String

    Public Property PosGradPai As String
    Public Property PosGradMae As String

    ''' <summary>
    ''' Yes/no-style values such as Reformado are kept as String, with no conversion or check in
    ''' this class.
    ''' </summary>
    Public Property ReformadoEE As String

    Public Property ReformadoPai As String
    Public Property ReformadoMae As String
    Public Property ResidenciaAluno As String
    Public Property SecEE As String
    Public Property SecMae As String
    Public Property SecPai As String
    Public Property SegSocialOuADSE As String

    Public Property SemHabEE As String

    Public Property SemHabPai As String
    Public Property SemHabMae As String
    Public Property Sexo As String
    Public Property SistemaSaude As String
    Public Property TelefoneAluno As String
    Public Property TelefonePai As String

    Public Property TelefoneEE As String

    Public Property TelefoneMae As String
    Public Property TelemovelAluno As String
    ''' <summary>
    ''' TemNet and TemPC are plain strings too, so any text a caller sets is stored unchanged.
    ''' </summary>
    Public Property TemNet As String
    Public Property TemPC As String
    Public Property TipoDocIdent As String

    Public Property TrabContaOutremEE As String

    Public Property TrabContaOutremMae As String
    Public Property TrabContaOutremPai As String

    ''' <summary>
    ''' The Empregador and ISO sets are independent properties, so setting one does not affect
    ''' TrabContaOutrem.
    ''' </summary>
    Public Property TrabContaOutremEmpregadorEE As String

    Public Property TrabContaOutremEmpregadorPai As String
    Public Property TrabContaOutremEmpregadorMae As String

    Public Property TrabContaOutremISOEE As String

    Public Property TrabContaOutremISOPai As String
    Public Property TrabContaOutremISOMae As String

End Class
End Class

Imports System.Drawing

Partial Class P72
    Inherits Telerik.Reporting.Report

    Public Class Construtor

        Public Property NomeMod As String
        Public Property AnoLetivo As String
        Public Property AnoTurmaNumOrdem_1 As String
        Public Property AnoTurmaNumOrdem_2 As String
        Public Property AnoTurmaNumOrdem_3 As String
        Public Property CodigoPostal As String
        Public Property CodigoPostalEE As String
        Public Property ContactoEE As String
        Public Property ContactoMae As String
        Public Property ContactoPai As String
        Public Property DataNascimento As String
        Public Property EmailAluno As String
        Public Property EmailEE As String
        Public Property EscalaoSubsidio As String
        Public Property FormacaoAcademicaEE As String
        Public Property FormacaoAcademicaPai As String
        Public Property FormacaoAcademicaMae As String
        Public Property LinguaEstrangeira_1 As String
        Public Property LinguaEstrangeira_2 As String
        Public Property MoradaAluno As String
        Public Property MoradaEE As String
        Public Property Nacionalidade As String
        Public Property NacionalidadeEE As String
        Public Property NacionalidadeMae As String
        Public Property NacionalidadePai As String
        Public Property Naturalidade As String
        Public Property NaturalidadeEE As String
        Public Property NaturalidadeMae As String
        Public Property NaturalidadePai As String
        Public Property NecessidadesEducativasEspeciais As String
        Public Property NIB As String
        Public Property NomeAluno As String
        Public Property NomeEE As String
        Public Property NomePai As String
        Public Property NomeMae As String
        Public Property NumBeneficiario As String
        Public Property NumElementosAgregadoFamiliar As String
        Public Property NumIdentificacao As String
        Public Property NumFiscal_Aluno As String
        Public Property NumProcesso As String
        Public Property NumSegSocialOuADSE As String
        Public Property ParentescoEE As String
        Public Property ProfissaoEE As String
        Public Property ProfissaoMae As String
        Public Property ProfissaoPai As String
        Public Property SegSocialOuADSE As String
        Public Property Sexo As String
        Public Property SistemaSaude As String
        Public Property SituacaoEmpregoEE As String
        Public Property SituacaoEmpregoMae As String
        Public Property SituacaoEmpregoPai As String
        Public Property TelefoneAluno As String
        Public Property TelemovelAluno As String
        Public Property TemComputador As String
        Public Property TemInternet As String
        Public Property TipoIdentificacao As String
        Public Property Validade_BI As String
        Public Property Validade_Vacina As String
        Public Property Foto As Image
    End Class

End Class

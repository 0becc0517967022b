' Builds the student record report from one input object by copying its values straight into the
' report's text boxes when the report is created. Construction runs in a fixed order: the designer
' layout first, then the shared settings, then the per-field values. A photo and document type can
' be attached separately as the report's data source through SetToReport. Most boxes take one
' input value unchanged, a few join several values into one display string, and nothing here
' validates or converts them, so what the input holds is what prints.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports Telerik.Reporting.Processing
Imports MilaLia.Core
Imports MilaLia.Core.Extensions
Imports MilaLia.Reporting

Namespace Relatorios.Alunos.AN22

  Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' WithEvents lets these designer controls be wired to handlers with Handles clauses elsewhere
    ''' in the class.
    ''' </summary>
    Private WithEvents txtNumProcesso As Telerik.Reporting.TextBox
    Private WithEvents txtSexo As Telerik.Reporting.TextBox
    Private WithEvents txtDataNascimento As Telerik.Reporting.TextBox
    Private WithEvents txtAnoTurma As Telerik.Reporting.TextBox
    Private WithEvents txtTelfAluno As Telerik.Reporting.TextBox
    Private WithEvents txtTelmAluno As Telerik.Reporting.TextBox
    Private WithEvents txtEmailAluno As Telerik.Reporting.TextBox
    Private WithEvents txtNumBI As Telerik.Reporting.TextBox
    Private WithEvents txtValidadeBI As Telerik.Reporting.TextBox
    Private WithEvents txtCedula As Telerik.Reporting.TextBox
    Private WithEvents txtPassaporte As Telerik.Reporting.TextBox
    Private WithEvents txtNaturalidade As Telerik.Reporting.TextBox
    Private WithEvents txtNacionalidade As Telerik.Reporting.TextBox
    Private WithEvents txtNFiscal As Telerik.Reporting.TextBox
    Private WithEvents txtNBeneficiario As Telerik.Reporting.TextBox
    Private WithEvents txtSSaude As Telerik.Reporting.TextBox
    Private WithEvents txtVacina As Telerik.Reporting.TextBox
    Private WithEvents txtMoradaAluno As Telerik.Reporting.TextBox
    Private WithEvents txtProvinciaMorada As Telerik.Reporting.TextBox
    Private WithEvents txtNumElementosAgregFamiliar As Telerik.Reporting.TextBox
    Private WithEvents txtNecessidadesEspeciais As Telerik.Reporting.TextBox
    Private WithEvents txtEmailEE As Telerik.Reporting.TextBox
    Private WithEvents txtMoradaEE As Telerik.Reporting.TextBox
    Private WithEvents txtProvinciaMoradaEE As Telerik.Reporting.TextBox
    Private WithEvents txtEntidadeEpregadoraMae As Telerik.Reporting.TextBox
    Private WithEvents txtEntidadeEpregadoraPai As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Three picture boxes (central, right and left) share the page header with the school name
    ''' box.
    ''' </summary>
    Private WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents TextBox164 As Telerik.Reporting.TextBox
    Private WithEvents TextBox49 As Telerik.Reporting.TextBox

#Region "Constructor"

    ''' <summary>
    ''' All text values are fixed here, once, from dados; changing dados afterwards does not update
    ''' the report.
    ''' </summary>
    Public Sub New(dados As Construtor)

      'This call is required by the designer.
      Me.InitializeComponent()

      ' SetDadosComuns runs before the field assignments, so any value it puts in a control also
      ' set below is replaced by the value from dados.
      Utils.SetDadosComuns(Me)

      Me.txtAnoLetivo.Value = dados.AnoLetivo
      ' The three ordinal values are stacked on separate lines in one box, so inputs "A", "B" and
      ' "C" print as three lines: A, then B, then C.
      Me.txtAnoTurma.Value = "{0}{1}{2}{3}{4}".FormatWith(dados.AnoTurmaNumOrdam_1, vbNewLine, dados.AnoTurmaNumOrdam_2, vbNewLine, dados.AnoTurmaNumOrdam_3)
      Me.txtCedula.Value = dados.Cedula
      Me.txtProvinciaMorada.Value = dados.ProvinciaMoradaAluno
      Me.txtContactoPai.Value = dados.ContatoPai
      Me.txtContatoEE.Value = dados.ContatoEE
      Me.txtContatoMae.Value = dados.ContatoMae
      Me.txtDataNascimento.Value = dados.DataNascimento
      Me.txtEmailAluno.Value = dados.EmailAluno
      Me.txtEmpregoPai.Value = dados.SituacaoEmpregoPai
      Me.txtSituacaoEmpregoMae.Value = dados.SituacaoEmpregoMae
      Me.txtSituacaoEmpregoEE.Value = dados.SituacaoEmpregoEE
      Me.txtEscola.Value = dados.Escola
      Me.txtFormacaoAcademicaEE.Value = dados.FormacaoAcademicaEE
      Me.txtFormacaoAcademicaMae.Value = dados.FormacaoAcademicaMae
      Me.txtFormacaoAcademicaPai.Value = dados.FormacaoAcademicaPai
      Me.txtIDRelatorio.Value = dados.IDRelatorio
      Me.txtMoradaAluno.Value = dados.MoradaAluno
      Me.txtNacionalidade.Value = dados.Nacionalidade
      Me.txtNacionalidadeEE.Value = dados.NacionalidadeEE
      Me.txtNacionalidadeMae.Value = dados.NacionalidadeMae
      Me.txtNacionalidadePai.Value = dados.NacionalidadePai
      Me.txtNBeneficiario.Value = dados.NBeneficiario
      Me.txtNaturalidade.Value = dados.Naturalidade
      Me.txtNaturalidadeEE.Value = dados.NaturalidadeEE
      Me.txtNaturalidadeMae.Value = dados.NaturalidadeMae
      Me.txtNaturalidadePai.Value = dados.NaturalidadePai
      Me.txtNecessidadesEspeciais.Value = dados.NecessidadesEducEspeciais
      Me.txtNFiscal.Value = dados.NFiscal
      Me.txtNomeAluno.Value = dados.NomeAluno
      Me.txtNomeEE.Value = dados.NomeEE
      Me.txtNomeMae.Value = dados.NomeMae
      Me.txtNomePai.Value = dados.NomePai
      Me.txtNumBI.Value = dados.NumBI
      Me.txtNumElementosAgregFamiliar.Value = dados.NumElemAgregadoFamiliar
      Me.txtNumProcesso.Value = dados.NumProcesso
      ' The relationship and name are joined with a spaced hyphen, so a relationship R and a name
      ' N print as "R - N".
      Me.txtParentescoEENomeEE.Value = "{0} - {1}".FormatWith(dados.ParentescoEE, dados.NomeEE)
      Me.txtPassaporte.Value = dados.Passaporte
      Me.txtProfissaoEE.Value = dados.ProfissaoEE
      Me.txtProfissaoMae.Value = dados.ProfissaoMae
      Me.txtProfissaoPai.Value = dados.ProfissaoPai
      Me.txtSexo.Value = dados.Sexo
      Me.txtSSaude.Value = dados.SSaude
      Me.txtValidadeBI.Value = dados.ValidadeBI
      Me.txtVacina.Value = dados.ValidadeVacina
      Me.txtTelfAluno.Value = dados.TelfAluno
      Me.txtTelmAluno.Value = dados.TelmAluno
      Me.txtMoradaEE.Value = dados.MoradaEE
      Me.txtProvinciaMoradaEE.Value = dados.ProvinciaMoradaEE
      Me.txtEmailEE.Value = dados.EmailEE
      Me.txtEntidadeEpregadoraMae.Value = dados.EntidadeEmpregadoraMae
      Me.txtEntidadeEpregadoraPai.Value = dados.EntidadeEmpregadoraPai
      ' The document type is shown as a label ending in a colon, so a type T prints as "T:" next
      ' to its number.
      Me.TextBox25.Value = dados.TipoDocIdent + ":"

    End Sub

    ''' <summary>
    ''' Binding a Formula as DataSource makes its photo and document type available to report
    ''' expressions; call this after construction, because the constructor only fills text values.
    ''' </summary>
    Public Sub SetToReport(item As Formula)
      Me.DataSource = item
    End Sub

#End Region

  End Class

End Namespace

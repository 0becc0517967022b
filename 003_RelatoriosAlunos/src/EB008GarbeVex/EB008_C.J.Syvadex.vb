Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos.EB008GarbeVex
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Implements IRelatoriosEB008

    Private WithEvents TextBox95 As Telerik.Reporting.TextBox
    Private WithEvents pnlHabDoutoramento As Telerik.Reporting.Panel
    Private WithEvents TextBox57 As Telerik.Reporting.TextBox
    Private WithEvents txtDoutPai As Telerik.Reporting.TextBox
    Private WithEvents TextBox194 As Telerik.Reporting.TextBox
    Private WithEvents txtDoutMae As Telerik.Reporting.TextBox
    Private WithEvents TextBox192 As Telerik.Reporting.TextBox
    Private WithEvents txtDoutEE As Telerik.Reporting.TextBox
    Private WithEvents TextBox190 As Telerik.Reporting.TextBox
    Private WithEvents pnlHabOutra As Telerik.Reporting.Panel
    Private WithEvents TextBox73 As Telerik.Reporting.TextBox
    Private WithEvents txtOutraHabPai As Telerik.Reporting.TextBox
    Private WithEvents TextBox185 As Telerik.Reporting.TextBox
    Private WithEvents txtOutrHabMae As Telerik.Reporting.TextBox
    Private WithEvents TextBox187 As Telerik.Reporting.TextBox
    Private WithEvents txtOutraHabEE As Telerik.Reporting.TextBox
    Private WithEvents TextBox189 As Telerik.Reporting.TextBox
    Private WithEvents groupHeaderSection3 As Telerik.Reporting.GroupHeaderSection
    Private WithEvents footerIrmaos As Telerik.Reporting.GroupFooterSection
    Private WithEvents TextBox258 As Telerik.Reporting.TextBox
    Private WithEvents tblContactos As Telerik.Reporting.Table
    Private WithEvents TextBox60 As Telerik.Reporting.TextBox
    Private WithEvents TextBox47 As Telerik.Reporting.TextBox
    Private WithEvents TextBox55 As Telerik.Reporting.TextBox
    Private WithEvents TextBox80 As Telerik.Reporting.TextBox
    Private WithEvents TextBox42 As Telerik.Reporting.TextBox
    Private WithEvents TextBox48 As Telerik.Reporting.TextBox
    Private WithEvents tblIrmaos As Telerik.Reporting.Table
    Private WithEvents TextBox90 As Telerik.Reporting.TextBox
    Private WithEvents TextBox94 As Telerik.Reporting.TextBox
    Private WithEvents TextBox98 As Telerik.Reporting.TextBox
    Private WithEvents TextBox78 As Telerik.Reporting.TextBox

#Region "Variáveis"

    ''' <summary>
    ''' Each flag is set once its table has been filled by PreencheTabelaIrmaos or
    ''' PreencheTabelaContactos. SetConstrutor reads them so it does not replace a table that was
    ''' filled before it ran.
    ''' </summary>
    Private _temDadosIrmaos As Boolean = False
    Private _temDadosContactos As Boolean = False

#End Region

#Region "Construtor"

    ''' <summary>
    ''' The report is usable only after both InitializeComponent and SetDadosComuns have run.
    ''' SetConstrutor then fills the text boxes, and the two table methods fill the sibling and
    ''' contact lists.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.InitializeComponent()

        ' This runs after InitializeComponent, so the designer-built items already exist when the
        ' report is passed on.
        Utils.SetDadosComuns(Me)

    End Sub

    ''' <summary>
    ''' The text boxes get their values directly from dados, one by one. A new field on the sheet
    ''' needs its own assignment here.
    ''' </summary>
    Public Sub SetConstrutor(dados As EB008.Construtor) Implements IRelatoriosEB008.SetConstrutor
        txtCC.Value = dados.CC
        txtDataNascimento.Value = dados.DataNascimento
        txtNomeEE.Value = dados.NomeEE
        txtNome.Value = dados.Nome
        txtNomeMae.Value = dados.NomeMae
        txtNomePai.Value = dados.NomePai
        txtNacionalidade.Value = dados.Nacionalidade
        txtNaturalidade.Value = dados.Naturalidade
        txtPrimeiroCicloEE.Value = dados.PrimeiroCicloEE
        txtPrimeiroCicloMae.Value = dados.PrimeiroCicloMae
        txtPrimeiroCicloPai.Value = dados.PrimeiroCicloPai
        txtSecEE.Value = dados.SecEE
        txtSecMae.Value = dados.SecMae
        txtSecPai.Value = dados.SecPai
        txtSegundoCicloEE.Value = dados.SegundoCicloEE
        txtSegundoCicloMae.Value = dados.SegundoCicloMae
        txtSegundoCicloPai.Value = dados.SegundoCicloPai
        txtSemHabEE.Value = dados.SemHabEE
        txtSemHabMae.Value = dados.SemHabMae
        txtSemHabPai.Value = dados.SemHabPai
        txtLicencEE.Value = dados.LicenEE
        txtLicencMae.Value = dados.LicenMae
        txtLicencPai.Value = dados.LicenPai
        txtPosGradEE.Value = dados.PosGradEE
        txtPosGradMae.Value = dados.PosGradMae
        txtPosGradPai.Value = dados.PosGradPai
        txtMestrEE.Value = dados.MestrEE
        txtMestrMae.Value = dados.MestrMae
        txtMestrPai.Value = dados.MestrPai

        txtCodigoPostal.Value = dados.CodigoPostal
        txtResidencia.Value = dados.Residencia
        txtMorada_Concelho.Value = dados.Morada_Concelho
        txtMorada_Distrito.Value = dados.Morada_Distrito
        txtMorada_Freguesia.Value = dados.Freguesia
        txtTelefoneEE.Value = dados.TelefoneEE
        txtTelfMae.Value = dados.TelefoneMae
        txtTelfPai.Value = dados.TelefonePai
        txtOutraHabEE.Value = dados.OutraHabEE
        txtOutraHabPai.Value = dados.OutraHabPai
        txtOutrHabMae.Value = dados.OutraHabMae
        txtEmailEE.Value = dados.EmailEE
        txtEmailMae.Value = dados.EmailMae
        txtEmailPai.Value = dados.EmailPai


        txtTerceiroCicloEE.Value = dados.TerceiroCicloEE
        txtTerceiroCicloMae.Value = dados.TerceiroCicloMae
        txtTerceiroCicloPai.Value = dados.TerceiroCicloPai
        txtDoutEE.Value = dados.DoutEE
        txtDoutMae.Value = dados.DoutMae
        txtDoutPai.Value = dados.DoutPai
        txtBacharEE.Value = dados.BacharEE
        txtBacharMae.Value = dados.BacharMae
        txtBacharPai.Value = dados.BacharPai

        txtSistemaSaude.Value = dados.SistemaSaude
        txtNumBeneficiario.Value = dados.NumBeneficiario
        txtNumCGA.Value = dados.NumCGA
        txtValidade.Value = dados.ArquivoIdentificacao
        txtNIF.Value = dados.NIF
        txtNumSS.Value = dados.NumSS
        txtEscola.Value = dados.Escola
        txtCodPostalMae.Value = dados.CodPostalMae
        txtCodPostalPai.Value = dados.CodPostalPai
        txtResidenciaMae.Value = dados.ResidenciaMae
        txtResidenciaPai.Value = dados.ResidenciaPai
        txtSexo.Value = dados.Sexo
        txtValidade.Value = dados.Validade

        txtGrauParentesco.Value = dados.GrauParentescoEE
        txtResidenciaEE.Value = dados.ResidenciaEE
        txtCodigoPostalEE.Value = dados.CodPostalEE

        txtIDRelatorio.Value = dados.IDRelatorio
        txtNumProcesso.Value = dados.NumProcesso

        ' If the sibling table has not been filled yet, it gets only the four blank rows. If
        ' PreencheTabelaIrmaos is called later, it replaces the whole list. Either call order
        ' leaves the table with a data source.
        If Not _temDadosIrmaos Then
            PreencheTabelaIrmaos(Nothing)
        End If

        ' This follows the same rule as the sibling table. With no contacts supplied, the table
        ' still shows four blank rows for handwriting.
        If Not _temDadosContactos Then
            PreencheTabelaContactos(Nothing)
        End If

        ' The report's DataSource is set last, after every text box and both tables have their
        ' values.
        Me.DataSource = dados
    End Sub

#End Region

#Region "Métodos"

    ''' <summary>
    ''' The table's data source is the supplied siblings followed by four empty Irmao rows. With 3
    ''' siblings the table gets 7 rows. With Nothing or an empty sequence it gets exactly 4. Each
    ''' call builds a new list, so calling twice replaces the rows rather than adding to them.
    ''' </summary>
    Public Sub PreencheTabelaIrmaos(irmaos As IEnumerable(Of Irmao))
        Dim itens = New List(Of Irmao)
        ' Nothing is checked before Any, so Nothing gives the blank-row-only table instead of an
        ' exception. A lazy sequence is enumerated twice, once by Any and once by AddRange.
        If irmaos IsNot Nothing AndAlso irmaos.Any() Then
            itens.AddRange(irmaos)
        End If
        ' These four rows have every property left as Nothing. They are the rows left empty for
        ' handwriting.
        For i = 1 To 4
            itens.Add(New Irmao())
        Next
        tblIrmaos.DataSource = itens

        ' This tells SetConstrutor that the table is already filled, so it does not reset the
        ' table to blank rows.
        _temDadosIrmaos = True
    End Sub

    ''' <summary>
    ''' This works the same way as PreencheTabelaIrmaos. The supplied contacts come first, then four
    ''' empty ContactoUrgente rows. For example, 2 contacts give 6 rows, and Nothing or empty gives
    ''' 4.
    ''' </summary>
    Public Sub PreencheTabelaContactos(contactos As IEnumerable(Of ContactoUrgente))
        Dim itens = New List(Of ContactoUrgente)
        ' The Nothing check comes before Any, so a missing list gives four blank rows, not an
        ' error.
        If contactos IsNot Nothing AndAlso contactos.Any() Then
            itens.AddRange(contactos)
        End If
        For i = 1 To 4
            itens.Add(New ContactoUrgente())
        Next
        tblContactos.DataSource = itens

        ' This keeps SetConstrutor from overwriting the contacts once they have been set.
        _temDadosContactos = True
    End Sub

#End Region

#Region "Classes"

    ''' <summary>
    ''' This is the row type for the sibling table. A blank row is an instance whose properties are
    ''' all Nothing.
    ''' </summary>
    Public Class Irmao
        Public Property NumeroProcesso As String
        Public Property Nome As String
    End Class

    ''' <summary>
    ''' This is the row type for the emergency-contact table. Blank rows are default instances whose
    ''' properties are all Nothing.
    ''' </summary>
    Public Class ContactoUrgente
        Public Property Nome As String
        Public Property Parentesco As String
        Public Property Contacto As String
    End Class

#End Region

End Class
End Namespace

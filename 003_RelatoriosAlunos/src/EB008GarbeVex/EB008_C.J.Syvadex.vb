' Builds a student record sheet as a Telerik report whose text boxes and two tables draw their
' values from data objects. The constructor lays out the controls and applies the shared settings
' from Utils.SetDadosComuns. SetConstrutor then points each text box at a field of an
' EB008.Construtor, which becomes the report's data source. The siblings and urgent-contacts
' tables are filled by their own methods, and two flags record whether that has happened. If the
' caller has not filled a table before SetConstrutor runs, SetConstrutor fills it with blank rows
' instead.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos.EB008GarbeVex
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Implements IRelatoriosEB008

    ''' <summary>
    ''' The controls are declared WithEvents, so methods can subscribe to their events with Handles
    ''' clauses.
    ''' </summary>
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
    ''' Set to True by PreencheTabelaIrmaos. When SetConstrutor finds it already True, it leaves
    ''' alone the sibling rows the caller supplied.
    ''' </summary>
    Private _temDadosIrmaos As Boolean = False
    ''' <summary>
    ''' Works the same way as _temDadosIrmaos, but for the urgent-contacts table and
    ''' PreencheTabelaContactos.
    ''' </summary>
    Private _temDadosContactos As Boolean = False

#End Region

#Region "Construtor"

    ''' <summary>
    ''' InitializeComponent must run before Utils.SetDadosComuns, because the shared settings are
    ''' applied to this report's controls.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.InitializeComponent()

        Utils.SetDadosComuns(Me)

    End Sub

    ''' <summary>
    ''' The text boxes are bound to their fields of dados, one by one, so a stored text that begins
    ''' with "=" prints as it is. A new field on the sheet needs its own assignment here.
    ''' </summary>
    Public Sub SetConstrutor(dados As EB008.Construtor) Implements IRelatoriosEB008.SetConstrutor
        ' Telerik treats a Value that starts with "=" as an expression. Fields.X reads member X of
        ' the DataSource assigned at the end, so each name here must match a public member of
        ' EB008.Construtor.
        txtCC.Value = "= Fields.CC"
        txtDataNascimento.Value = "= Fields.DataNascimento"
        txtNomeEE.Value = "= Fields.NomeEE"
        txtNome.Value = "= Fields.Nome"
        txtNomeMae.Value = "= Fields.NomeMae"
        txtNomePai.Value = "= Fields.NomePai"
        txtNacionalidade.Value = "= Fields.Nacionalidade"
        txtNaturalidade.Value = "= Fields.Naturalidade"
        txtPrimeiroCicloEE.Value = "= Fields.PrimeiroCicloEE"
        txtPrimeiroCicloMae.Value = "= Fields.PrimeiroCicloMae"
        txtPrimeiroCicloPai.Value = "= Fields.PrimeiroCicloPai"
        txtSecEE.Value = "= Fields.SecEE"
        txtSecMae.Value = "= Fields.SecMae"
        txtSecPai.Value = "= Fields.SecPai"
        txtSegundoCicloEE.Value = "= Fields.SegundoCicloEE"
        txtSegundoCicloMae.Value = "= Fields.SegundoCicloMae"
        txtSegundoCicloPai.Value = "= Fields.SegundoCicloPai"
        txtSemHabEE.Value = "= Fields.SemHabEE"
        txtSemHabMae.Value = "= Fields.SemHabMae"
        txtSemHabPai.Value = "= Fields.SemHabPai"
        txtLicencEE.Value = "= Fields.LicenEE"
        txtLicencMae.Value = "= Fields.LicenMae"
        txtLicencPai.Value = "= Fields.LicenPai"
        txtPosGradEE.Value = "= Fields.PosGradEE"
        txtPosGradMae.Value = "= Fields.PosGradMae"
        txtPosGradPai.Value = "= Fields.PosGradPai"
        txtMestrEE.Value = "= Fields.MestrEE"
        txtMestrMae.Value = "= Fields.MestrMae"
        txtMestrPai.Value = "= Fields.MestrPai"

        txtCodigoPostal.Value = "= Fields.CodigoPostal"
        txtResidencia.Value = "= Fields.Residencia"
        txtMorada_Concelho.Value = "= Fields.Morada_Concelho"
        txtMorada_Distrito.Value = "= Fields.Morada_Distrito"
        txtMorada_Freguesia.Value = "= Fields.Freguesia"
        txtTelefoneEE.Value = "= Fields.TelefoneEE"
        txtTelfMae.Value = "= Fields.TelefoneMae"
        txtTelfPai.Value = "= Fields.TelefonePai"
        txtOutraHabEE.Value = "= Fields.OutraHabEE"
        txtOutraHabPai.Value = "= Fields.OutraHabPai"
        txtOutrHabMae.Value = "= Fields.OutraHabMae"
        txtEmailEE.Value = "= Fields.EmailEE"
        txtEmailMae.Value = "= Fields.EmailMae"
        txtEmailPai.Value = "= Fields.EmailPai"


        txtTerceiroCicloEE.Value = "= Fields.TerceiroCicloEE"
        txtTerceiroCicloMae.Value = "= Fields.TerceiroCicloMae"
        txtTerceiroCicloPai.Value = "= Fields.TerceiroCicloPai"
        txtDoutEE.Value = "= Fields.DoutEE"
        txtDoutMae.Value = "= Fields.DoutMae"
        txtDoutPai.Value = "= Fields.DoutPai"
        txtBacharEE.Value = "= Fields.BacharEE"
        txtBacharMae.Value = "= Fields.BacharMae"
        txtBacharPai.Value = "= Fields.BacharPai"

        txtSistemaSaude.Value = "= Fields.SistemaSaude"
        txtNumBeneficiario.Value = "= Fields.NumBeneficiario"
        txtNumCGA.Value = "= Fields.NumCGA"
        txtValidade.Value = "= Fields.ArquivoIdentificacao"
        txtNIF.Value = "= Fields.NIF"
        txtNumSS.Value = "= Fields.NumSS"
        txtEscola.Value = "= Fields.Escola"
        txtCodPostalMae.Value = "= Fields.CodPostalMae"
        txtCodPostalPai.Value = "= Fields.CodPostalPai"
        txtResidenciaMae.Value = "= Fields.ResidenciaMae"
        txtResidenciaPai.Value = "= Fields.ResidenciaPai"
        txtSexo.Value = "= Fields.Sexo"
        txtValidade.Value = "= Fields.Validade"

        txtGrauParentesco.Value = "= Fields.GrauParentescoEE"
        txtResidenciaEE.Value = "= Fields.ResidenciaEE"
        txtCodigoPostalEE.Value = "= Fields.CodPostalEE"

        ' This is a plain value, not a field expression, so it is fixed for this instance instead
        ' of being read from the data source.
        txtIDRelatorio.Value = dados.IDRelatorio
        txtNumProcesso.Value = "= Fields.NumProcesso"

        ' Fill an untouched table with blank rows so it still prints. If the caller fills it
        ' later, that call replaces these rows.
        If Not _temDadosIrmaos Then
            PreencheTabelaIrmaos(Nothing)
        End If

        If Not _temDadosContactos Then
            PreencheTabelaContactos(Nothing)
        End If

        ' The Fields expressions above are resolved against this object when the report is
        ' processed.
        Me.DataSource = dados
    End Sub

#End Region

#Region "Métodos"

    ''' <summary>
    ''' Fills the siblings table with the given rows followed by four empty ones. For example, two
    ''' siblings give six rows, while Nothing or an empty sequence gives four blank rows. The rows
    ''' are copied into a new list, and the input is enumerated twice: once by Any and once by
    ''' AddRange.
    ''' </summary>
    Public Sub PreencheTabelaIrmaos(irmaos As IEnumerable(Of Irmao))
        Dim itens = New List(Of Irmao)
        If irmaos IsNot Nothing AndAlso irmaos.Any() Then
            itens.AddRange(irmaos)
        End If
        ' The four blank Irmao rows print as empty lines below the data, because all their
        ' properties are Nothing.
        For i = 1 To 4
            itens.Add(New Irmao())
        Next
        tblIrmaos.DataSource = itens

        ' Marks the table as filled, so a later SetConstrutor call keeps these rows.
        _temDadosIrmaos = True
    End Sub

    ''' <summary>
    ''' Works like PreencheTabelaIrmaos: the given contacts followed by four empty ContactoUrgente
    ''' rows. For example, one contact gives five rows, and Nothing gives four blank rows.
    ''' </summary>
    Public Sub PreencheTabelaContactos(contactos As IEnumerable(Of ContactoUrgente))
        Dim itens = New List(Of ContactoUrgente)
        If contactos IsNot Nothing AndAlso contactos.Any() Then
            itens.AddRange(contactos)
        End If
        For i = 1 To 4
            itens.Add(New ContactoUrgente())
        Next
        tblContactos.DataSource = itens

        ' Tells SetConstrutor not to replace these rows with blanks.
        _temDadosContactos = True
    End Sub

#End Region

#Region "Classes"

    ''' <summary>
    ''' Row type for tblIrmaos. A new instance with no properties set is used as a blank row.
    ''' </summary>
    Public Class Irmao
        Public Property NumeroProcesso As String
        Public Property Nome As String
    End Class

    ''' <summary>
    ''' Row type for tblContactos. Its blank instances have Nothing in all three properties.
    ''' </summary>
    Public Class ContactoUrgente
        Public Property Nome As String
        Public Property Parentesco As String
        Public Property Contacto As String
    End Class

#End Region

End Class
End Namespace

' Builds a Telerik report whose header text, visibility and logo are set once in the constructor
' from a Construtor and a Configuracao. Callers then label the subject columns with
' SetCabecalhoDasDisciplinas and supply rows through either AddSource overload. Each row is
' wrapped in the EB152_ComAverbamento.Source type and collected in one shared list, which becomes
' the report's DataSource. The DataTable overload converts the table to typed rows and goes
' through the same enumerable path.
Imports Telerik.Reporting.Drawing
Imports Telerik.Reporting
Imports MilaLia.Reporting
Imports MilaLia.Core.Extensions
Imports MilaLia.Core
Imports MilaLia.Core.Extensions.Data

Imports Relatorios.Alunos.EB152_ComAverbamento

Namespace Relatorios.Alunos
Partial Public Class EB152_Profissionalizante
    Inherits Telerik.Reporting.Report

    Private WithEvents txtNota7 As Telerik.Reporting.TextBox
    Private WithEvents txtNota8 As Telerik.Reporting.TextBox
    Private WithEvents txtNota9 As Telerik.Reporting.TextBox
    Private WithEvents txtNota10 As Telerik.Reporting.TextBox
    Private WithEvents txtNota11 As Telerik.Reporting.TextBox
    Private WithEvents txtNota12 As Telerik.Reporting.TextBox
    Private WithEvents txtNota13 As Telerik.Reporting.TextBox
    Private WithEvents txtNota14 As Telerik.Reporting.TextBox
    Private WithEvents txtNota15 As Telerik.Reporting.TextBox
    Private WithEvents txtNota16 As Telerik.Reporting.TextBox
    Private WithEvents txtNota17 As Telerik.Reporting.TextBox
    Private WithEvents txtNota18 As Telerik.Reporting.TextBox
    Private WithEvents txtNota19 As Telerik.Reporting.TextBox
    Private WithEvents txtNota20 As Telerik.Reporting.TextBox
    Private WithEvents txtNota21 As Telerik.Reporting.TextBox
    Private WithEvents txtNota22 As Telerik.Reporting.TextBox
    Private WithEvents txtNota23 As Telerik.Reporting.TextBox
    Private WithEvents txtNota24 As Telerik.Reporting.TextBox
    Private WithEvents txtNota25 As Telerik.Reporting.TextBox
    Private WithEvents txtNota26 As Telerik.Reporting.TextBox
    Private WithEvents txtNota27 As Telerik.Reporting.TextBox
    Private WithEvents txtNota28 As Telerik.Reporting.TextBox
    Private WithEvents txtNota29 As Telerik.Reporting.TextBox
    Private WithEvents txtNota30 As Telerik.Reporting.TextBox
    Private WithEvents txtNota31 As Telerik.Reporting.TextBox
    Private WithEvents txtNota32 As Telerik.Reporting.TextBox
    Private WithEvents txtNota33 As Telerik.Reporting.TextBox
    Private WithEvents txtNota34 As Telerik.Reporting.TextBox
    Private WithEvents txtNota35 As Telerik.Reporting.TextBox
    Private WithEvents txtNota36 As Telerik.Reporting.TextBox
    Private WithEvents txtNota37 As Telerik.Reporting.TextBox
    Private WithEvents txtNota38 As Telerik.Reporting.TextBox
    Private WithEvents txtNota39 As Telerik.Reporting.TextBox
    Private WithEvents txtNota40 As Telerik.Reporting.TextBox
    Private WithEvents txtNota41 As Telerik.Reporting.TextBox
    Private WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    Private WithEvents txtTurma As Telerik.Reporting.HtmlTextBox
    Private WithEvents txtAbcensesFJ1 As Telerik.Reporting.TextBox
    Private WithEvents TextBox169 As Telerik.Reporting.TextBox
    Private WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Private WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection
    Private WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Lives for the whole report instance and is never cleared, so each AddSource call appends to
    ''' rows already added and rebinds the same list.
    ''' </summary>
    Private MySource As New List(Of EB152_ComAverbamento.Source)

    ''' <summary>
    ''' InitializeComponent must run first, because every text box and picture box assigned below is
    ''' created there and is Nothing until then.
    ''' </summary>
    Public Sub New(ByVal dados As Construtor, ByVal conf As Configuracao)
        InitializeComponent()

        Utils.SetDadosComuns(Me)
        txtEscola.Value = dados.Escola
        txtTituloSecretario.Value = "{0}".FormatWith(dados.TituloSecretario)
        htmlLegenda.Value = "<b>Legenda</b>: {0}".FormatWith(Utils.ToHtml(dados.Legenda))
        txtTituloDocente.Value = "{0}".FormatWith(dados.TituloDocente)
        txtDTNome.Value = dados.DT
        txtSecretario.Value = dados.Secretario
        txtIDRelatorio.Value = dados.IDRelatorio
        txtOrgaoGestao.Value = "{0}".FormatWith(dados.OrgaoGestao)
        txtNomeOrgaoGestao.Value = dados.NomeOrgaoGestao
        ' Joins the two values with a spaced dash, so the values A and B give "A - B".
        txtAnoLetivoPeriodo.Value = "{0} - {1}".FormatWith(dados.AnoLetivo, dados.Periodo)
        ' Turma goes through Utils.ToHtml because it is embedded in markup for an HtmlTextBox. Ano
        ' is inserted as it stands. The legend above is handled the same way.
        txtTurma.Value = "<b>{0} - {1}</b>".FormatWith(dados.Ano, Utils.ToHtml(dados.Turma))

        ' Each Esconde flag hides a title box and its matching name box together, so the pair is
        ' always shown or hidden as one.
        txtSecretario.Visible = (Not conf.EscondeSecretario)
        txtTituloSecretario.Visible = (Not conf.EscondeSecretario)
        txtTituloDocente.Visible = (Not conf.EscondeDT)
        txtDTNome.Visible = (Not conf.EscondeDT)
        txtOrgaoGestao.Visible = (Not conf.EscondeDiretor)
        txtNomeOrgaoGestao.Visible = (Not conf.EscondeDiretor)
        TextBox53.Visible = (Not conf.EscondeData)
        TextBox100.Visible = (Not conf.EscondeData)


        '*******************************
        'INSERE IMAGEM DO FUNDO SOCIAL EUROPEU
        If dados.CursoEcoFinanciado Then
            ' The school's configured position picks exactly one of the three picture boxes to
            ' receive the image. A position outside these three cases leaves every logo box
            ' unchanged, and the whole block is skipped when CursoEcoFinanciado is false.
            Select Case (DadosComuns.Escola.PosicaoLogotipoFundoSocialEuropeu)
                Case Enums.Posicao.Esquerda
                    pbLogoEsquerda.Value = DadosComuns.Escola.ImagemFundoSocialEuropeu
                Case Enums.Posicao.Central
                    pbLogoCentral.Value = DadosComuns.Escola.ImagemFundoSocialEuropeu
                Case Enums.Posicao.Direita
                    pbLogoDireita.Value = DadosComuns.Escola.ImagemFundoSocialEuropeu
            End Select
        End If


        ' Passes the MostraFaltas flag together with this report and its title box, after all
        ' other header setup has been done.
        PautasSemFaltasHelper.CheckAndSetSemFaltas(dados.MostraFaltas, Me, txtTituloReport)


    End Sub

    ''' <summary>
    ''' Fills header labels for subject columns 3 through 15 only. Any other subject columns are
    ''' left as InitializeComponent set them.
    ''' </summary>
    Public Sub SetCabecalhoDasDisciplinas(ByVal disciplina As Disciplina)

        txtDisc3.Value = disciplina.Disciplina3
        txtDisc4.Value = disciplina.Disciplina4
        txtDisc5.Value = disciplina.Disciplina5
        txtDisc6.Value = disciplina.Disciplina6
        txtDisc7.Value = disciplina.Disciplina7
        txtDisc8.Value = disciplina.Disciplina8
        txtDisc9.Value = disciplina.Disciplina9
        txtDisc10.Value = disciplina.Disciplina10
        txtDisc11.Value = disciplina.Disciplina11
        txtDisc12.Value = disciplina.Disciplina12
        txtDisc13.Value = disciplina.Disciplina13
        txtDisc14.Value = disciplina.Disciplina14
        txtDisc15.Value = disciplina.Disciplina15

    End Sub

    ''' <summary>
    ''' Wraps each Formula in a new Source whose Data property holds it. An empty sequence adds
    ''' nothing but still binds the list.
    ''' </summary>
    Public Sub AddSource(ByVal items As IEnumerable(Of Formula))
        For Each f As Formula In items
            MySource.Add(New EB152_ComAverbamento.Source() With {.Data = f})
        Next

        ' A new helper is created on every call. It registers "txtMod" by literal name with the
        ' values 4 and 2, and TextBox169 through its Name with 18 and 1.
        Dim helper As New DecreaseFontSize(Me)
        helper.AddTextBox("txtMod", 4, 2)
        helper.AddTextBox(TextBox169.Name, 18, 1)

        ' Assigned only after the list is filled, so the binding sees every row from this call and
        ' from earlier calls.
        Me.DataSource = MySource
    End Sub
    Public Sub AddSource(ByVal source As DataTable)
        ' Turns the table into a typed Formula list, then reuses the enumerable overload so the
        ' wrapping, font helper and binding are identical.
        AddSource(DataTables.ToTypedList(Of EB152_ComAverbamento.Formula)(source))
    End Sub

End Class
End Namespace

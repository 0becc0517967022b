' Builds a Telerik class report whose header and column titles are filled from code, not from
' bound data. The constructor runs InitializeComponent first, then fills the header text boxes
' from a Construtor and hides pairs of boxes according to the Configuracao flags. It places the
' European Social Fund image when the course is financed and changes the grade/absence header when
' absences are not shown. After construction, the caller uses SetCabecalhoDasDisciplinas,
' SetCabecalhoDasNotas and SetCabecalhoDosModulos to fill the column headers numbered 3 to 45.
' Each setter copies field N of its argument into control N, so the numbers must match.
Imports MilaLia.Core
Imports MilaLia.Core.Extensions
Imports MilaLia.Reporting
Imports Telerik.Reporting

Namespace Relatorios.Alunos
Partial Public Class EB152
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Grade header boxes for columns 14 to 45. SetCabecalhoDasNotas writes their text and may turn
    ''' them red. WithEvents lets handlers be attached to these controls by name.
    ''' </summary>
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
    Private WithEvents txtNota42 As Telerik.Reporting.TextBox
    Private WithEvents txtNota43 As Telerik.Reporting.TextBox
    Private WithEvents txtNota44 As Telerik.Reporting.TextBox
    Private WithEvents txtNota45 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Report data source control, held with WithEvents like the other controls; none of the
    ''' methods below reads or changes it.
    ''' </summary>
    Private WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    ''' <summary>
    ''' This is an HtmlTextBox rather than a plain TextBox, so the bold tags the constructor puts
    ''' around the year and class are rendered as markup instead of shown as literal text.
    ''' </summary>
    Private WithEvents txtTurma As Telerik.Reporting.HtmlTextBox
    Private WithEvents TextBox190 As Telerik.Reporting.TextBox
    Private WithEvents TextBox10 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Column header for grades and absences; the constructor replaces its text with "Nota" when
    ''' the report is built without absences.
    ''' </summary>
    Private WithEvents HtmlTextBoxNotasFaltas As Telerik.Reporting.HtmlTextBox

    ''' <summary>
    ''' Every assignment below goes to a control field, so the assignments are only valid after
    ''' InitializeComponent has created those controls. The same goes for the setters, which can
    ''' only be called on a constructed report.
    ''' </summary>
    Public Sub New(ByVal dados As Construtor, ByVal conf As Configuracao)
        ' Each new report starts with its own empty MySource list, created before the designer
        ' code runs.
        MySource = New List(Of Source)
        InitializeComponent()
        ' This runs before the logo block because that block reads DadosComuns.Escola; keep that
        ' order if steps are moved.
        SetDadosComuns(Me)
        txtEscola.Value = dados.Escola
        ' Formatting through "{0}" stores the value as text, while the direct assignments, such as
        ' the one for dados.DT, pass the value unchanged.
        txtTituloSecretario.Value = "{0}".FormatWith(dados.TituloSecretario)
        ' Only the "Legenda" label is written as bold markup. The legend text itself goes through
        ' ToHtml before it is placed in the HTML box.
        htmlLegenda.Value = "<b>Legenda</b>: {0}".FormatWith(ToHtml(dados.Legenda))
        txtTituloDocente.Value = "{0}".FormatWith(dados.TituloDocente)
        txtDTNome.Value = dados.DT
        txtSecretario.Value = dados.Secretario
        txtIDRelatorio.Value = dados.IDRelatorio
        txtOrgaoGestao.Value = "{0}".FormatWith(dados.OrgaoGestao)
        txtNomeOrgaoGestao.Value = dados.NomeOrgaoGestao
        ' Joins the school year and period with a spaced dash, e.g. AnoLetivo "A" and Periodo "1"
        ' give "A - 1".
        txtAnoLetivoPeriodo.Value = "{0} - {1}".FormatWith(dados.AnoLetivo, dados.Periodo)
        ' Turma goes through ToHtml but Ano is inserted as it stands; both sit inside one bold
        ' tag, e.g. Ano "7" and Turma "B" give "<b>7 - B</b>".
        txtTurma.Value = "<b>{0} - {1}</b>".FormatWith(dados.Ano, ToHtml(dados.Turma))

        ' Each Esconde flag hides a title together with its name box, so a label is never left on
        ' the page without its value, or the reverse. The flags are negated because they mean
        ' "hide".
        txtSecretario.Visible = Not conf.EscondeSecretario
        txtTituloSecretario.Visible = Not conf.EscondeSecretario
        txtTituloDocente.Visible = Not conf.EscondeDT
        txtDTNome.Visible = Not conf.EscondeDT
        txtOrgaoGestao.Visible = Not conf.EscondeDiretor
        txtNomeOrgaoGestao.Visible = Not conf.EscondeDiretor
        ' EscondeData hides both of these boxes together.
        TextBox53.Visible = Not conf.EscondeData
        TextBox100.Visible = Not conf.EscondeData

        ' The logo is only placed for financed courses; otherwise all three picture boxes keep
        ' whatever the designer code gave them.
        If dados.CursoEcoFinanciado Then
            ' The same image goes into exactly one of the three picture boxes, chosen by the
            ' school's configured position. A position value outside the three cases matches
            ' nothing, and no logo is set.
            Select Case DadosComuns.Escola.PosicaoLogotipoFundoSocialEuropeu
                Case Enums.Posicao.Esquerda
                    pbLogoEsquerda.Value = DadosComuns.Escola.ImagemFundoSocialEuropeu
                Case Enums.Posicao.Centro
                    pbLogoCentral.Value = DadosComuns.Escola.ImagemFundoSocialEuropeu
                Case Enums.Posicao.Direita
                    pbLogoDireita.Value = DadosComuns.Escola.ImagemFundoSocialEuropeu
            End Select
        End If

        ' The helper receives the absences flag, the report itself and the title box, so it can
        ' change the report based on MostraFaltas. The header change below is applied after it
        ' runs.
        PautasSemFaltasHelper.CheckAndSetSemFaltas(dados.MostraFaltas, Me, Me.txtTituloReport)
        ' With absences hidden, the combined grade/absence header is reduced to just "Nota".
        If Not dados.MostraFaltas Then
            HtmlTextBoxNotasFaltas.Value = "Nota"
        End If
    End Sub

    ''' <summary>
    ''' Copies the discipline names Disciplina3 to Disciplina45 into header boxes txtDisc3 to
    ''' txtDisc45, 43 columns in all, each field N going to box N. Columns 1 and 2 are not touched
    ''' here. A second call overwrites every one of these headers.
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
        txtDisc16.Value = disciplina.Disciplina16
        txtDisc17.Value = disciplina.Disciplina17
        txtDisc18.Value = disciplina.Disciplina18
        txtDisc19.Value = disciplina.Disciplina19
        txtDisc20.Value = disciplina.Disciplina20
        txtDisc21.Value = disciplina.Disciplina21
        txtDisc22.Value = disciplina.Disciplina22
        txtDisc23.Value = disciplina.Disciplina23
        txtDisc24.Value = disciplina.Disciplina24
        txtDisc25.Value = disciplina.Disciplina25
        txtDisc26.Value = disciplina.Disciplina26
        txtDisc27.Value = disciplina.Disciplina27
        txtDisc28.Value = disciplina.Disciplina28
        txtDisc29.Value = disciplina.Disciplina29
        txtDisc30.Value = disciplina.Disciplina30
        txtDisc31.Value = disciplina.Disciplina31
        txtDisc32.Value = disciplina.Disciplina32
        txtDisc33.Value = disciplina.Disciplina33
        txtDisc34.Value = disciplina.Disciplina34
        txtDisc35.Value = disciplina.Disciplina35
        txtDisc36.Value = disciplina.Disciplina36
        txtDisc37.Value = disciplina.Disciplina37
        txtDisc38.Value = disciplina.Disciplina38
        txtDisc39.Value = disciplina.Disciplina39
        txtDisc40.Value = disciplina.Disciplina40
        txtDisc41.Value = disciplina.Disciplina41
        txtDisc42.Value = disciplina.Disciplina42
        txtDisc43.Value = disciplina.Disciplina43
        txtDisc44.Value = disciplina.Disciplina44
        txtDisc45.Value = disciplina.Disciplina45
    End Sub

    ''' <summary>
    ''' Copies the texts Nota3 to Nota45 into txtNota3 to txtNota45. It then colours each box red
    ''' when its matching ENota flag is False. For example, Nota7 = "12" with ENota7 = False shows
    ''' "12" in red in txtNota7.
    ''' </summary>
    Public Sub SetCabecalhoDasNotas(ByVal nota As Nota)
        txtNota3.Value = nota.Nota3
        txtNota4.Value = nota.Nota4
        txtNota5.Value = nota.Nota5
        txtNota6.Value = nota.Nota6
        txtNota7.Value = nota.Nota7
        txtNota8.Value = nota.Nota8
        txtNota9.Value = nota.Nota9
        txtNota10.Value = nota.Nota10
        txtNota11.Value = nota.Nota11
        txtNota12.Value = nota.Nota12
        txtNota13.Value = nota.Nota13
        txtNota14.Value = nota.Nota14
        txtNota15.Value = nota.Nota15
        txtNota16.Value = nota.Nota16
        txtNota17.Value = nota.Nota17
        txtNota18.Value = nota.Nota18
        txtNota19.Value = nota.Nota19
        txtNota20.Value = nota.Nota20
        txtNota21.Value = nota.Nota21
        txtNota22.Value = nota.Nota22
        txtNota23.Value = nota.Nota23
        txtNota24.Value = nota.Nota24
        txtNota25.Value = nota.Nota25
        txtNota26.Value = nota.Nota26
        txtNota27.Value = nota.Nota27
        txtNota28.Value = nota.Nota28
        txtNota29.Value = nota.Nota29
        txtNota30.Value = nota.Nota30
        txtNota31.Value = nota.Nota31
        txtNota32.Value = nota.Nota32
        txtNota33.Value = nota.Nota33
        txtNota34.Value = nota.Nota34
        txtNota35.Value = nota.Nota35
        txtNota36.Value = nota.Nota36
        txtNota37.Value = nota.Nota37
        txtNota38.Value = nota.Nota38
        txtNota39.Value = nota.Nota39
        txtNota40.Value = nota.Nota40
        txtNota41.Value = nota.Nota41
        txtNota42.Value = nota.Nota42
        txtNota43.Value = nota.Nota43
        txtNota44.Value = nota.Nota44
        txtNota45.Value = nota.Nota45

        ' A red colour is only ever set here, never cleared. A box that turned red on an earlier
        ' call stays red even if the next Nota has that ENota flag set to True, and a True flag
        ' keeps the designer's colour. Each flag N must stay paired with box N when columns are
        ' added or removed.
        If Not nota.ENota3 Then txtNota3.Style.Color = System.Drawing.Color.Red
        If Not nota.ENota4 Then txtNota4.Style.Color = System.Drawing.Color.Red
        If Not nota.ENota5 Then txtNota5.Style.Color = System.Drawing.Color.Red
        If Not nota.ENota6 Then txtNota6.Style.Color = System.Drawing.Color.Red
        If Not nota.ENota7 Then txtNota7.Style.Color = System.Drawing.Color.Red
        If Not nota.ENota8 Then txtNota8.Style.Color = System.Drawing.Color.Red
        If Not nota.ENota9 Then txtNota9.Style.Color = System.Drawing.Color.Red
        If Not nota.ENota10 Then txtNota10.Style.Color = System.Drawing.Color.Red
        If Not nota.ENota11 Then txtNota11.Style.Color = System.Drawing.Color.Red
        If Not nota.ENota12 Then txtNota12.Style.Color = System.Drawing.Color.Red
        If Not nota.ENota13 Then txtNota13.Style.Color = System.Drawing.Color.Red
        If Not nota.ENota14 Then txtNota14.Style.Color = System.Drawing.Color.Red
        If Not nota.ENota15 Then txtNota15.Style.Color = System.Drawing.Color.Red
        If Not nota.ENota16 Then txtNota16.Style.Color = System.Drawing.Color.Red
        If Not nota.ENota17 Then txtNota17.Style.Color = System.Drawing.Color.Red
        If Not nota.ENota18 Then txtNota18.Style.Color = System.Drawing.Color.Red
        If Not nota.ENota19 Then txtNota19.Style.Color = System.Drawing.Color.Red
        If Not nota.ENota20 Then txtNota20.Style.Color = System.Drawing.Color.Red
        If Not nota.ENota21 Then txtNota21.Style.Color = System.Drawing.Color.Red
        If Not nota.ENota22 Then txtNota22.Style.Color = System.Drawing.Color.Red
        If Not nota.ENota23 Then txtNota23.Style.Color = System.Drawing.Color.Red
        If Not nota.ENota24 Then txtNota24.Style.Color = System.Drawing.Color.Red
        If Not nota.ENota25 Then txtNota25.Style.Color = System.Drawing.Color.Red
        If Not nota.ENota26 Then txtNota26.Style.Color = System.Drawing.Color.Red
        If Not nota.ENota27 Then txtNota27.Style.Color = System.Drawing.Color.Red
        If Not nota.ENota28 Then txtNota28.Style.Color = System.Drawing.Color.Red
        If Not nota.ENota29 Then txtNota29.Style.Color = System.Drawing.Color.Red
        If Not nota.ENota30 Then txtNota30.Style.Color = System.Drawing.Color.Red
        If Not nota.ENota31 Then txtNota31.Style.Color = System.Drawing.Color.Red
        If Not nota.ENota32 Then txtNota32.Style.Color = System.Drawing.Color.Red
        If Not nota.ENota33 Then txtNota33.Style.Color = System.Drawing.Color.Red
        If Not nota.ENota34 Then txtNota34.Style.Color = System.Drawing.Color.Red
        If Not nota.ENota35 Then txtNota35.Style.Color = System.Drawing.Color.Red
        If Not nota.ENota36 Then txtNota36.Style.Color = System.Drawing.Color.Red
        If Not nota.ENota37 Then txtNota37.Style.Color = System.Drawing.Color.Red
        If Not nota.ENota38 Then txtNota38.Style.Color = System.Drawing.Color.Red
        If Not nota.ENota39 Then txtNota39.Style.Color = System.Drawing.Color.Red
        If Not nota.ENota40 Then txtNota40.Style.Color = System.Drawing.Color.Red
        If Not nota.ENota41 Then txtNota41.Style.Color = System.Drawing.Color.Red
        If Not nota.ENota42 Then txtNota42.Style.Color = System.Drawing.Color.Red
        If Not nota.ENota43 Then txtNota43.Style.Color = System.Drawing.Color.Red
        If Not nota.ENota44 Then txtNota44.Style.Color = System.Drawing.Color.Red
        If Not nota.ENota45 Then txtNota45.Style.Color = System.Drawing.Color.Red
    End Sub

    ''' <summary>
    ''' Copies the module titles Modulo3 to Modulo45 into txtMod3 to txtMod45, one to one by number;
    ''' for example, modulo.Modulo7 goes to txtMod7. Like the discipline headers, columns 1 and 2
    ''' are left as they are, and calling it again replaces the previous titles.
    ''' </summary>
    Public Sub SetCabecalhoDosModulos(ByVal modulo As Modulo)
        txtMod3.Value = modulo.Modulo3
        txtMod4.Value = modulo.Modulo4
        txtMod5.Value = modulo.Modulo5
        txtMod6.Value = modulo.Modulo6
        txtMod7.Value = modulo.Modulo7
        txtMod8.Value = modulo.Modulo8
        txtMod9.Value = modulo.Modulo9
        txtMod10.Value = modulo.Modulo10
        txtMod11.Value = modulo.Modulo11
        txtMod12.Value = modulo.Modulo12
        txtMod13.Value = modulo.Modulo13
        txtMod14.Value = modulo.Modulo14
        txtMod15.Value = modulo.Modulo15
        txtMod16.Value = modulo.Modulo16
        txtMod17.Value = modulo.Modulo17
        txtMod18.Value = modulo.Modulo18
        txtMod19.Value = modulo.Modulo19
        txtMod20.Value = modulo.Modulo20
        txtMod21.Value = modulo.Modulo21
        txtMod22.Value = modulo.Modulo22
        txtMod23.Value = modulo.Modulo23
        txtMod24.Value = modulo.Modulo24
        txtMod25.Value = modulo.Modulo25
        txtMod26.Value = modulo.Modulo26
        txtMod27.Value = modulo.Modulo27
        txtMod28.Value = modulo.Modulo28
        txtMod29.Value = modulo.Modulo29
        txtMod30.Value = modulo.Modulo30
        txtMod31.Value = modulo.Modulo31
        txtMod32.Value = modulo.Modulo32
        txtMod33.Value = modulo.Modulo33
        txtMod34.Value = modulo.Modulo34
        txtMod35.Value = modulo.Modulo35
        txtMod36.Value = modulo.Modulo36
        txtMod37.Value = modulo.Modulo37
        txtMod38.Value = modulo.Modulo38
        txtMod39.Value = modulo.Modulo39
        txtMod40.Value = modulo.Modulo40
        txtMod41.Value = modulo.Modulo41
        txtMod42.Value = modulo.Modulo42
        txtMod43.Value = modulo.Modulo43
        txtMod44.Value = modulo.Modulo44
        txtMod45.Value = modulo.Modulo45
    End Sub

End Class
End Namespace

' Builds a school grade report with Telerik Reporting, filling header text boxes from a Construtor
' object and binding one row per Formula record. The constructor creates the MySource list, runs
' the designer setup and shared setup, then sets the school, staff, year and class text and hides
' boxes according to the Configuracao flags. SetCabecalhoDasDisciplinas, SetCabecalhoDasNotas and
' SetCabecalhoDosModulos fill header columns 3 to 42 and can be called in any order after
' construction. AddSource must come after the constructor, because it appends to the list the
' constructor created and then hands that list to the report as its DataSource.
Imports System.Drawing
Imports System.ComponentModel
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data
Imports MilaLia.Reporting
Imports MilaLia.Core


Namespace Relatorios.Alunos
Partial Public Class EB152_ComAverbamento
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Grade header boxes 25 to 42. SetCabecalhoDasNotas writes their text and may turn them red.
    ''' </summary>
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
    Private WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    ''' <summary>
    ''' This is an HtmlTextBox because the constructor writes bold tags into it, and a plain TextBox
    ''' would not render them.
    ''' </summary>
    Private WithEvents txtTurma As Telerik.Reporting.HtmlTextBox
    Private WithEvents TextBox190 As Telerik.Reporting.TextBox
    Private WithEvents TextBox10 As Telerik.Reporting.TextBox
    Private WithEvents TextBox169 As Telerik.Reporting.TextBox
    Private WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Private WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection
    ''' <summary>
    ''' Column heading for grades and absences. The constructor replaces its text with "Nota" when
    ''' absences are not shown.
    ''' </summary>
    Private WithEvents HtmlTextBoxNotasFaltas As Telerik.Reporting.HtmlTextBox

#Region "Source"
    ''' <summary>
    ''' One report row. AddSource fills only Data, so Conf stays Nothing on every row built by the
    ''' shown code.
    ''' </summary>
    Public Class Source

        Public Property Data As EB152_ComAverbamento.Formula
        Public Property Conf As EB152_ComAverbamento.Configuracao

    End Class
#End Region

#Region "Configuracao"
    ''' <summary>
    ''' Visibility switches read by the constructor. All of them default to False, so a new instance
    ''' hides nothing.
    ''' </summary>
    Public Class Configuracao

        Public Property EscondeData As Boolean = False
        Public Property EscondeDiretor As Boolean = False
        Public Property EscondeDT As Boolean = False
        Public Property EscondeSecretario As Boolean = False

    End Class
#End Region

#Region " Cons "
    ''' <summary>
    ''' MySource is created before InitializeComponent so that it already exists when AddSource
    ''' appends to it later. Utils.SetDadosComuns runs after the designer setup, so it receives a
    ''' fully built report, and DadosComuns is read further down in the logo step.
    ''' </summary>
    Public Sub New(dados As EB152_ComAverbamento.Construtor, conf As EB152_ComAverbamento.Configuracao)
        MySource = New List(Of Source)

        'Requerido para o designer
        InitializeComponent()

        'Define os dados Comuns
        Utils.SetDadosComuns(Me)

#Region " Cabeçalho "
        ' define o nome da Escola
        txtEscola.Value = dados.Escola
        ' The title goes through the "{0}" pattern with FormatWith, while plain name values such
        ' as txtDTNome are assigned directly.
        txtTituloSecretario.Value = "{0}".FormatWith(dados.TituloSecretario)

        'Define a legenda
        htmlLegenda.Value = "<b>Legenda</b>: {0}".FormatWith(Utils.ToHtml(dados.Legenda))
        ' Same single-placeholder pattern as the secretary title.
        txtTituloDocente.Value = "{0}".FormatWith(dados.TituloDocente)

        'Define docente titular de turma
        txtDTNome.Value = dados.DT

        'Define o nome da Secretaria
        txtSecretario.Value = dados.Secretario

        'Define o id do relatorio
        txtIDRelatorio.Value = dados.IDRelatorio

        'Define Orgao de Gestao
        txtOrgaoGestao.Value = "{0}".FormatWith(dados.OrgaoGestao)
        ' Only the name is assigned directly. The body title above goes through the format
        ' pattern.
        txtNomeOrgaoGestao.Value = dados.NomeOrgaoGestao

        'Define o titulo do Relatório
        txtAnoLetivoPeriodo.Value = "{0} - {1}".FormatWith(dados.AnoLetivo, dados.Periodo)

        'Define a turma
        txtTurma.Value = "<b>{0} - {1}</b>".FormatWith(dados.Ano, Utils.ToHtml(dados.Turma))

        ' Each flag hides the title box and its value box together, so no title is left on the
        ' page without its name.
        txtSecretario.Visible = Not conf.EscondeSecretario
        txtTituloSecretario.Visible = Not conf.EscondeSecretario

        ' EscondeDT hides both the teacher title and the teacher name.
        txtTituloDocente.Visible = Not conf.EscondeDT
        txtDTNome.Visible = Not conf.EscondeDT

        ' EscondeDiretor hides both the management-body title and its name.
        txtOrgaoGestao.Visible = Not conf.EscondeDiretor
        txtNomeOrgaoGestao.Visible = Not conf.EscondeDiretor

        ' Both of these boxes follow EscondeData together. When the flag is False they stay
        ' visible.
        TextBox53.Visible = Not conf.EscondeData
        TextBox100.Visible = Not conf.EscondeData

#End Region

        'Define logotipo do Fundo Social Europeu
        ' Se o curso for cofinanciado, atribui a imagem da escola à posição definida no relatório
        If (dados.CursoEcoFinanciado) Then
            ' This runs only for co-financed courses. Exactly one of the three picture boxes
            ' receives the image, chosen by the school's configured position. A position value
            ' outside these three cases leaves all three boxes as the designer set them.
            Select Case (DadosComuns.Escola.PosicaoLogotipoFundoSocialEuropeu)
                Case Enums.Posicao.Esquerda
                    pbLogoEsquerda.Value = DadosComuns.Escola.ImagemFundoSocialEuropeu
                Case Enums.Posicao.Central
                    pbLogoCentral.Value = DadosComuns.Escola.ImagemFundoSocialEuropeu
                Case Enums.Posicao.Direita
                    pbLogoDireita.Value = DadosComuns.Escola.ImagemFundoSocialEuropeu
            End Select
        End If

        ' The helper receives the absence flag, the report and the title box. The line below then
        ' handles the column heading separately when absences are hidden.
        PautasSemFaltasHelper.CheckAndSetSemFaltas(dados.MostraFaltas, Me, txtTituloReport)

        ' When MostraFaltas is False the combined heading becomes just "Nota". When it is True the
        ' heading keeps its designer text.
        If (Not dados.MostraFaltas) Then
            HtmlTextBoxNotasFaltas.Value = "Nota"
        End If

    End Sub

    'Define o cabeçalho para as disciplina (Conteúdos, competências, etc.)
    Public Sub SetCabecalhoDasDisciplinas(disciplina As EB152_ComAverbamento.Disciplina)
        ' Columns 3 to 42 are copied one to one from the Disciplina object, so Disciplina7 lands
        ' in txtDisc7. Columns 1 and 2 are not touched by this method.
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
    End Sub

    'Define o cabeçalho para as notas
    Public Sub SetCabecalhoDasNotas(nota As EB152_ComAverbamento.Nota)
        ' The text of grade headers 3 to 42 is copied one to one, so Nota12 goes to txtNota12. A
        ' second pass below recolors each header from its ENota flag.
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

        'Anotações da nota
        If Not nota.ENota3 Then txtNota3.Style.Color = Color.Red
        ' An ENota flag of False turns the matching header red. A flag of True leaves the color
        ' unchanged rather than restoring the original one. So if the method is called twice with
        ' ENota4 False and then True, txtNota4 stays red.
        If Not nota.ENota4 Then txtNota4.Style.Color = Color.Red
        If Not nota.ENota5 Then txtNota5.Style.Color = Color.Red
        If Not nota.ENota6 Then txtNota6.Style.Color = Color.Red
        If Not nota.ENota7 Then txtNota7.Style.Color = Color.Red
        If Not nota.ENota8 Then txtNota8.Style.Color = Color.Red
        If Not nota.ENota9 Then txtNota9.Style.Color = Color.Red
        If Not nota.ENota10 Then txtNota10.Style.Color = Color.Red
        If Not nota.ENota11 Then txtNota11.Style.Color = Color.Red
        If Not nota.ENota12 Then txtNota12.Style.Color = Color.Red
        If Not nota.ENota13 Then txtNota13.Style.Color = Color.Red
        If Not nota.ENota14 Then txtNota14.Style.Color = Color.Red
        If Not nota.ENota15 Then txtNota15.Style.Color = Color.Red
        If Not nota.ENota16 Then txtNota16.Style.Color = Color.Red
        If Not nota.ENota17 Then txtNota17.Style.Color = Color.Red
        If Not nota.ENota18 Then txtNota18.Style.Color = Color.Red
        If Not nota.ENota19 Then txtNota19.Style.Color = Color.Red
        If Not nota.ENota20 Then txtNota20.Style.Color = Color.Red
        If Not nota.ENota21 Then txtNota21.Style.Color = Color.Red
        If Not nota.ENota22 Then txtNota22.Style.Color = Color.Red
        If Not nota.ENota23 Then txtNota23.Style.Color = Color.Red
        If Not nota.ENota24 Then txtNota24.Style.Color = Color.Red
        If Not nota.ENota25 Then txtNota25.Style.Color = Color.Red
        If Not nota.ENota26 Then txtNota26.Style.Color = Color.Red
        If Not nota.ENota27 Then txtNota27.Style.Color = Color.Red
        If Not nota.ENota28 Then txtNota28.Style.Color = Color.Red
        If Not nota.ENota29 Then txtNota29.Style.Color = Color.Red
        If Not nota.ENota30 Then txtNota30.Style.Color = Color.Red
        If Not nota.ENota31 Then txtNota31.Style.Color = Color.Red
        If Not nota.ENota32 Then txtNota32.Style.Color = Color.Red
        If Not nota.ENota33 Then txtNota33.Style.Color = Color.Red
        If Not nota.ENota34 Then txtNota34.Style.Color = Color.Red
        If Not nota.ENota35 Then txtNota35.Style.Color = Color.Red
        If Not nota.ENota36 Then txtNota36.Style.Color = Color.Red
        If Not nota.ENota37 Then txtNota37.Style.Color = Color.Red
        If Not nota.ENota38 Then txtNota38.Style.Color = Color.Red
        If Not nota.ENota39 Then txtNota39.Style.Color = Color.Red
        If Not nota.ENota40 Then txtNota40.Style.Color = Color.Red
        If Not nota.ENota41 Then txtNota41.Style.Color = Color.Red
        If Not nota.ENota42 Then txtNota42.Style.Color = Color.Red
    End Sub

    ' Define o cabeçalho para os módulos
    Public Sub SetCabecalhoDosModulos(modulo As EB152_ComAverbamento.Modulo)
        ' Module headers 3 to 42 are filled one to one from the Modulo object. The txtMod boxes
        ' are also the ones AddSource registers for font shrinking by their "txtMod" name prefix.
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
    End Sub

#End Region

    ''' <summary>
    ''' Each Formula becomes a new Source whose Data is that item. The list is never cleared, so
    ''' calling AddSource twice with 10 and then 5 items binds all 15 rows.
    ''' </summary>
    Public Sub AddSource(items As IEnumerable(Of EB152_ComAverbamento.Formula))

        For Each item In items
            MySource.Add(New EB152_ComAverbamento.Source With {
                .Data = item
            })
        Next

        ' Diminui o tamanho do TextBoxes caso os textos sejam grandes
        Dim dfz As New DecreaseFontSize(Me)
        ' Font shrinking is registered for the module header boxes, by name prefix, and for
        ' TextBox169, by its Name. This happens on every call, just before the data source is
        ' reassigned.
        dfz.AddTextBox("txtMod", 4, 2.0)
        dfz.AddTextBox(TextBox169.Name, 18, 1.0)

        ' The report binds to the list of Source wrappers, not to the Formula items directly, so
        ' each row exposes Data and Conf.
        Me.DataSource = MySource
    End Sub

    Public Sub AddSource(source As DataTable)
        ' The DataTable is converted to a typed list of Formula and passed to the other overload,
        ' so it appends rows and rebinds the same way.
        AddSource(source.ToTypedList(Of EB152_ComAverbamento.Formula))
    End Sub
End Class
End Namespace
'End Of File

' Fills a Telerik student report from a Formula data object. The constructor creates the
' religious-education subreport, runs the designer setup, then applies common settings through
' Utils.SetDadosComuns. The caller then passes a Formula to SetFormula, which copies its values
' into the text boxes, builds the HTML progression sentence, hands the subreport an empty formula
' and binds the Formula itself as the report's DataSource. When only student and guardian data is
' wanted, it also passes the report's sections to Utils.SetWhiteSpaceA4. The NullOrEmpty,
' FormatWith and ToHtml calls on strings come from the imported extensions.
Imports MilaLia.Core.Extensions

Namespace Relatorios.Alunos
Partial Public Class EA100
    Inherits Telerik.Reporting.Report

    Private WithEvents TextBox71 As Telerik.Reporting.TextBox
    Private WithEvents TextBox63 As Telerik.Reporting.TextBox
    Private WithEvents TextBox27 As Telerik.Reporting.TextBox
    Private WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection
    Private WithEvents Panel2 As Telerik.Reporting.Panel
    Private WithEvents Shape4 As Telerik.Reporting.Shape
    Private WithEvents Panel1 As Telerik.Reporting.Panel
    Private WithEvents Shape5 As Telerik.Reporting.Shape
    Private WithEvents txtMoradaEscola As Telerik.Reporting.TextBox
    Private WithEvents txtEmailEscola As Telerik.Reporting.TextBox
    Private WithEvents txtFaxEscola As Telerik.Reporting.TextBox
    Private WithEvents txtTelfEscola As Telerik.Reporting.TextBox
    Private WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Private WithEvents groupFooterSection2 As Telerik.Reporting.GroupFooterSection
    Private WithEvents groupToWhitePage As Telerik.Reporting.GroupHeaderSection
    Private WithEvents groupHeaderSection1 As Telerik.Reporting.GroupHeaderSection
    Private WithEvents TextBox164 As Telerik.Reporting.TextBox
    Private WithEvents TextBox66 As Telerik.Reporting.TextBox
    Private WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents txtNIF As Telerik.Reporting.TextBox
    Private WithEvents txtNISS As Telerik.Reporting.TextBox
    Private WithEvents txtValidadeBI As Telerik.Reporting.TextBox
    Private WithEvents TextBox2 As Telerik.Reporting.TextBox
    Private WithEvents TextBox15 As Telerik.Reporting.TextBox
    Private WithEvents TextBox3 As Telerik.Reporting.TextBox
    Private WithEvents TextBox40 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Plain data carrier passed to SetFormula. Its Boolean flags start False unless set, and
    ''' SetFormula may overwrite Frequenta on the caller's instance.
    ''' </summary>
    Public Class Formula

        Public Property Id As String
        Public Property TituloRelatorio As String
        Public Property AnoAnterior As String
        Public Property AnoLetivo As String
        Public Property AnoLetivoSeguinte As String
        Public Property BoletimNoTitulo As Boolean = False
        Public Property Comentario As String
        Public Property DataNascimento As String
        Public Property Email As String
        Public Property LEI As String
        Public Property LEII As String
        Public Property LocalidadeAluno As String
        Public Property MostrarDadosAnoSeguinte As Boolean = False
        Public Property Naturalidade As String
        Public Property NEE As Boolean
        Public Property NomeAluno As String
        Public Property NomePai As String
        Public Property NomeMae As String
        Public Property NumBI As String
        Public Property DataValidadeBI As String
        Public Property NISS As String
        Public Property NIF As String
        Public Property NumProcesso As String
        Public Property ResidenciaAluno As String
        Public Property TelefoneAluno As String
        Public Property TextoRodape As String
        Public Property TituloObservacoes As String
        Public Property Transitou As Boolean = False
        Public Property TurmaAnterior As String
        Public Property Frequenta As String
        Public Property Foto As Byte()
        Public Property CodigoPostal4 As String
        Public Property CodigoPostal3 As String
        Public Property ApenasDadosAlunoEE As Boolean
        Public Property Instrumento As String

    End Class

    Public Sub New()
        MyBase.New()

        ' The subreport is assigned before InitializeComponent runs, so the field already holds an
        ' instance during designer setup.
        Me.SubDisciplinaFrequenciaFacultativa1 = New Relatorios.Alunos.SubEducacaoMoralReligiosa()

        'This call is required by the Telerik Report Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        Utils.SetDadosComuns(Me)

    End Sub

    Public Sub SetFormula(ByVal form As EA100.Formula)

        ' Frequenta falls back to a verb derived from Transitou only when it is blank. For
        ' example, Transitou True with an empty Frequenta gives "Concluiu", and False gives
        ' "Frequentou". A non-empty Frequenta is kept as given. The fallback is written back into
        ' the caller's object.
        Dim transitou As String = If(form.Transitou, "Concluiu", "Frequentou")
        If form.Frequenta.NullOrEmpty Then
            form.Frequenta = transitou
        End If

        Me.txtAnoLetivoSeguinte.Value = form.AnoLetivoSeguinte
        Me.txtComentario.Value = form.Comentario
        Me.txtDataNascimento.Value = form.DataNascimento
        Me.txtEmail.Value = form.Email
        Me.txtNaturalidade.Value = form.Naturalidade
        Me.txtNomeAluno.Value = form.NomeAluno
        Me.txtNomeMae.Value = form.NomeMae
        Me.txtNomePai.Value = form.NomePai
        Me.txtNumBI.Value = form.NumBI
        Me.txtValidadeBI.Value = form.DataValidadeBI
        Me.txtNISS.Value = form.NISS
        Me.txtNIF.Value = form.NIF
        Me.txtNumProcesso.Value = form.NumProcesso
        Me.txtResidenciaAluno.Value = form.ResidenciaAluno
        Me.txtTelefoneAluno.Value = form.TelefoneAluno
        ' For example, Frequenta "Frequentou", AnoAnterior "7º" and TurmaAnterior "B" produce
        ' "Frequentou em … o <strong>7º</strong> Ano, Turma <strong>B</strong>: …". Only
        ' TurmaAnterior is passed through ToHtml, and the other values are inserted as they are.
        Me.txtTransitou.Value = "{0} em {1} o <strong>{2}</strong> Ano, Turma <strong>{3}</strong>: Língua Estrangeira I - <strong>{4}</strong> / Língua Estrangeira II - <strong>{5}</strong>".FormatWith(form.Frequenta, form.AnoLetivo, form.AnoAnterior, form.TurmaAnterior.ToHtml(), form.LEI, form.LEII)

        ' Sub Disciplina Frequencia Facultativa

        Me.SubDisciplinaFrequenciaFacultativa1.SetFormula(New SubEducacaoMoralReligiosa.Formula())

        ' Properties not copied into controls above, such as Foto, Instrumento or the postal code
        ' parts, are reachable by the report only through this binding.
        Me.DataSource = form

        ' The first array holds page, report and outer group headers and footers, and the second
        ' holds the inner group header, detail and group footers. groupToWhitePage is passed
        ' separately, and the call happens only when ApenasDadosAlunoEE is set.
        If form.ApenasDadosAlunoEE Then
            Utils.SetWhiteSpaceA4(Me, {Me.pageHeaderSection1, Me.ReportHeaderSection1, Me.groupHeaderSection, Me.groupFooterSection2, Me.pageFooterSection1},
                          {Me.groupHeaderSection1, Me.detail, Me.groupFooterSection1, Me.groupFooterSection}, Me.groupToWhitePage)
        End If

    End Sub

End Class
End Namespace

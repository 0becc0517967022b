Imports System
Imports System.ComponentModel
Imports System.Drawing
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Namespace Relatorios.Alunos.AN07
''' <summary>
''' Fills a portrait A4 attendance declaration from the values in a Construtor. All text is fixed in
''' the constructor; no data source is bound.
''' </summary>
Public Class Relatorio
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' dad must not be Nothing; every member is read through it.
    ''' </summary>
    Public Sub New(ByVal dad As Construtor)
        MyBase.New()

        'The invocation of the following method is required by the ReportDesigner
        Me.InitializeComponent()

        ' Values must be set after InitializeComponent, which assigns the placeholder texts
        ' "TextBox2" and "TextBox5" that would otherwise replace them.
        With dad
            ' Sentence order follows the order of the += statements, and each fragment carries its
            ' own leading space or comma. For example, a TiposEfeitos of "matrícula" makes the
            ' text start "Para efeitos de matrícula declara-se que ".
            txtDeclaracao.Value = "Para efeitos de " + .TiposEfeitos + " declara-se que " + .NomeAluno + ", filho de "
            txtDeclaracao.Value += .NomePai + " e de " + .NomeMae + ", nascido em " + .DataNascimentoALuno + ", portador"
            txtDeclaracao.Value += " do Bilhete de Identificação nº " + .NumeroBI + ", passado pelo Arquivo de Identificação "
            txtDeclaracao.Value += .ArquivoIdentificacaoBI + ", aos " + .DataEmissaoBI + ", sob o processo nº " + .NumProcesso
            txtDeclaracao.Value += ", frequenta no ano lectivo " + .AnoLetivo + " o curso " + .Curso + ", da Área de Formação de "
            txtDeclaracao.Value += .AreaFormacao + ", da Formação Média Técnica, em regime " + .Regime + ", na turma " + .Turma
            ' Two line breaks start the closing paragraph inside the same justified text box.
            txtDeclaracao.Value += ", com o número " + .NumeroAluno + "." + vbNewLine + vbNewLine
            ' The closing paragraph is fixed text and uses no Construtor value.
            txtDeclaracao.Value += "Por ser verdade e me ter sido solicitado, mandei passar a presente Declaração "
            txtDeclaracao.Value += "que vai por mim assinada e autenticada com o carimbo a óleo em uso nesta "
            txtDeclaracao.Value += "Escola."

            'cabecalho
            txtNomeEscola.Value = .NomeEscola
            ' Produces "place, day de month de year".
            txtData.Value = .LocalidadeEmissaoDeclaracao + ", " + .DiaEmissaoDeclaracao + " de " + .MesEmissaoDeclaracao + " de " + .AnoEmissaoDeclaracao

        End With

        ' The picture is loaded from project resources on every construction, not by the designer,
        ' and its 2 cm box scales it proportionally.
        pb_ImagemGoverno.Value = My.Resources.governo_ang


    End Sub

    Friend WithEvents detail As Telerik.Reporting.DetailSection
    
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    
    ''' <summary>
    ''' Fixed bold 14 pt title, centred in the detail section.
    ''' </summary>
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    
    Friend WithEvents pb_ImagemGoverno As Telerik.Reporting.PictureBox
    
    ''' <summary>
    ''' Two-line header text; the CR LF pair in its value splits the two lines.
    ''' </summary>
    Friend WithEvents TextBox174 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    
    ''' <summary>
    ''' Justified body text box, 16 cm wide starting at 1.5 cm, so it ends at 17.5 cm and stays
    ''' inside the 19 cm report width.
    ''' </summary>
    Friend WithEvents txtDeclaracao As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    
    ''' <summary>
    ''' Signature line under TextBox3, matching its 7.7 cm start and 9.8 cm width.
    ''' </summary>
    Friend WithEvents Shape1 As Telerik.Reporting.Shape
    
    ''' <summary>
    ''' Signature line under TextBox4, matching its 9 cm start and 7.2 cm width.
    ''' </summary>
    Friend WithEvents Shape2 As Telerik.Reporting.Shape
    
    ''' <summary>
    ''' Date line placed at 12.2 cm, between the body text ending at 11.5 cm and the first signature
    ''' block at 14 cm.
    ''' </summary>
    Friend WithEvents txtData As Telerik.Reporting.TextBox
    
    Private Sub InitializeComponent()
        Dim defaultStyleRule As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule
        Me.detail = New Telerik.Reporting.DetailSection
        Me.TextBox1 = New Telerik.Reporting.TextBox
        Me.txtDeclaracao = New Telerik.Reporting.TextBox
        Me.TextBox3 = New Telerik.Reporting.TextBox
        Me.TextBox4 = New Telerik.Reporting.TextBox
        Me.Shape1 = New Telerik.Reporting.Shape
        Me.Shape2 = New Telerik.Reporting.Shape
        Me.txtData = New Telerik.Reporting.TextBox
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection
        Me.pb_ImagemGoverno = New Telerik.Reporting.PictureBox
        Me.TextBox174 = New Telerik.Reporting.TextBox
        Me.txtNomeEscola = New Telerik.Reporting.TextBox
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(21.5!)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox1, Me.txtDeclaracao, Me.TextBox3, Me.TextBox4, Me.Shape1, Me.Shape2, Me.txtData})
        Me.detail.Name = "detail"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.3!), Telerik.Reporting.Drawing.Unit.Cm(1.5!))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.4!), Telerik.Reporting.Drawing.Unit.Cm(0.6000001!))
        Me.TextBox1.Style.Font.Bold = true
        Me.TextBox1.Style.Font.Name = "Times New Roman"
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14!)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "DECLARAÇÃO DE FREQUÊNCIA"
        '
        'txtDeclaracao
        '
        Me.txtDeclaracao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.5!), Telerik.Reporting.Drawing.Unit.Cm(4.3!))
        Me.txtDeclaracao.Name = "txtDeclaracao"
        Me.txtDeclaracao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16!), Telerik.Reporting.Drawing.Unit.Cm(7.1999993!))
        Me.txtDeclaracao.Style.Font.Name = "Times New Roman"
        Me.txtDeclaracao.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14!)
        Me.txtDeclaracao.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(2!)
        Me.txtDeclaracao.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Point(2!)
        Me.txtDeclaracao.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Justify
        Me.txtDeclaracao.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtDeclaracao.Value = "TextBox2"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.7!), Telerik.Reporting.Drawing.Unit.Cm(14.000001!))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.800001!), Telerik.Reporting.Drawing.Unit.Cm(0.59999883!))
        Me.TextBox3.Style.Font.Name = "Times New Roman"
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14!)
        Me.TextBox3.Value = "O(A) Chefe da Secretaria Pedagógica da Escola"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9!), Telerik.Reporting.Drawing.Unit.Cm(17.300001!))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.2000008!), Telerik.Reporting.Drawing.Unit.Cm(0.6000005!))
        Me.TextBox4.Style.Font.Name = "Times New Roman"
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14!)
        Me.TextBox4.Value = "O(A) Subdirector(a) Pedagógico(a)"
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.7!), Telerik.Reporting.Drawing.Unit.Cm(15.600002!))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.800001!), Telerik.Reporting.Drawing.Unit.Cm(0.13229166!))
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.999999!), Telerik.Reporting.Drawing.Unit.Cm(18.9!))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.2000017!), Telerik.Reporting.Drawing.Unit.Cm(0.1324919!))
        '
        'txtData
        '
        Me.txtData.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.5000002!), Telerik.Reporting.Drawing.Unit.Cm(12.2000027!))
        Me.txtData.Name = "txtData"
        Me.txtData.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.700001!), Telerik.Reporting.Drawing.Unit.Cm(0.6000005!))
        Me.txtData.Style.Font.Name = "Times New Roman"
        Me.txtData.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14!)
        Me.txtData.Value = "TextBox5"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(4.5!)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pb_ImagemGoverno, Me.TextBox174, Me.txtNomeEscola})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'pb_ImagemGoverno
        '
        Me.pb_ImagemGoverno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.49312496!), Telerik.Reporting.Drawing.Unit.Cm(0.49999997!))
        Me.pb_ImagemGoverno.Name = "pb_ImagemGoverno"
        Me.pb_ImagemGoverno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2!), Telerik.Reporting.Drawing.Unit.Cm(2.00000024!))
        Me.pb_ImagemGoverno.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'TextBox174
        '
        Me.TextBox174.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.69395828!), Telerik.Reporting.Drawing.Unit.Cm(2.61666656!))
        Me.TextBox174.Name = "TextBox174"
        Me.TextBox174.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.59999895!), Telerik.Reporting.Drawing.Unit.Cm(0.8997997!))
        Me.TextBox174.Style.Font.Name = "Times New Roman"
        Me.TextBox174.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11!)
        Me.TextBox174.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox174.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox174.Value = "REPÚBLICA DE ANGOLA" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MINISTÉRIO DA EDUCAÇÃO"
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0!), Telerik.Reporting.Drawing.Unit.Cm(4.0!))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0!), Telerik.Reporting.Drawing.Unit.Cm(0.39999979!))
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEscola.Value = ""
        '
        'Relatorio
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail, Me.ReportHeaderSection1})
        Me.Name = "AN07"
        Me.PageSettings.Landscape = false
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10!), Telerik.Reporting.Drawing.Unit.Mm(10!), Telerik.Reporting.Drawing.Unit.Mm(0!), Telerik.Reporting.Drawing.Unit.Mm(0!))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        defaultStyleRule.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        defaultStyleRule.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2!)
        defaultStyleRule.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2!)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {defaultStyleRule})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.0!)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit
        
    End Sub

End Class
End Namespace

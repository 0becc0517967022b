Partial Class SubP077
    Inherits Telerik.Reporting.Report

    Public Sub New()
        MyBase.New()
        'Required by the Telerik Reporting Designer
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Dim FormattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim Group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.txtDiretorTurma = New Telerik.Reporting.TextBox()
        Me.txtDiretorCurso = New Telerik.Reporting.TextBox()
        Me.txtCargo = New Telerik.Reporting.TextBox()
        Me.txtNomeCargo = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.30000030994415283R)
        Me.groupFooterSection.Name = "groupFooterSection"
        Me.groupFooterSection.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.groupFooterSection.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(1.0R)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox1, Me.TextBox2})
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.groupHeaderSection.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.groupHeaderSection.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.TextBox1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox1.Style.Color = System.Drawing.Color.Navy
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "DISCIPLINA"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.000299453735352R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.999600410461426R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.TextBox2.Style.Color = System.Drawing.Color.Navy
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "PROFESSOR"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5000001192092896R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox3, Me.TextBox4})
        Me.detail.Name = "detail"
        Me.detail.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.detail.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.detail.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = False
        FormattingRule1.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule1.Style.BackgroundColor = System.Drawing.Color.FromArgb(235, 236, 254)
        Me.TextBox3.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox3.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox3.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox3.Style.Color = System.Drawing.Color.Black
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Justify
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "= Fields.Disciplina"
        '
        'TextBox4
        '
        Me.TextBox4.CanGrow = False
        FormattingRule2.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule2.Style.BackgroundColor = System.Drawing.Color.FromArgb(235, 236, 254)
        FormattingRule2.Style.BorderColor.Left = System.Drawing.Color.Silver
        FormattingRule2.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox4.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule2})
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.000299453735352R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.999600410461426R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox4.Style.Color = System.Drawing.Color.Black
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Justify
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "= Fields.Professor"
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(SubP077.Formula)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.5R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox5, Me.TextBox6, Me.txtDiretorTurma, Me.txtDiretorCurso, Me.txtCargo, Me.txtNomeCargo})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        '
        'TextBox5
        '
        Me.TextBox5.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.80000114440918R), Telerik.Reporting.Drawing.Unit.Cm(0.5982109904289246R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.39979887008667R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox5.Style.Color = System.Drawing.Color.Navy
        Me.TextBox5.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox5.Value = "Diretor(a) de Curso:"
        '
        'TextBox6
        '
        Me.TextBox6.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.80000114440918R), Telerik.Reporting.Drawing.Unit.Cm(1.3999994993209839R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.39979887008667R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox6.Style.Color = System.Drawing.Color.Navy
        Me.TextBox6.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox6.Value = "Diretor(a) de Turma:"
        '
        'txtDiretorTurma
        '
        Me.txtDiretorTurma.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.txtDiretorTurma.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.199999809265137R), Telerik.Reporting.Drawing.Unit.Cm(1.2999995946884155R))
        Me.txtDiretorTurma.Name = "txtDiretorTurma"
        Me.txtDiretorTurma.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.399999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R))
        Me.txtDiretorTurma.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDiretorTurma.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDiretorTurma.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDiretorTurma.Value = " "
        '
        'txtDiretorCurso
        '
        Me.txtDiretorCurso.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.txtDiretorCurso.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.199999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.49999913573265076R))
        Me.txtDiretorCurso.Name = "txtDiretorCurso"
        Me.txtDiretorCurso.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.399999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R))
        Me.txtDiretorCurso.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDiretorCurso.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDiretorCurso.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDiretorCurso.Value = " "
        '
        'txtCargo
        '
        Me.txtCargo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.7000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.6010706424713135R))
        Me.txtCargo.Name = "txtCargo"
        Me.txtCargo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.708958148956299R), Telerik.Reporting.Drawing.Unit.Cm(0.7987287640571594R))
        Me.txtCargo.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtCargo.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCargo.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCargo.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCargo.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCargo.Style.Color = System.Drawing.Color.Black
        Me.txtCargo.Style.Font.Name = "Arial"
        Me.txtCargo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtCargo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCargo.Value = ""
        '
        'txtNomeCargo
        '
        Me.txtNomeCargo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.7000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(1.3999993801116943R))
        Me.txtNomeCargo.Name = "txtNomeCargo"
        Me.txtNomeCargo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.708958148956299R), Telerik.Reporting.Drawing.Unit.Cm(0.5000002980232239R))
        Me.txtNomeCargo.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNomeCargo.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNomeCargo.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNomeCargo.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNomeCargo.Style.Color = System.Drawing.Color.Gray
        Me.txtNomeCargo.Style.Font.Name = "Arial"
        Me.txtNomeCargo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtNomeCargo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeCargo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.txtNomeCargo.Value = ""
        '
        'SubP077
        '
        Me.DataSource = Me.ObjectDataSource1
        Group1.GroupFooter = Me.groupFooterSection
        Group1.GroupHeader = Me.groupHeaderSection
        Group1.Name = "group"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Group1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.detail, Me.ReportFooterSection1})
        Me.Name = "RelatorioParametroAvaliacao"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection
    Private WithEvents TextBox3 As Telerik.Reporting.TextBox
    Private WithEvents TextBox4 As Telerik.Reporting.TextBox
    Private WithEvents TextBox1 As Telerik.Reporting.TextBox
    Private WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents txtDiretorTurma As Telerik.Reporting.TextBox
    Friend WithEvents txtDiretorCurso As Telerik.Reporting.TextBox
    Private WithEvents txtCargo As Telerik.Reporting.TextBox
    Private WithEvents txtNomeCargo As Telerik.Reporting.TextBox
End Class

Namespace Relatorios.Alunos.EB184
Partial Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart20()
        Dim group As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group2 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group3 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group13 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group15 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim styleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        '
        'TextBox11
        '
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.Value = "Natural de"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.7727082967758179R), Telerik.Reporting.Drawing.Unit.Cm(2.1468758583068848R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2671875953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox10.Style.Color = System.Drawing.Color.Navy
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.Style.Visible = true
        Me.TextBox10.Value = "Nome"
        '
        'Panel2
        '
        Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox8, Me.TextBox9})
        Me.Panel2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.1468758583068848R))
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.600000023841858R), Telerik.Reporting.Drawing.Unit.Cm(1.6999995708465576R))
        Me.Panel2.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.Panel2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox8
        '
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5998997688293457R), Telerik.Reporting.Drawing.Unit.Cm(0.7998994588851929R))
        Me.TextBox8.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox8.Style.Color = System.Drawing.Color.White
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.Value = "Número Proc."
        '
        'TextBox9
        '
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.0590276718139648R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5998997688293457R), Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R))
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.Value = "= Fields.NumProcesso"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.247292399406433R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161R))
        Me.TextBox7.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox7.Style.Color = System.Drawing.Color.White
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.Value = "IDENTIFICAÇÃO DO ALUNO"
        '
        'Panel1
        '
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox4})
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.26833418011665344R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19R), Telerik.Reporting.Drawing.Unit.Cm(0.7173989415168762R))
        Me.Panel1.Style.BackgroundColor = System.Drawing.Color.Navy
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.64698314666748R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.299899101257324R), Telerik.Reporting.Drawing.Unit.Cm(0.6996997594833374R))
        Me.TextBox4.Style.Color = System.Drawing.Color.White
        Me.TextBox4.Style.Font.Bold = true
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "REGISTO BIOGRÁFICO DO ALUNO"
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(4.152649879455566R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox522, Me.TextBox523, Me.TextBox524})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        '
        'TextBox522
        '
        Me.TextBox522.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.8641030788421631R))
        Me.TextBox522.Name = "TextBox522"
        Me.TextBox522.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3997995853424072R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        Me.TextBox522.Style.Color = System.Drawing.Color.Gray
        Me.TextBox522.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox522.Value = "Observações:"
        '
        'TextBox523
        '
        Me.TextBox523.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.2657883167266846R))
        Me.TextBox523.Name = "TextBox523"
        Me.TextBox523.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.99989891052246R), Telerik.Reporting.Drawing.Unit.Cm(1.440773844718933R))
        Me.TextBox523.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox523.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox523.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox523.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox523.Value = "= Fields.Observacoes"
        '
        'TextBox524
        '
        Me.TextBox524.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(3.464104652404785R))
        Me.TextBox524.Name = "TextBox524"
        Me.TextBox524.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.12916374206543R), Telerik.Reporting.Drawing.Unit.Cm(0.6885454058647156R))
        Me.TextBox524.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox524.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox524.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox524.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox524.Value = "= Fields.CargoServicosAdministrativos"
        '
        'ObjectDataSource2
        '
        Me.ObjectDataSource2.DataSource = GetType(Formula)
        Me.ObjectDataSource2.Name = "ObjectDataSource2"
        '
        'Relatorio
        '
        Me.DataSource = Me.ObjectDataSource2
        group.GroupFooter = Me.groupFooterSection
        group.GroupHeader = Me.PrimeiroCiclo
        group.Name = "group"
        group1.GroupFooter = Me.groupFooterSection1
        group1.GroupHeader = Me.SegundoCiclo
        group1.Name = "group1"
        group2.GroupFooter = Me.groupFooterSection2
        group2.GroupHeader = Me.TerceiroCiclo
        group2.Name = "group2"
        group3.GroupFooter = Me.groupFooterSection3
        group3.GroupHeader = Me.Secundario
        group3.Name = "group3"
        group13.GroupFooter = Me.groupFooterSection4
        group13.GroupHeader = Me.CEF
        group13.Name = "group13"
        group15.GroupFooter = Me.groupFooterSection5
        group15.GroupHeader = Me.Vocacional
        group15.Name = "group15"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group, group1, group2, group3, group13, group15})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PrimeiroCiclo, Me.groupFooterSection, Me.SegundoCiclo, Me.groupFooterSection1, Me.TerceiroCiclo, Me.groupFooterSection2, Me.Secundario, Me.groupFooterSection3, Me.CEF, Me.groupFooterSection4, Me.Vocacional, Me.groupFooterSection5, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportHeaderSection1, Me.ReportFooterSection1})
        Me.Name = "EB184"
        Me.PageSettings.Landscape = false
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(10R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        styleRule2.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2R)
        styleRule2.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule2})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
End Namespace

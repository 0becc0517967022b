Namespace Relatorios.Alunos.EB203_FaltasPorMotivo
Partial Public Class Relatorio_Alunos
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart7()
        Dim group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim styleRule4 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.30000004172325134R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8099999427795410R), Telerik.Reporting.Drawing.Unit.Cm(1.46000003814697270R))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.489999771118164R), Telerik.Reporting.Drawing.Unit.Cm(0.30000004172325134R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8099999427795410R), Telerik.Reporting.Drawing.Unit.Cm(1.46000003814697270R))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'Panel1
        '
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTurma, Me.lblTurma, Me.txtAnoLectivoEDatas})
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0001000221527647227R), Telerik.Reporting.Drawing.Unit.Cm(3.5999999046325684R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.6997013092041R), Telerik.Reporting.Drawing.Unit.Cm(0.60000032186508179R))
        '
        'txtTurma
        '
        Me.txtTurma.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.000300645828247R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtTurma.Name = "txtTurma"
        Me.txtTurma.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.999599456787109R), Telerik.Reporting.Drawing.Unit.Cm(0.60000032186508179R))
        Me.txtTurma.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtTurma.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTurma.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtTurma.Style.Color = System.Drawing.Color.Black
        Me.txtTurma.Style.Font.Bold = False
        Me.txtTurma.Style.Font.Name = "Arial"
        Me.txtTurma.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTurma.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTurma.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTurma.Value = ""
        '
        'lblTurma
        '
        Me.lblTurma.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0001000221527647227R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.lblTurma.Name = "lblTurma"
        Me.lblTurma.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.60000032186508179R))
        Me.lblTurma.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.lblTurma.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.lblTurma.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.lblTurma.Style.Color = System.Drawing.Color.White
        Me.lblTurma.Style.Font.Bold = False
        Me.lblTurma.Style.Font.Name = "Arial"
        Me.lblTurma.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.lblTurma.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.lblTurma.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblTurma.Value = "Turma"
        '
        'txtAnoLectivoEDatas
        '
        Me.txtAnoLectivoEDatas.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtAnoLectivoEDatas.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.271003723144531R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtAnoLectivoEDatas.Name = "txtAnoLectivoEDatas"
        Me.txtAnoLectivoEDatas.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.4286980628967285R), Telerik.Reporting.Drawing.Unit.Cm(0.60000032186508179R))
        Me.txtAnoLectivoEDatas.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtAnoLectivoEDatas.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAnoLectivoEDatas.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtAnoLectivoEDatas.Style.Color = System.Drawing.Color.Navy
        Me.txtAnoLectivoEDatas.Style.Font.Bold = False
        Me.txtAnoLectivoEDatas.Style.Font.Name = "Arial"
        Me.txtAnoLectivoEDatas.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAnoLectivoEDatas.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAnoLectivoEDatas.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAnoLectivoEDatas.Value = ""
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.detail.KeepTogether = True
        Me.detail.Name = "detail"
        Me.detail.PageBreak = Telerik.Reporting.PageBreak.None
        Me.detail.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.detail.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.detail.Style.Visible = False
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.550000548362732R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtMoradaEscola, Me.txtIDRelatorio, Me.txtFaxEscola, Me.txtTelfEscola, Me.txtEmailEscola, Me.TextBox19, Me.TextBox30, Me.Shape3})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageFooterSection1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.pageFooterSection1.Style.Visible = True
        '
        'txtMoradaEscola
        '
        Me.txtMoradaEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Left
        Me.txtMoradaEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.000200271606445R), Telerik.Reporting.Drawing.Unit.Cm(0.15000039339065552R))
        Me.txtMoradaEscola.Name = "txtMoradaEscola"
        Me.txtMoradaEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.620521545410156R), Telerik.Reporting.Drawing.Unit.Cm(0.59979939460754395R))
        Me.txtMoradaEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtMoradaEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtMoradaEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMoradaEscola.Value = ""
        '
        'txtIDRelatorio
        '
        Me.txtIDRelatorio.Anchoring = Telerik.Reporting.AnchoringStyles.Left
        Me.txtIDRelatorio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.15000039339065552R))
        Me.txtIDRelatorio.Name = "txtIDRelatorio"
        Me.txtIDRelatorio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(40.0R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtIDRelatorio.Style.Color = System.Drawing.Color.Gray
        Me.txtIDRelatorio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtIDRelatorio.Value = ""
        '
        'txtFaxEscola
        '
        Me.txtFaxEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Left
        Me.txtFaxEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.620922088623047R), Telerik.Reporting.Drawing.Unit.Cm(0.55874246358871460R))
        Me.txtFaxEscola.Name = "txtFaxEscola"
        Me.txtFaxEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(40.791805267333984R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtFaxEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtFaxEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFaxEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFaxEscola.Value = ""
        '
        'txtTelfEscola
        '
        Me.txtTelfEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Left
        Me.txtTelfEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.620922088623047R), Telerik.Reporting.Drawing.Unit.Cm(0.15000039339065552R))
        Me.txtTelfEscola.Name = "txtTelfEscola"
        Me.txtTelfEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(40.791790008544922R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtTelfEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtTelfEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTelfEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTelfEscola.Value = ""
        '
        'txtEmailEscola
        '
        Me.txtEmailEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Left
        Me.txtEmailEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.420924186706543R), Telerik.Reporting.Drawing.Unit.Cm(0.95894211530685425R))
        Me.txtEmailEscola.Name = "txtEmailEscola"
        Me.txtEmailEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(152.79176330566406R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtEmailEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtEmailEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtEmailEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtEmailEscola.Value = ""
        '
        'TextBox19
        '
        Me.TextBox19.Format = "{0:d}"
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.85000115633010864R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4810495376586914R), Telerik.Reporting.Drawing.Unit.Cm(0.40000021457672119R))
        Me.TextBox19.Style.Color = System.Drawing.Color.Gray
        Me.TextBox19.Style.Font.Bold = False
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.Value = "Impresso em:"
        '
        'TextBox30
        '
        Me.TextBox30.Format = "{0:d}"
        Me.TextBox30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.4812498092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.85000115633010864R))
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.7187504768371582R), Telerik.Reporting.Drawing.Unit.Cm(0.40000021457672119R))
        Me.TextBox30.Style.Color = System.Drawing.Color.Gray
        Me.TextBox30.Style.Font.Bold = False
        Me.TextBox30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox30.Value = "= Now()"
        '
        'Shape3
        '
        Me.Shape3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00019997701747342944R), Telerik.Reporting.Drawing.Unit.Cm(0.017508620396256447R))
        Me.Shape3.Name = "Shape3"
        Me.Shape3.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.699899673461914R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape3.Style.Color = System.Drawing.Color.DarkGray
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(Relatorio_Alunos.Source)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'Relatorio_Alunos
        '
        Me.DataSource = Me.ObjectDataSource1
        group1.GroupFooter = Me.GroupFooterSection1
        group1.GroupHeader = Me.GroupHeaderSection1
        group1.GroupKeepTogether = Telerik.Reporting.GroupKeepTogether.FirstDetail
        group1.Name = "Group1"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.GroupHeaderSection1, Me.GroupFooterSection1, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "RelatorioEB203"
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        styleRule4.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule4.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule4.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule4})
        Me.Width = Telerik.Reporting.Drawing.Unit.Mm(277.2117919921875R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
End Namespace

Namespace Relatorios.Alunos.EB092
    Partial Class Relatorio
        Inherits Telerik.Reporting.Report
        Private Sub InitializeComponent()
            Dim formattingRule5 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
            Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
            Me.TextBox4 = New Telerik.Reporting.TextBox()
            Me.TextBox8 = New Telerik.Reporting.TextBox()
            Me.TextBox13 = New Telerik.Reporting.TextBox()
            Me.TextBox14 = New Telerik.Reporting.TextBox()
            Me.TextBox21 = New Telerik.Reporting.TextBox()
            Me.TextBox22 = New Telerik.Reporting.TextBox()
            Me.TextBox29 = New Telerik.Reporting.TextBox()
            Me.TextBox30 = New Telerik.Reporting.TextBox()
            Me.TextBox65 = New Telerik.Reporting.TextBox()
            Me.TextBox66 = New Telerik.Reporting.TextBox()
            Me.TextBox67 = New Telerik.Reporting.TextBox()
            Me.TextBox68 = New Telerik.Reporting.TextBox()
            Me.TextBox69 = New Telerik.Reporting.TextBox()
            Me.TextBox70 = New Telerik.Reporting.TextBox()
            Me.TextBox71 = New Telerik.Reporting.TextBox()
            Me.TextBox72 = New Telerik.Reporting.TextBox()
            Me.TextBox73 = New Telerik.Reporting.TextBox()
            Me.TextBox74 = New Telerik.Reporting.TextBox()
            Me.TextBox75 = New Telerik.Reporting.TextBox()
            Me.TextBox76 = New Telerik.Reporting.TextBox()
            Me.TextBox77 = New Telerik.Reporting.TextBox()
            Me.TextBox78 = New Telerik.Reporting.TextBox()
            Me.TextBox79 = New Telerik.Reporting.TextBox()
            Me.TextBox80 = New Telerik.Reporting.TextBox()
            Me.TextBox81 = New Telerik.Reporting.TextBox()
            Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
            Me.TextBox37 = New Telerik.Reporting.TextBox()
            Me.TextBox36 = New Telerik.Reporting.TextBox()
            Me.TextBox35 = New Telerik.Reporting.TextBox()
            Me.TextBox34 = New Telerik.Reporting.TextBox()
            Me.TextBox33 = New Telerik.Reporting.TextBox()
            Me.TextBox32 = New Telerik.Reporting.TextBox()
            Me.TextBox31 = New Telerik.Reporting.TextBox()
            Me.txtCabMes5 = New Telerik.Reporting.TextBox()
            Me.txtCabMes7 = New Telerik.Reporting.TextBox()
            Me.TextBox28 = New Telerik.Reporting.TextBox()
            Me.TextBox27 = New Telerik.Reporting.TextBox()
            Me.TextBox26 = New Telerik.Reporting.TextBox()
            Me.TextBox25 = New Telerik.Reporting.TextBox()
            Me.TextBox24 = New Telerik.Reporting.TextBox()
            Me.TextBox23 = New Telerik.Reporting.TextBox()
            Me.txtCabMes6 = New Telerik.Reporting.TextBox()
            Me.txtCabMes3 = New Telerik.Reporting.TextBox()
            Me.TextBox20 = New Telerik.Reporting.TextBox()
            Me.TextBox19 = New Telerik.Reporting.TextBox()
            Me.TextBox18 = New Telerik.Reporting.TextBox()
            Me.TextBox17 = New Telerik.Reporting.TextBox()
            Me.TextBox16 = New Telerik.Reporting.TextBox()
            Me.TextBox15 = New Telerik.Reporting.TextBox()
            Me.txtCabMes4 = New Telerik.Reporting.TextBox()
            Me.txtCabMes2 = New Telerik.Reporting.TextBox()
            Me.TextBox12 = New Telerik.Reporting.TextBox()
            Me.TextBox11 = New Telerik.Reporting.TextBox()
            Me.TextBox10 = New Telerik.Reporting.TextBox()
            Me.TextBox9 = New Telerik.Reporting.TextBox()
            Me.TextBox7 = New Telerik.Reporting.TextBox()
            Me.TextBox6 = New Telerik.Reporting.TextBox()
            Me.txtCabMes1 = New Telerik.Reporting.TextBox()
            Me.TextBox3 = New Telerik.Reporting.TextBox()
            Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
            Me.txtNomeEscola = New Telerik.Reporting.TextBox()
            Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
            Me.TextBox2 = New Telerik.Reporting.TextBox()
            Me.detail = New Telerik.Reporting.DetailSection()
            Me.TextBox38 = New Telerik.Reporting.TextBox()
            Me.TextBox39 = New Telerik.Reporting.TextBox()
            Me.TextBox40 = New Telerik.Reporting.TextBox()
            Me.TextBox41 = New Telerik.Reporting.TextBox()
            Me.TextBox42 = New Telerik.Reporting.TextBox()
            Me.TextBox43 = New Telerik.Reporting.TextBox()
            Me.TextBox44 = New Telerik.Reporting.TextBox()
            Me.TextBox45 = New Telerik.Reporting.TextBox()
            Me.TextBox46 = New Telerik.Reporting.TextBox()
            Me.TextBox47 = New Telerik.Reporting.TextBox()
            Me.TextBox48 = New Telerik.Reporting.TextBox()
            Me.TextBox49 = New Telerik.Reporting.TextBox()
            Me.TextBox50 = New Telerik.Reporting.TextBox()
            Me.TextBox51 = New Telerik.Reporting.TextBox()
            Me.TextBox52 = New Telerik.Reporting.TextBox()
            Me.TextBox53 = New Telerik.Reporting.TextBox()
            Me.TextBox54 = New Telerik.Reporting.TextBox()
            Me.TextBox55 = New Telerik.Reporting.TextBox()
            Me.TextBox56 = New Telerik.Reporting.TextBox()
            Me.TextBox57 = New Telerik.Reporting.TextBox()
            Me.TextBox58 = New Telerik.Reporting.TextBox()
            Me.TextBox59 = New Telerik.Reporting.TextBox()
            Me.TextBox60 = New Telerik.Reporting.TextBox()
            Me.TextBox61 = New Telerik.Reporting.TextBox()
            Me.TextBox62 = New Telerik.Reporting.TextBox()
            Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
            Me.TextBox96 = New Telerik.Reporting.TextBox()
            Me.txtMoradaEscola = New Telerik.Reporting.TextBox()
            Me.pbImagemRodape = New Telerik.Reporting.PictureBox()
            Me.txtIdRelatorio = New Telerik.Reporting.TextBox()
            Me.txtFaxEscola = New Telerik.Reporting.TextBox()
            Me.txtTelfEscola = New Telerik.Reporting.TextBox()
            Me.txtEmailEscola = New Telerik.Reporting.TextBox()
            Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
            Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
            Me.TextBox1 = New Telerik.Reporting.TextBox()
            Me.TextBox5 = New Telerik.Reporting.TextBox()
            Me.TextBox63 = New Telerik.Reporting.TextBox()
            Me.TextBox64 = New Telerik.Reporting.TextBox()
            CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
            '
            'groupFooterSection
            '
            Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.79969924688339233R)
            Me.groupFooterSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox4, Me.TextBox8, Me.TextBox13, Me.TextBox14, Me.TextBox21, Me.TextBox22, Me.TextBox29, Me.TextBox30, Me.TextBox65, Me.TextBox66, Me.TextBox67, Me.TextBox68, Me.TextBox69, Me.TextBox70, Me.TextBox71, Me.TextBox72, Me.TextBox73, Me.TextBox74, Me.TextBox75, Me.TextBox76, Me.TextBox77, Me.TextBox78, Me.TextBox79, Me.TextBox80, Me.TextBox81})
            Me.groupFooterSection.Name = "groupFooterSection"
            Me.groupFooterSection.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.groupFooterSection.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            formattingRule5.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
            formattingRule5.Style.Color = System.Drawing.Color.Navy
            '
            'TextBox4
            '
            Me.TextBox4.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
            Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.4931249618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.199699267745018R))
            Me.TextBox4.Name = "TextBox4"
            Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8033326268196106R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
            Me.TextBox4.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.TextBox4.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox4.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox4.Style.Color = System.Drawing.Color.Black
            Me.TextBox4.Style.Font.Bold = False
            Me.TextBox4.Style.Font.Name = "Tahoma"
            Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
            Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox4.Value = "= SUM(Fields.T1)"
            '
            'TextBox8
            '
            Me.TextBox8.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
            Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.303532600402832R), Telerik.Reporting.Drawing.Unit.Cm(0.199699267745018R))
            Me.TextBox8.Name = "TextBox8"
            Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.793549656867981R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
            Me.TextBox8.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.TextBox8.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox8.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox8.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox8.Style.Color = System.Drawing.Color.Black
            Me.TextBox8.Style.Font.Bold = False
            Me.TextBox8.Style.Font.Name = "Tahoma"
            Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
            Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox8.Value = "= SUM(Fields.H1)"
            '
            'TextBox13
            '
            Me.TextBox13.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
            Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.097282409667969R), Telerik.Reporting.Drawing.Unit.Cm(0.199699267745018R))
            Me.TextBox13.Name = "TextBox13"
            Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7956432700157166R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
            Me.TextBox13.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.TextBox13.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox13.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox13.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox13.Style.Color = System.Drawing.Color.Black
            Me.TextBox13.Style.Font.Bold = False
            Me.TextBox13.Style.Font.Name = "Tahoma"
            Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
            Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox13.Value = "= SUM(Fields.D1)"
            '
            'TextBox14
            '
            Me.TextBox14.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
            Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.494782447814941R), Telerik.Reporting.Drawing.Unit.Cm(0.199699267745018R))
            Me.TextBox14.Name = "TextBox14"
            Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7871002554893494R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
            Me.TextBox14.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.TextBox14.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox14.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox14.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox14.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox14.Style.Color = System.Drawing.Color.Black
            Me.TextBox14.Style.Font.Bold = False
            Me.TextBox14.Style.Font.Name = "Tahoma"
            Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
            Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox14.Value = "= SUM(Fields.D2)"
            '
            'TextBox21
            '
            Me.TextBox21.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
            Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.694582939147949R), Telerik.Reporting.Drawing.Unit.Cm(0.199699267745018R))
            Me.TextBox21.Name = "TextBox21"
            Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8000000715255737R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
            Me.TextBox21.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.TextBox21.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox21.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox21.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox21.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox21.Style.Color = System.Drawing.Color.Black
            Me.TextBox21.Style.Font.Bold = False
            Me.TextBox21.Style.Font.Name = "Tahoma"
            Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
            Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox21.Value = "= SUM(Fields.H2)"
            '
            'TextBox22
            '
            Me.TextBox22.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
            Me.TextBox22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.90000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.199699267745018R))
            Me.TextBox22.Name = "TextBox22"
            Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7743725776672363R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
            Me.TextBox22.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.TextBox22.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox22.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox22.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox22.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox22.Style.Color = System.Drawing.Color.Black
            Me.TextBox22.Style.Font.Bold = False
            Me.TextBox22.Style.Font.Name = "Tahoma"
            Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
            Me.TextBox22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox22.Value = "= SUM(Fields.T2)"
            '
            'TextBox29
            '
            Me.TextBox29.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
            Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.706449508666992R), Telerik.Reporting.Drawing.Unit.Cm(0.199699267745018R))
            Me.TextBox29.Name = "TextBox29"
            Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.820000946521759R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
            Me.TextBox29.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.TextBox29.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox29.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox29.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox29.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox29.Style.Color = System.Drawing.Color.Black
            Me.TextBox29.Style.Font.Bold = False
            Me.TextBox29.Style.Font.Name = "Tahoma"
            Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
            Me.TextBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox29.Value = "= SUM(Fields.T4)"
            '
            'TextBox30
            '
            Me.TextBox30.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
            Me.TextBox30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.526657104492188R), Telerik.Reporting.Drawing.Unit.Cm(0.199699267745018R))
            Me.TextBox30.Name = "TextBox30"
            Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7871124744415283R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
            Me.TextBox30.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.TextBox30.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox30.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox30.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox30.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox30.Style.Color = System.Drawing.Color.Black
            Me.TextBox30.Style.Font.Bold = False
            Me.TextBox30.Style.Font.Name = "Tahoma"
            Me.TextBox30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
            Me.TextBox30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox30.Value = "= SUM(Fields.H4)"
            '
            'TextBox65
            '
            Me.TextBox65.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
            Me.TextBox65.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.320407867431641R), Telerik.Reporting.Drawing.Unit.Cm(0.199699267745018R))
            Me.TextBox65.Name = "TextBox65"
            Me.TextBox65.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7897815108299255R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
            Me.TextBox65.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.TextBox65.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox65.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox65.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox65.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox65.Style.Color = System.Drawing.Color.Black
            Me.TextBox65.Style.Font.Bold = False
            Me.TextBox65.Style.Font.Name = "Tahoma"
            Me.TextBox65.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
            Me.TextBox65.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox65.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox65.Value = "= SUM(Fields.D4)"
            '
            'TextBox66
            '
            Me.TextBox66.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
            Me.TextBox66.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.896041870117188R), Telerik.Reporting.Drawing.Unit.Cm(0.199699267745018R))
            Me.TextBox66.Name = "TextBox66"
            Me.TextBox66.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8102125525474548R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
            Me.TextBox66.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.TextBox66.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox66.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox66.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox66.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox66.Style.Color = System.Drawing.Color.Black
            Me.TextBox66.Style.Font.Bold = False
            Me.TextBox66.Style.Font.Name = "Tahoma"
            Me.TextBox66.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
            Me.TextBox66.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox66.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox66.Value = "= SUM(Fields.D3)"
            '
            'TextBox67
            '
            Me.TextBox67.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
            Me.TextBox67.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.092491149902344R), Telerik.Reporting.Drawing.Unit.Cm(0.199699267745018R))
            Me.TextBox67.Name = "TextBox67"
            Me.TextBox67.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8033496737480164R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
            Me.TextBox67.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.TextBox67.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox67.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox67.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox67.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox67.Style.Color = System.Drawing.Color.Black
            Me.TextBox67.Style.Font.Bold = False
            Me.TextBox67.Style.Font.Name = "Tahoma"
            Me.TextBox67.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
            Me.TextBox67.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox67.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox67.Value = "= SUM(Fields.H3)"
            '
            'TextBox68
            '
            Me.TextBox68.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
            Me.TextBox68.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.282082557678223R), Telerik.Reporting.Drawing.Unit.Cm(0.199699267745018R))
            Me.TextBox68.Name = "TextBox68"
            Me.TextBox68.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8004080653190613R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
            Me.TextBox68.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.TextBox68.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox68.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox68.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox68.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox68.Style.Color = System.Drawing.Color.Black
            Me.TextBox68.Style.Font.Bold = False
            Me.TextBox68.Style.Font.Name = "Tahoma"
            Me.TextBox68.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
            Me.TextBox68.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox68.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox68.Value = "= SUM(Fields.T3)"
            '
            'TextBox69
            '
            Me.TextBox69.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
            Me.TextBox69.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.495407104492188R), Telerik.Reporting.Drawing.Unit.Cm(0.199699267745018R))
            Me.TextBox69.Name = "TextBox69"
            Me.TextBox69.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8044048547744751R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
            Me.TextBox69.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.TextBox69.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox69.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox69.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox69.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox69.Style.Color = System.Drawing.Color.Black
            Me.TextBox69.Style.Font.Bold = False
            Me.TextBox69.Style.Font.Name = "Tahoma"
            Me.TextBox69.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
            Me.TextBox69.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox69.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox69.Value = "= SUM(Fields.T6)"
            '
            'TextBox70
            '
            Me.TextBox70.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
            Me.TextBox70.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.300012588500977R), Telerik.Reporting.Drawing.Unit.Cm(0.199699267745018R))
            Me.TextBox70.Name = "TextBox70"
            Me.TextBox70.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7989453077316284R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
            Me.TextBox70.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.TextBox70.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox70.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox70.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox70.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox70.Style.Color = System.Drawing.Color.Black
            Me.TextBox70.Style.Font.Bold = False
            Me.TextBox70.Style.Font.Name = "Tahoma"
            Me.TextBox70.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
            Me.TextBox70.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox70.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox70.Value = "= SUM(Fields.H6)"
            '
            'TextBox71
            '
            Me.TextBox71.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
            Me.TextBox71.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.099159240722656R), Telerik.Reporting.Drawing.Unit.Cm(0.199699267745018R))
            Me.TextBox71.Name = "TextBox71"
            Me.TextBox71.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7871018648147583R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
            Me.TextBox71.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.TextBox71.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox71.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox71.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox71.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox71.Style.Color = System.Drawing.Color.Black
            Me.TextBox71.Style.Font.Bold = False
            Me.TextBox71.Style.Font.Name = "Tahoma"
            Me.TextBox71.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
            Me.TextBox71.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox71.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox71.Value = "= SUM(Fields.D6)"
            '
            'TextBox72
            '
            Me.TextBox72.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
            Me.TextBox72.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.517072677612305R), Telerik.Reporting.Drawing.Unit.Cm(0.199699267745018R))
            Me.TextBox72.Name = "TextBox72"
            Me.TextBox72.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7614741325378418R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
            Me.TextBox72.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.TextBox72.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox72.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox72.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox72.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox72.Style.Color = System.Drawing.Color.Black
            Me.TextBox72.Style.Font.Bold = False
            Me.TextBox72.Style.Font.Name = "Tahoma"
            Me.TextBox72.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
            Me.TextBox72.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox72.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox72.Value = "= SUM(Fields.D7)"
            '
            'TextBox73
            '
            Me.TextBox73.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
            Me.TextBox73.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.696865081787109R), Telerik.Reporting.Drawing.Unit.Cm(0.199699267745018R))
            Me.TextBox73.Name = "TextBox73"
            Me.TextBox73.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8200104236602783R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
            Me.TextBox73.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.TextBox73.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox73.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox73.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox73.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox73.Style.Color = System.Drawing.Color.Black
            Me.TextBox73.Style.Font.Bold = False
            Me.TextBox73.Style.Font.Name = "Tahoma"
            Me.TextBox73.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
            Me.TextBox73.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox73.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox73.Value = "= SUM(Fields.H7)"
            '
            'TextBox74
            '
            Me.TextBox74.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
            Me.TextBox74.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.886457443237305R), Telerik.Reporting.Drawing.Unit.Cm(0.199699267745018R))
            Me.TextBox74.Name = "TextBox74"
            Me.TextBox74.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7901976108551025R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
            Me.TextBox74.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.TextBox74.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox74.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox74.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox74.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox74.Style.Color = System.Drawing.Color.Black
            Me.TextBox74.Style.Font.Bold = False
            Me.TextBox74.Style.Font.Name = "Tahoma"
            Me.TextBox74.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
            Me.TextBox74.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox74.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox74.Value = "= SUM(Fields.T7)"
            '
            'TextBox75
            '
            Me.TextBox75.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
            Me.TextBox75.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.11415672302246R), Telerik.Reporting.Drawing.Unit.Cm(0.199699267745018R))
            Me.TextBox75.Name = "TextBox75"
            Me.TextBox75.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8148090839385986R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
            Me.TextBox75.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.TextBox75.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox75.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox75.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox75.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox75.Style.Color = System.Drawing.Color.Black
            Me.TextBox75.Style.Font.Bold = False
            Me.TextBox75.Style.Font.Name = "Tahoma"
            Me.TextBox75.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
            Me.TextBox75.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox75.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox75.Value = "= SUM(Fields.T5)"
            '
            'TextBox76
            '
            Me.TextBox76.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
            Me.TextBox76.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.934364318847656R), Telerik.Reporting.Drawing.Unit.Cm(0.199699267745018R))
            Me.TextBox76.Name = "TextBox76"
            Me.TextBox76.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7829423546791077R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
            Me.TextBox76.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.TextBox76.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox76.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox76.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox76.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox76.Style.Color = System.Drawing.Color.Black
            Me.TextBox76.Style.Font.Bold = False
            Me.TextBox76.Style.Font.Name = "Tahoma"
            Me.TextBox76.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
            Me.TextBox76.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox76.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox76.Value = "= SUM(Fields.H5)"
            '
            'TextBox77
            '
            Me.TextBox77.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
            Me.TextBox77.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.719161987304688R), Telerik.Reporting.Drawing.Unit.Cm(0.199699267745018R))
            Me.TextBox77.Name = "TextBox77"
            Me.TextBox77.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7683374285697937R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
            Me.TextBox77.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.TextBox77.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox77.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox77.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox77.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox77.Style.Color = System.Drawing.Color.Black
            Me.TextBox77.Style.Font.Bold = False
            Me.TextBox77.Style.Font.Name = "Tahoma"
            Me.TextBox77.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
            Me.TextBox77.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox77.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox77.Value = "= SUM(Fields.D5)"
            '
            'TextBox78
            '
            Me.TextBox78.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
            Me.TextBox78.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.284364700317383R), Telerik.Reporting.Drawing.Unit.Cm(0.199699267745018R))
            Me.TextBox78.Name = "TextBox78"
            Me.TextBox78.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8156428933143616R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
            Me.TextBox78.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.TextBox78.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox78.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox78.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox78.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox78.Style.Color = System.Drawing.Color.Black
            Me.TextBox78.Style.Font.Bold = False
            Me.TextBox78.Style.Font.Name = "Tahoma"
            Me.TextBox78.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
            Me.TextBox78.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox78.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox78.Value = "= SUM(Fields.TTotal)"
            '
            'TextBox79
            '
            Me.TextBox79.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
            Me.TextBox79.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(26.104572296142578R), Telerik.Reporting.Drawing.Unit.Cm(0.199699267745018R))
            Me.TextBox79.Name = "TextBox79"
            Me.TextBox79.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8033496737480164R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
            Me.TextBox79.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.TextBox79.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox79.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox79.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox79.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox79.Style.Color = System.Drawing.Color.Black
            Me.TextBox79.Style.Font.Bold = False
            Me.TextBox79.Style.Font.Name = "Tahoma"
            Me.TextBox79.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
            Me.TextBox79.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox79.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox79.Value = "= SUM(Fields.HTotal)"
            '
            'TextBox80
            '
            Me.TextBox80.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
            InitializeComponentPart2()
            InitializeComponentPart3()
            InitializeComponentPart4()
            InitializeComponentPart5()
        End Sub
    End Class
End Namespace

Partial Public Class P14
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart7()
        Dim FormattingRule40 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule41 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule42 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule43 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule44 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule45 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule46 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule47 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule48 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule49 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule50 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule51 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule52 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule53 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule54 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule55 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule56 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule57 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule58 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule59 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule60 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule61 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule62 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule63 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule64 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule65 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule66 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Me.TextBox45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox45.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox45.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox45.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox45.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox45.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox45.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox45.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox45.Value = "= VerificaValor(Fields.Campo45)"
        FormattingRule40.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule40.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        FormattingRule41.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComFaltaCampo46", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule41.Style.Color = System.Drawing.Color.Red
        Me.TextBox46.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule40, FormattingRule41})
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox46.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox46.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox46.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox46.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox46.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox46.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox46.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox46.Value = "= VerificaValor(Fields.Campo46)"
        FormattingRule42.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule42.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        FormattingRule43.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComFaltaCampo47", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule43.Style.Color = System.Drawing.Color.Red
        Me.TextBox47.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule42, FormattingRule43})
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox47.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox47.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox47.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox47.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox47.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox47.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox47.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox47.Value = "= VerificaValor(Fields.Campo47)"
        FormattingRule44.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule44.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        FormattingRule45.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComFaltaCampo48", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule45.Style.Color = System.Drawing.Color.Red
        Me.TextBox48.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule44, FormattingRule45})
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox48.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox48.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox48.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox48.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox48.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox48.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox48.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox48.Value = "= VerificaValor(Fields.Campo48)"
        FormattingRule46.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule46.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        FormattingRule47.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComFaltaCampo4", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule47.Style.Color = System.Drawing.Color.Red
        Me.TextBox1.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule46, FormattingRule47})
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "= VerificaValor(Fields.Campo4)"
        FormattingRule48.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule48.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        FormattingRule49.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComFaltaCampo5", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule49.Style.Color = System.Drawing.Color.Red
        Me.TextBox2.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule48, FormattingRule49})
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "= VerificaValor(Fields.Campo5)"
        FormattingRule50.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule50.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        FormattingRule51.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComFaltaCampo3", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule51.Style.Color = System.Drawing.Color.Red
        Me.TextBox3.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule50, FormattingRule51})
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox3.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox3.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "= VerificaValor(Fields.Campo3)"
        Me.groupHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.5006017684936523R)
        Me.groupHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PanelDetail})
        Me.groupHeaderSection1.Name = "groupHeaderSection1"
        Me.groupHeaderSection1.Style.Visible = False
        Me.PanelDetail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel9, Me.Panel6, Me.Panel5})
        Me.PanelDetail.KeepTogether = False
        Me.PanelDetail.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.0002010536118177697R))
        Me.PanelDetail.Name = "PanelDetail"
        Me.PanelDetail.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(39.95000076293945R), Telerik.Reporting.Drawing.Unit.Cm(1.5004006624221802R))
        Me.PanelDetail.Style.Visible = True
        Me.Panel9.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.HtmlTextBox4, Me.txtNota_1_3, Me.txtNota_1_4, Me.txtNota_1_5, Me.txtNota_1_6, Me.txtNota_1_7, Me.txtNota_1_8, Me.txtNota_1_9, Me.txtNota_1_10, Me.txtNota_1_11, Me.txtNota_1_12, Me.txtNota_1_13, Me.txtNota_1_14, Me.txtNota_1_15, Me.txtNota_1_16, Me.txtNota_1_17, Me.txtNota_1_18, Me.txtNota_1_19, Me.txtNota_1_20, Me.txtNota_1_21, Me.txtNota_1_22, Me.txtNota_1_23, Me.txtNota_1_24, Me.txtNota_1_25, Me.txtNota_1_26, Me.txtNota_1_27, Me.txtNota_1_28, Me.txtNota_1_29, Me.txtNota_1_30, Me.txtNota_1_31, Me.txtNota_1_32, Me.txtNota_1_33, Me.txtNota_1_34, Me.txtNota_1_35, Me.txtNota_1_36, Me.txtNota_1_37, Me.txtNota_1_38, Me.txtNota_1_39, Me.txtNota_1_40, Me.txtNota_1_41, Me.txtNota_1_42, Me.txtNota_1_43, Me.txtNota_1_44, Me.txtNota_1_45, Me.txtNota_1_46, Me.txtNota_1_47, Me.txtNota_1_48})
        Me.Panel9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.0004007816314697R))
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(39.95000076293945R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.HtmlTextBox4.Docking = Telerik.Reporting.DockingStyle.Left
        Me.HtmlTextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.HtmlTextBox4.Name = "HtmlTextBox4"
        Me.HtmlTextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.910000324249268R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.HtmlTextBox4.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.HtmlTextBox4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.HtmlTextBox4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.HtmlTextBox4.Style.Font.Bold = True
        Me.HtmlTextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.HtmlTextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.HtmlTextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.HtmlTextBox4.StyleName = ""
        Me.HtmlTextBox4.Value = "Nota (Nt) | <span style=""color: #ff0000"">Faltas (Flts)</span>"
        FormattingRule52.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota3", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule52.Style.Color = System.Drawing.Color.Red
        Me.txtNota_1_3.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule52})
        Me.txtNota_1_3.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNota_1_3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.910000324249268R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_1_3.Name = "txtNota_1_3"
        Me.txtNota_1_3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtNota_1_3.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_1_3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtNota_1_3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtNota_1_3.Style.Font.Bold = True
        Me.txtNota_1_3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_1_3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_1_3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_1_3.Value = ""
        FormattingRule53.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota4", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule53.Style.Color = System.Drawing.Color.Red
        Me.txtNota_1_4.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule53})
        Me.txtNota_1_4.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNota_1_4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.650000095367432R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_1_4.Name = "txtNota_1_4"
        Me.txtNota_1_4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtNota_1_4.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_1_4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtNota_1_4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtNota_1_4.Style.Font.Bold = True
        Me.txtNota_1_4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_1_4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_1_4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_1_4.Value = ""
        FormattingRule54.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota5", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule54.Style.Color = System.Drawing.Color.Red
        Me.txtNota_1_5.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule54})
        Me.txtNota_1_5.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNota_1_5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.390000343322754R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_1_5.Name = "txtNota_1_5"
        Me.txtNota_1_5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtNota_1_5.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_1_5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtNota_1_5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtNota_1_5.Style.Font.Bold = True
        Me.txtNota_1_5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_1_5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_1_5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_1_5.Value = ""
        FormattingRule55.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota6", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule55.Style.Color = System.Drawing.Color.Red
        Me.txtNota_1_6.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule55})
        Me.txtNota_1_6.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNota_1_6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.130000114440918R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_1_6.Name = "txtNota_1_6"
        Me.txtNota_1_6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtNota_1_6.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_1_6.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtNota_1_6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtNota_1_6.Style.Font.Bold = True
        Me.txtNota_1_6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_1_6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_1_6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_1_6.Value = ""
        FormattingRule56.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota7", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule56.Style.Color = System.Drawing.Color.Red
        Me.txtNota_1_7.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule56})
        Me.txtNota_1_7.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNota_1_7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.869999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_1_7.Name = "txtNota_1_7"
        Me.txtNota_1_7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtNota_1_7.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_1_7.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtNota_1_7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtNota_1_7.Style.Font.Bold = True
        Me.txtNota_1_7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_1_7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_1_7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_1_7.Value = ""
        FormattingRule57.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota8", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule57.Style.Color = System.Drawing.Color.Red
        Me.txtNota_1_8.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule57})
        Me.txtNota_1_8.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNota_1_8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.609999656677246R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_1_8.Name = "txtNota_1_8"
        Me.txtNota_1_8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtNota_1_8.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_1_8.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtNota_1_8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtNota_1_8.Style.Font.Bold = True
        Me.txtNota_1_8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_1_8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_1_8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_1_8.Value = ""
        FormattingRule58.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota9", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule58.Style.Color = System.Drawing.Color.Red
        Me.txtNota_1_9.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule58})
        Me.txtNota_1_9.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNota_1_9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.350000381469727R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_1_9.Name = "txtNota_1_9"
        Me.txtNota_1_9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtNota_1_9.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_1_9.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtNota_1_9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtNota_1_9.Style.Font.Bold = True
        Me.txtNota_1_9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_1_9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_1_9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_1_9.Value = ""
        FormattingRule59.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota10", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule59.Style.Color = System.Drawing.Color.Red
        Me.txtNota_1_10.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule59})
        Me.txtNota_1_10.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNota_1_10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.09000015258789R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_1_10.Name = "txtNota_1_10"
        Me.txtNota_1_10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtNota_1_10.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_1_10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtNota_1_10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtNota_1_10.Style.Font.Bold = True
        Me.txtNota_1_10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_1_10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_1_10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_1_10.Value = ""
        FormattingRule60.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota11", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule60.Style.Color = System.Drawing.Color.Red
        Me.txtNota_1_11.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule60})
        Me.txtNota_1_11.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNota_1_11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.829999923706055R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_1_11.Name = "txtNota_1_11"
        Me.txtNota_1_11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtNota_1_11.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_1_11.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtNota_1_11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtNota_1_11.Style.Font.Bold = True
        Me.txtNota_1_11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_1_11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_1_11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_1_11.Value = ""
        FormattingRule61.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota12", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule61.Style.Color = System.Drawing.Color.Red
        Me.txtNota_1_12.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule61})
        Me.txtNota_1_12.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNota_1_12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.569999694824219R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_1_12.Name = "txtNota_1_12"
        Me.txtNota_1_12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtNota_1_12.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_1_12.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtNota_1_12.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtNota_1_12.Style.Font.Bold = True
        Me.txtNota_1_12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_1_12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_1_12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_1_12.Value = ""
        FormattingRule62.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota13", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule62.Style.Color = System.Drawing.Color.Red
        Me.txtNota_1_13.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule62})
        Me.txtNota_1_13.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNota_1_13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.309999465942383R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_1_13.Name = "txtNota_1_13"
        Me.txtNota_1_13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtNota_1_13.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_1_13.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtNota_1_13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtNota_1_13.Style.Font.Bold = True
        Me.txtNota_1_13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_1_13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_1_13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_1_13.Value = ""
        FormattingRule63.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota14", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule63.Style.Color = System.Drawing.Color.Red
        Me.txtNota_1_14.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule63})
        Me.txtNota_1_14.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNota_1_14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.050000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_1_14.Name = "txtNota_1_14"
        Me.txtNota_1_14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtNota_1_14.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_1_14.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtNota_1_14.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtNota_1_14.Style.Font.Bold = True
        Me.txtNota_1_14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_1_14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_1_14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_1_14.Value = ""
        FormattingRule64.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota15", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule64.Style.Color = System.Drawing.Color.Red
        Me.txtNota_1_15.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule64})
        Me.txtNota_1_15.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNota_1_15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.789999961853027R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_1_15.Name = "txtNota_1_15"
        Me.txtNota_1_15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtNota_1_15.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_1_15.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtNota_1_15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtNota_1_15.Style.Font.Bold = True
        Me.txtNota_1_15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_1_15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_1_15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_1_15.Value = ""
        FormattingRule65.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota16", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule65.Style.Color = System.Drawing.Color.Red
        Me.txtNota_1_16.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule65})
        Me.txtNota_1_16.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNota_1_16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.529999732971191R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_1_16.Name = "txtNota_1_16"
        Me.txtNota_1_16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtNota_1_16.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_1_16.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtNota_1_16.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtNota_1_16.Style.Font.Bold = True
        Me.txtNota_1_16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_1_16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_1_16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_1_16.Value = ""
        FormattingRule66.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota17", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule66.Style.Color = System.Drawing.Color.Red
        Me.txtNota_1_17.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule66})
        Me.txtNota_1_17.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNota_1_17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.270000457763672R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_1_17.Name = "txtNota_1_17"
        Me.txtNota_1_17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtNota_1_17.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_1_17.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtNota_1_17.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtNota_1_17.Style.Font.Bold = True
        Me.txtNota_1_17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_1_17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_1_17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_1_17.Value = ""

    End Sub

End Class

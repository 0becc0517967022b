Partial Class P14
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart16()
        Dim formattingRule257 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule258 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule259 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule260 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule261 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule262 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule263 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule264 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule265 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule266 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule267 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule268 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule269 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule270 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule271 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule272 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule273 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        '
        'txtMod_4_37
        '
        Me.txtMod_4_37.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_4_37.StyleName = ""
        Me.txtMod_4_37.Value = ""
        '
        'txtMod_4_38
        '
        Me.txtMod_4_38.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod_4_38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(31.809999465942383R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod_4_38.Name = "txtMod_4_38"
        Me.txtMod_4_38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtMod_4_38.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_4_38.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod_4_38.Style.Color = System.Drawing.Color.Green
        Me.txtMod_4_38.Style.Font.Bold = True
        Me.txtMod_4_38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_4_38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_4_38.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_4_38.StyleName = ""
        Me.txtMod_4_38.Value = ""
        '
        'txtMod_4_39
        '
        Me.txtMod_4_39.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod_4_39.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(32.54999923706055R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod_4_39.Name = "txtMod_4_39"
        Me.txtMod_4_39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtMod_4_39.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_4_39.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod_4_39.Style.Color = System.Drawing.Color.Green
        Me.txtMod_4_39.Style.Font.Bold = True
        Me.txtMod_4_39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_4_39.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_4_39.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_4_39.StyleName = ""
        Me.txtMod_4_39.Value = ""
        '
        'txtMod_4_40
        '
        Me.txtMod_4_40.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod_4_40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(33.28999710083008R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod_4_40.Name = "txtMod_4_40"
        Me.txtMod_4_40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtMod_4_40.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_4_40.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod_4_40.Style.Color = System.Drawing.Color.Green
        Me.txtMod_4_40.Style.Font.Bold = True
        Me.txtMod_4_40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_4_40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_4_40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_4_40.StyleName = ""
        Me.txtMod_4_40.Value = ""
        '
        'txtMod_4_41
        '
        Me.txtMod_4_41.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod_4_41.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(34.029998779296875R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod_4_41.Name = "txtMod_4_41"
        Me.txtMod_4_41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtMod_4_41.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_4_41.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod_4_41.Style.Color = System.Drawing.Color.Green
        Me.txtMod_4_41.Style.Font.Bold = True
        Me.txtMod_4_41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_4_41.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_4_41.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_4_41.StyleName = ""
        Me.txtMod_4_41.Value = ""
        '
        'txtMod_4_42
        '
        Me.txtMod_4_42.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod_4_42.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(34.769996643066406R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod_4_42.Name = "txtMod_4_42"
        Me.txtMod_4_42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtMod_4_42.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_4_42.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod_4_42.Style.Color = System.Drawing.Color.Green
        Me.txtMod_4_42.Style.Font.Bold = True
        Me.txtMod_4_42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_4_42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_4_42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_4_42.StyleName = ""
        Me.txtMod_4_42.Value = ""
        '
        'txtMod_4_43
        '
        Me.txtMod_4_43.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod_4_43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(35.5099983215332R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod_4_43.Name = "txtMod_4_43"
        Me.txtMod_4_43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtMod_4_43.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_4_43.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod_4_43.Style.Color = System.Drawing.Color.Green
        Me.txtMod_4_43.Style.Font.Bold = True
        Me.txtMod_4_43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_4_43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_4_43.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_4_43.StyleName = ""
        Me.txtMod_4_43.Value = ""
        '
        'txtMod_4_44
        '
        Me.txtMod_4_44.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod_4_44.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(36.25R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod_4_44.Name = "txtMod_4_44"
        Me.txtMod_4_44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtMod_4_44.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_4_44.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod_4_44.Style.Color = System.Drawing.Color.Green
        Me.txtMod_4_44.Style.Font.Bold = True
        Me.txtMod_4_44.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_4_44.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_4_44.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_4_44.StyleName = ""
        Me.txtMod_4_44.Value = ""
        '
        'txtMod_4_45
        '
        Me.txtMod_4_45.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod_4_45.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(36.98999786376953R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod_4_45.Name = "txtMod_4_45"
        Me.txtMod_4_45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtMod_4_45.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_4_45.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod_4_45.Style.Color = System.Drawing.Color.Green
        Me.txtMod_4_45.Style.Font.Bold = True
        Me.txtMod_4_45.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_4_45.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_4_45.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_4_45.StyleName = ""
        Me.txtMod_4_45.Value = ""
        '
        'txtMod_4_46
        '
        Me.txtMod_4_46.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMod_4_46.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(37.72999954223633R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod_4_46.Name = "txtMod_4_46"
        Me.txtMod_4_46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtMod_4_46.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_4_46.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod_4_46.Style.Color = System.Drawing.Color.Green
        Me.txtMod_4_46.Style.Font.Bold = True
        Me.txtMod_4_46.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_4_46.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_4_46.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_4_46.StyleName = ""
        Me.txtMod_4_46.Value = ""
        '
        'Panel12
        '
        Me.Panel12.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.HtmlTextBox6, Me.txtNota_2_3, Me.txtNota_2_4, Me.txtNota_2_5, Me.txtNota_2_6, Me.txtNota_2_7, Me.txtNota_2_8, Me.txtNota_2_9, Me.txtNota_2_10, Me.txtNota_2_11, Me.txtNota_2_12, Me.txtNota_2_13, Me.txtNota_2_14, Me.txtNota_2_15, Me.txtNota_2_16, Me.txtNota_2_17, Me.txtNota_2_18, Me.txtNota_2_19, Me.txtNota_2_20, Me.txtNota_2_21, Me.txtNota_2_22, Me.txtNota_2_23, Me.txtNota_2_24, Me.txtNota_2_25, Me.txtNota_2_26, Me.txtNota_2_27, Me.txtNota_2_28, Me.txtNota_2_29, Me.txtNota_2_30, Me.txtNota_2_31, Me.txtNota_2_32, Me.txtNota_2_33, Me.txtNota_2_34, Me.txtNota_2_35, Me.txtNota_2_36, Me.txtNota_2_37, Me.txtNota_2_38, Me.txtNota_2_39, Me.txtNota_2_40, Me.txtNota_2_41, Me.txtNota_2_42, Me.txtNota_2_43, Me.txtNota_2_44, Me.txtNota_2_45, Me.txtNota_2_46})
        Me.Panel12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.0004018545150757R))
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(38.47000503540039R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        '
        'HtmlTextBox6
        '
        Me.HtmlTextBox6.Docking = Telerik.Reporting.DockingStyle.Left
        Me.HtmlTextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.HtmlTextBox6.Name = "HtmlTextBox6"
        Me.HtmlTextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.910000324249268R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.HtmlTextBox6.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.HtmlTextBox6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.HtmlTextBox6.Style.Font.Bold = True
        Me.HtmlTextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.HtmlTextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.HtmlTextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.HtmlTextBox6.StyleName = ""
        Me.HtmlTextBox6.Value = "Nota (Nt) | <span style=""color: #ff0000"">Faltas (Flts)</span>"
        '
        'txtNota_2_3
        '
        formattingRule257.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota3", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule257.Style.Color = System.Drawing.Color.Red
        Me.txtNota_2_3.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule257})
        Me.txtNota_2_3.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNota_2_3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.910000324249268R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_2_3.Name = "txtNota_2_3"
        Me.txtNota_2_3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtNota_2_3.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_2_3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_2_3.Style.Font.Bold = True
        Me.txtNota_2_3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_2_3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_2_3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_2_3.Value = ""
        '
        'txtNota_2_4
        '
        formattingRule258.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota4", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule258.Style.Color = System.Drawing.Color.Red
        Me.txtNota_2_4.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule258})
        Me.txtNota_2_4.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNota_2_4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.650000095367432R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_2_4.Name = "txtNota_2_4"
        Me.txtNota_2_4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtNota_2_4.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_2_4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_2_4.Style.Font.Bold = True
        Me.txtNota_2_4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_2_4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_2_4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_2_4.Value = ""
        '
        'txtNota_2_5
        '
        formattingRule259.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota5", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule259.Style.Color = System.Drawing.Color.Red
        Me.txtNota_2_5.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule259})
        Me.txtNota_2_5.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNota_2_5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.390000343322754R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_2_5.Name = "txtNota_2_5"
        Me.txtNota_2_5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtNota_2_5.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_2_5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_2_5.Style.Font.Bold = True
        Me.txtNota_2_5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_2_5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_2_5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_2_5.Value = ""
        '
        'txtNota_2_6
        '
        formattingRule260.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota6", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule260.Style.Color = System.Drawing.Color.Red
        Me.txtNota_2_6.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule260})
        Me.txtNota_2_6.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNota_2_6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.130000114440918R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_2_6.Name = "txtNota_2_6"
        Me.txtNota_2_6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtNota_2_6.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_2_6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_2_6.Style.Font.Bold = True
        Me.txtNota_2_6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_2_6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_2_6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_2_6.Value = ""
        '
        'txtNota_2_7
        '
        formattingRule261.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota7", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule261.Style.Color = System.Drawing.Color.Red
        Me.txtNota_2_7.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule261})
        Me.txtNota_2_7.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNota_2_7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.869999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_2_7.Name = "txtNota_2_7"
        Me.txtNota_2_7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtNota_2_7.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_2_7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_2_7.Style.Font.Bold = True
        Me.txtNota_2_7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_2_7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_2_7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_2_7.Value = ""
        '
        'txtNota_2_8
        '
        formattingRule262.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota8", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule262.Style.Color = System.Drawing.Color.Red
        Me.txtNota_2_8.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule262})
        Me.txtNota_2_8.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNota_2_8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.609999656677246R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_2_8.Name = "txtNota_2_8"
        Me.txtNota_2_8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtNota_2_8.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_2_8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_2_8.Style.Font.Bold = True
        Me.txtNota_2_8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_2_8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_2_8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_2_8.Value = ""
        '
        'txtNota_2_9
        '
        formattingRule263.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota9", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule263.Style.Color = System.Drawing.Color.Red
        Me.txtNota_2_9.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule263})
        Me.txtNota_2_9.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNota_2_9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.350000381469727R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_2_9.Name = "txtNota_2_9"
        Me.txtNota_2_9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtNota_2_9.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_2_9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_2_9.Style.Font.Bold = True
        Me.txtNota_2_9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_2_9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_2_9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_2_9.Value = ""
        '
        'txtNota_2_10
        '
        formattingRule264.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota10", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule264.Style.Color = System.Drawing.Color.Red
        Me.txtNota_2_10.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule264})
        Me.txtNota_2_10.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNota_2_10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.09000015258789R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_2_10.Name = "txtNota_2_10"
        Me.txtNota_2_10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtNota_2_10.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_2_10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_2_10.Style.Font.Bold = True
        Me.txtNota_2_10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_2_10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_2_10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_2_10.Value = ""
        '
        'txtNota_2_11
        '
        formattingRule265.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota11", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule265.Style.Color = System.Drawing.Color.Red
        Me.txtNota_2_11.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule265})
        Me.txtNota_2_11.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNota_2_11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.829999923706055R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_2_11.Name = "txtNota_2_11"
        Me.txtNota_2_11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtNota_2_11.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_2_11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_2_11.Style.Font.Bold = True
        Me.txtNota_2_11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_2_11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_2_11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_2_11.Value = ""
        '
        'txtNota_2_12
        '
        formattingRule266.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota12", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule266.Style.Color = System.Drawing.Color.Red
        Me.txtNota_2_12.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule266})
        Me.txtNota_2_12.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNota_2_12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.569999694824219R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_2_12.Name = "txtNota_2_12"
        Me.txtNota_2_12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtNota_2_12.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_2_12.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_2_12.Style.Font.Bold = True
        Me.txtNota_2_12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_2_12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_2_12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_2_12.Value = ""
        '
        'txtNota_2_13
        '
        formattingRule267.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota13", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule267.Style.Color = System.Drawing.Color.Red
        Me.txtNota_2_13.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule267})
        Me.txtNota_2_13.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNota_2_13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.309999465942383R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_2_13.Name = "txtNota_2_13"
        Me.txtNota_2_13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtNota_2_13.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_2_13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_2_13.Style.Font.Bold = True
        Me.txtNota_2_13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_2_13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_2_13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_2_13.Value = ""
        '
        'txtNota_2_14
        '
        formattingRule268.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota14", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule268.Style.Color = System.Drawing.Color.Red
        Me.txtNota_2_14.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule268})
        Me.txtNota_2_14.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNota_2_14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.050000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_2_14.Name = "txtNota_2_14"
        Me.txtNota_2_14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtNota_2_14.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_2_14.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_2_14.Style.Font.Bold = True
        Me.txtNota_2_14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_2_14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_2_14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_2_14.Value = ""
        '
        'txtNota_2_15
        '
        formattingRule269.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota15", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule269.Style.Color = System.Drawing.Color.Red
        Me.txtNota_2_15.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule269})
        Me.txtNota_2_15.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNota_2_15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.789999961853027R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_2_15.Name = "txtNota_2_15"
        Me.txtNota_2_15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtNota_2_15.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_2_15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_2_15.Style.Font.Bold = True
        Me.txtNota_2_15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_2_15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_2_15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_2_15.Value = ""
        '
        'txtNota_2_16
        '
        formattingRule270.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota16", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule270.Style.Color = System.Drawing.Color.Red
        Me.txtNota_2_16.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule270})
        Me.txtNota_2_16.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNota_2_16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.529999732971191R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_2_16.Name = "txtNota_2_16"
        Me.txtNota_2_16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtNota_2_16.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_2_16.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_2_16.Style.Font.Bold = True
        Me.txtNota_2_16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_2_16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_2_16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_2_16.Value = ""
        '
        'txtNota_2_17
        '
        formattingRule271.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota17", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule271.Style.Color = System.Drawing.Color.Red
        Me.txtNota_2_17.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule271})
        Me.txtNota_2_17.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNota_2_17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.270000457763672R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_2_17.Name = "txtNota_2_17"
        Me.txtNota_2_17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtNota_2_17.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_2_17.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_2_17.Style.Font.Bold = True
        Me.txtNota_2_17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_2_17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_2_17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_2_17.Value = ""
        '
        'txtNota_2_18
        '
        formattingRule272.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota18", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule272.Style.Color = System.Drawing.Color.Red
        Me.txtNota_2_18.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule272})
        Me.txtNota_2_18.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNota_2_18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.010000228881836R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_2_18.Name = "txtNota_2_18"
        Me.txtNota_2_18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtNota_2_18.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_2_18.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_2_18.Style.Font.Bold = True
        Me.txtNota_2_18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_2_18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_2_18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_2_18.Value = ""
        '
        'txtNota_2_19
        '
        formattingRule273.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota19", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule273.Style.Color = System.Drawing.Color.Red
        Me.txtNota_2_19.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule273})
        Me.txtNota_2_19.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNota_2_19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.75R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_2_19.Name = "txtNota_2_19"
        Me.txtNota_2_19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtNota_2_19.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_2_19.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_2_19.Style.Font.Bold = True
        Me.txtNota_2_19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_2_19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    End Sub
End Class

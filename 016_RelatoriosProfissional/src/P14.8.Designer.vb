Partial Public Class P14
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart8()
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
        Dim FormattingRule67 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule68 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule69 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule70 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule71 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule72 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule73 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule74 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule75 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule76 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        '
        'txtNota_1_18
        '
        FormattingRule52.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota18", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule52.Style.Color = System.Drawing.Color.Red
        Me.txtNota_1_18.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule52})
        Me.txtNota_1_18.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.txtNota_1_18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.010000228881836R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_1_18.Name = "txtNota_1_18"
        Me.txtNota_1_18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtNota_1_18.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_1_18.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_1_18.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_1_18.Style.Font.Bold = True
        Me.txtNota_1_18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_1_18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_1_18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_1_18.Value = ""
        '
        'txtNota_1_19
        '
        FormattingRule53.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota19", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule53.Style.Color = System.Drawing.Color.Red
        Me.txtNota_1_19.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule53})
        Me.txtNota_1_19.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.txtNota_1_19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.75R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_1_19.Name = "txtNota_1_19"
        Me.txtNota_1_19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtNota_1_19.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_1_19.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_1_19.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_1_19.Style.Font.Bold = True
        Me.txtNota_1_19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_1_19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_1_19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_1_19.Value = ""
        '
        'txtNota_1_20
        '
        FormattingRule54.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota20", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule54.Style.Color = System.Drawing.Color.Red
        Me.txtNota_1_20.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule54})
        Me.txtNota_1_20.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.txtNota_1_20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.489999771118164R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_1_20.Name = "txtNota_1_20"
        Me.txtNota_1_20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtNota_1_20.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_1_20.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_1_20.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_1_20.Style.Font.Bold = True
        Me.txtNota_1_20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_1_20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_1_20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_1_20.Value = ""
        '
        'txtNota_1_21
        '
        FormattingRule55.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota21", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule55.Style.Color = System.Drawing.Color.Red
        Me.txtNota_1_21.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule55})
        Me.txtNota_1_21.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.txtNota_1_21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.229999542236328R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_1_21.Name = "txtNota_1_21"
        Me.txtNota_1_21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtNota_1_21.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_1_21.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_1_21.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_1_21.Style.Font.Bold = True
        Me.txtNota_1_21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_1_21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_1_21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_1_21.Value = ""
        '
        'txtNota_1_22
        '
        FormattingRule56.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota22", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule56.Style.Color = System.Drawing.Color.Red
        Me.txtNota_1_22.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule56})
        Me.txtNota_1_22.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.txtNota_1_22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.969999313354492R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_1_22.Name = "txtNota_1_22"
        Me.txtNota_1_22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtNota_1_22.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_1_22.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_1_22.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_1_22.Style.Font.Bold = True
        Me.txtNota_1_22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_1_22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_1_22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_1_22.Value = ""
        '
        'txtNota_1_23
        '
        FormattingRule57.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota23", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule57.Style.Color = System.Drawing.Color.Red
        Me.txtNota_1_23.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule57})
        Me.txtNota_1_23.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.txtNota_1_23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.709999084472656R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_1_23.Name = "txtNota_1_23"
        Me.txtNota_1_23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtNota_1_23.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_1_23.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_1_23.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_1_23.Style.Font.Bold = True
        Me.txtNota_1_23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_1_23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_1_23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_1_23.Value = ""
        '
        'txtNota_1_24
        '
        FormattingRule58.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota24", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule58.Style.Color = System.Drawing.Color.Red
        Me.txtNota_1_24.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule58})
        Me.txtNota_1_24.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.txtNota_1_24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.44999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_1_24.Name = "txtNota_1_24"
        Me.txtNota_1_24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtNota_1_24.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_1_24.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_1_24.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_1_24.Style.Font.Bold = True
        Me.txtNota_1_24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_1_24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_1_24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_1_24.Value = ""
        '
        'txtNota_1_25
        '
        FormattingRule59.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota25", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule59.Style.Color = System.Drawing.Color.Red
        Me.txtNota_1_25.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule59})
        Me.txtNota_1_25.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.txtNota_1_25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.189998626708984R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_1_25.Name = "txtNota_1_25"
        Me.txtNota_1_25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtNota_1_25.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_1_25.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_1_25.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_1_25.Style.Font.Bold = True
        Me.txtNota_1_25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_1_25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_1_25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_1_25.Value = ""
        '
        'txtNota_1_26
        '
        FormattingRule60.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota26", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule60.Style.Color = System.Drawing.Color.Red
        Me.txtNota_1_26.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule60})
        Me.txtNota_1_26.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.txtNota_1_26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.92999839782715R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_1_26.Name = "txtNota_1_26"
        Me.txtNota_1_26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtNota_1_26.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_1_26.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_1_26.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_1_26.Style.Font.Bold = True
        Me.txtNota_1_26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_1_26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_1_26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_1_26.Value = ""
        '
        'txtNota_1_27
        '
        FormattingRule61.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota27", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule61.Style.Color = System.Drawing.Color.Red
        Me.txtNota_1_27.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule61})
        Me.txtNota_1_27.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.txtNota_1_27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.669998168945312R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_1_27.Name = "txtNota_1_27"
        Me.txtNota_1_27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtNota_1_27.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_1_27.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_1_27.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_1_27.Style.Font.Bold = True
        Me.txtNota_1_27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_1_27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_1_27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_1_27.Value = ""
        '
        'txtNota_1_28
        '
        FormattingRule62.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota28", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule62.Style.Color = System.Drawing.Color.Red
        Me.txtNota_1_28.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule62})
        Me.txtNota_1_28.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.txtNota_1_28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.40999984741211R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_1_28.Name = "txtNota_1_28"
        Me.txtNota_1_28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtNota_1_28.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_1_28.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_1_28.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_1_28.Style.Font.Bold = True
        Me.txtNota_1_28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_1_28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_1_28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_1_28.Value = ""
        '
        'txtNota_1_29
        '
        FormattingRule63.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota29", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule63.Style.Color = System.Drawing.Color.Red
        Me.txtNota_1_29.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule63})
        Me.txtNota_1_29.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.txtNota_1_29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.149999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_1_29.Name = "txtNota_1_29"
        Me.txtNota_1_29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtNota_1_29.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_1_29.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_1_29.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_1_29.Style.Font.Bold = True
        Me.txtNota_1_29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_1_29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_1_29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_1_29.Value = ""
        '
        'txtNota_1_30
        '
        FormattingRule64.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota30", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule64.Style.Color = System.Drawing.Color.Red
        Me.txtNota_1_30.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule64})
        Me.txtNota_1_30.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.txtNota_1_30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.889999389648438R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_1_30.Name = "txtNota_1_30"
        Me.txtNota_1_30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtNota_1_30.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_1_30.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_1_30.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_1_30.Style.Font.Bold = True
        Me.txtNota_1_30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_1_30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_1_30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_1_30.Value = ""
        '
        'txtNota_1_31
        '
        FormattingRule65.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota31", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule65.Style.Color = System.Drawing.Color.Red
        Me.txtNota_1_31.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule65})
        Me.txtNota_1_31.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.txtNota_1_31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(26.6299991607666R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_1_31.Name = "txtNota_1_31"
        Me.txtNota_1_31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtNota_1_31.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_1_31.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_1_31.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_1_31.Style.Font.Bold = True
        Me.txtNota_1_31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_1_31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_1_31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_1_31.Value = ""
        '
        'txtNota_1_32
        '
        FormattingRule66.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota32", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule66.Style.Color = System.Drawing.Color.Red
        Me.txtNota_1_32.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule66})
        Me.txtNota_1_32.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.txtNota_1_32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(27.369998931884766R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_1_32.Name = "txtNota_1_32"
        Me.txtNota_1_32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtNota_1_32.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_1_32.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_1_32.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_1_32.Style.Font.Bold = True
        Me.txtNota_1_32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_1_32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_1_32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_1_32.Value = ""
        '
        'txtNota_1_33
        '
        FormattingRule67.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota33", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule67.Style.Color = System.Drawing.Color.Red
        Me.txtNota_1_33.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule67})
        Me.txtNota_1_33.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.txtNota_1_33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(28.10999870300293R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_1_33.Name = "txtNota_1_33"
        Me.txtNota_1_33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtNota_1_33.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_1_33.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_1_33.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_1_33.Style.Font.Bold = True
        Me.txtNota_1_33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_1_33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_1_33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_1_33.Value = ""
        '
        'txtNota_1_34
        '
        FormattingRule68.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota34", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule68.Style.Color = System.Drawing.Color.Red
        Me.txtNota_1_34.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule68})
        Me.txtNota_1_34.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.txtNota_1_34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(28.849998474121094R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_1_34.Name = "txtNota_1_34"
        Me.txtNota_1_34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtNota_1_34.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_1_34.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_1_34.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_1_34.Style.Font.Bold = True
        Me.txtNota_1_34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_1_34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_1_34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_1_34.Value = ""
        '
        'txtNota_1_35
        '
        FormattingRule69.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota35", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule69.Style.Color = System.Drawing.Color.Red
        Me.txtNota_1_35.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule69})
        Me.txtNota_1_35.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.txtNota_1_35.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(29.589998245239258R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_1_35.Name = "txtNota_1_35"
        Me.txtNota_1_35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtNota_1_35.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_1_35.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_1_35.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_1_35.Style.Font.Bold = True
        Me.txtNota_1_35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_1_35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_1_35.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_1_35.Value = ""
        '
        'txtNota_1_36
        '
        FormattingRule70.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota36", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule70.Style.Color = System.Drawing.Color.Red
        Me.txtNota_1_36.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule70})
        Me.txtNota_1_36.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.txtNota_1_36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(30.329998016357422R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_1_36.Name = "txtNota_1_36"
        Me.txtNota_1_36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtNota_1_36.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_1_36.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_1_36.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_1_36.Style.Font.Bold = True
        Me.txtNota_1_36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_1_36.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_1_36.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_1_36.Value = ""
        '
        'txtNota_1_37
        '
        FormattingRule71.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota37", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule71.Style.Color = System.Drawing.Color.Red
        Me.txtNota_1_37.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule71})
        Me.txtNota_1_37.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.txtNota_1_37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(31.069997787475586R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_1_37.Name = "txtNota_1_37"
        Me.txtNota_1_37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtNota_1_37.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_1_37.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_1_37.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_1_37.Style.Font.Bold = True
        Me.txtNota_1_37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_1_37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_1_37.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_1_37.Value = ""
        '
        'txtNota_1_38
        '
        FormattingRule72.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota38", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule72.Style.Color = System.Drawing.Color.Red
        Me.txtNota_1_38.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule72})
        Me.txtNota_1_38.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.txtNota_1_38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(31.809999465942383R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_1_38.Name = "txtNota_1_38"
        Me.txtNota_1_38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtNota_1_38.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_1_38.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_1_38.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_1_38.Style.Font.Bold = True
        Me.txtNota_1_38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_1_38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_1_38.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_1_38.Value = ""
        '
        'txtNota_1_39
        '
        FormattingRule73.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota39", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule73.Style.Color = System.Drawing.Color.Red
        Me.txtNota_1_39.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule73})
        Me.txtNota_1_39.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.txtNota_1_39.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(32.54999923706055R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_1_39.Name = "txtNota_1_39"
        Me.txtNota_1_39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtNota_1_39.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_1_39.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_1_39.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_1_39.Style.Font.Bold = True
        Me.txtNota_1_39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_1_39.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_1_39.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_1_39.Value = ""
        '
        'txtNota_1_40
        '
        FormattingRule74.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota40", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule74.Style.Color = System.Drawing.Color.Red
        Me.txtNota_1_40.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule74})
        Me.txtNota_1_40.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.txtNota_1_40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(33.28999710083008R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_1_40.Name = "txtNota_1_40"
        Me.txtNota_1_40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtNota_1_40.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_1_40.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_1_40.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_1_40.Style.Font.Bold = True
        Me.txtNota_1_40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_1_40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_1_40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_1_40.Value = ""
        '
        'txtNota_1_41
        '
        FormattingRule75.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota41", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule75.Style.Color = System.Drawing.Color.Red
        Me.txtNota_1_41.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule75})
        Me.txtNota_1_41.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.txtNota_1_41.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(34.029998779296875R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_1_41.Name = "txtNota_1_41"
        Me.txtNota_1_41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtNota_1_41.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_1_41.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_1_41.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_1_41.Style.Font.Bold = True
        Me.txtNota_1_41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_1_41.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_1_41.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_1_41.Value = ""
        '
        'txtNota_1_42
        '
        FormattingRule76.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota42", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule76.Style.Color = System.Drawing.Color.Red
        Me.txtNota_1_42.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule76})
        Me.txtNota_1_42.Docking = Telerik.Reporting.DockingStyle.Fill
    End Sub
End Class

Partial Class P14
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart17()
        ''
        ''txtNota_2_19
        ''
        Me.txtNota_2_19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_2_19.Value = ""
        '' 
        ''txtNota_2_20
        '' 
        Dim formattingRule74 As New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule74.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota20", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule74.Style.Color = System.Drawing.Color.Red
        Me.txtNota_2_20.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule74})
        Me.txtNota_2_20.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtNota_2_20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.489999771118164R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_2_20.Name = "txtNota_2_20"
        Me.txtNota_2_20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.73999994993209839R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtNota_2_20.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_2_20.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_2_20.Style.Font.Bold = True
        Me.txtNota_2_20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_2_20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_2_20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_2_20.Value = ""
        '' 
        ''txtNota_2_21
        '' 
        Dim formattingRule75 As New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule75.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota21", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule75.Style.Color = System.Drawing.Color.Red
        Me.txtNota_2_21.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule75})
        Me.txtNota_2_21.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtNota_2_21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.229999542236328R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_2_21.Name = "txtNota_2_21"
        Me.txtNota_2_21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.73999994993209839R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtNota_2_21.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_2_21.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_2_21.Style.Font.Bold = True
        Me.txtNota_2_21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_2_21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_2_21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_2_21.Value = ""
        '' 
        ''txtNota_2_22
        '' 
        Dim formattingRule76 As New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule76.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota22", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule76.Style.Color = System.Drawing.Color.Red
        Me.txtNota_2_22.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule76})
        Me.txtNota_2_22.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtNota_2_22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.969999313354492R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_2_22.Name = "txtNota_2_22"
        Me.txtNota_2_22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.73999994993209839R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtNota_2_22.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_2_22.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_2_22.Style.Font.Bold = True
        Me.txtNota_2_22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_2_22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_2_22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_2_22.Value = ""
        '' 
        ''txtNota_2_23
        '' 
        Dim formattingRule77 As New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule77.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota23", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule77.Style.Color = System.Drawing.Color.Red
        Me.txtNota_2_23.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule77})
        Me.txtNota_2_23.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtNota_2_23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.709999084472656R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_2_23.Name = "txtNota_2_23"
        Me.txtNota_2_23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.73999994993209839R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtNota_2_23.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_2_23.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_2_23.Style.Font.Bold = True
        Me.txtNota_2_23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_2_23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_2_23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_2_23.Value = ""
        '' 
        ''txtNota_2_24
        '' 
        Dim formattingRule78 As New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule78.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota24", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule78.Style.Color = System.Drawing.Color.Red
        Me.txtNota_2_24.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule78})
        Me.txtNota_2_24.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtNota_2_24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.44999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_2_24.Name = "txtNota_2_24"
        Me.txtNota_2_24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.73999994993209839R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtNota_2_24.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_2_24.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_2_24.Style.Font.Bold = True
        Me.txtNota_2_24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_2_24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_2_24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_2_24.Value = ""
        '' 
        ''txtNota_2_25
        '' 
        Dim formattingRule79 As New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule79.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota25", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule79.Style.Color = System.Drawing.Color.Red
        Me.txtNota_2_25.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule79})
        Me.txtNota_2_25.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtNota_2_25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.189998626708984R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_2_25.Name = "txtNota_2_25"
        Me.txtNota_2_25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.73999994993209839R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtNota_2_25.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_2_25.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_2_25.Style.Font.Bold = True
        Me.txtNota_2_25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_2_25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_2_25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_2_25.Value = ""
        '' 
        ''txtNota_2_26
        '' 
        Dim formattingRule80 As New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule80.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota26", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule80.Style.Color = System.Drawing.Color.Red
        Me.txtNota_2_26.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule80})
        Me.txtNota_2_26.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtNota_2_26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.92999839782715R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_2_26.Name = "txtNota_2_26"
        Me.txtNota_2_26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.73999994993209839R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtNota_2_26.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_2_26.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_2_26.Style.Font.Bold = True
        Me.txtNota_2_26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_2_26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_2_26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_2_26.Value = ""
        '' 
        ''txtNota_2_27
        '' 
        Dim formattingRule81 As New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule81.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota27", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule81.Style.Color = System.Drawing.Color.Red
        Me.txtNota_2_27.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule81})
        Me.txtNota_2_27.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtNota_2_27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.669998168945312R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_2_27.Name = "txtNota_2_27"
        Me.txtNota_2_27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.73999994993209839R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtNota_2_27.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_2_27.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_2_27.Style.Font.Bold = True
        Me.txtNota_2_27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_2_27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_2_27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_2_27.Value = ""
        '' 
        ''txtNota_2_28
        '' 
        Dim formattingRule82 As New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule82.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota28", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule82.Style.Color = System.Drawing.Color.Red
        Me.txtNota_2_28.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule82})
        Me.txtNota_2_28.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtNota_2_28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.40999984741211R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_2_28.Name = "txtNota_2_28"
        Me.txtNota_2_28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.73999994993209839R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtNota_2_28.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_2_28.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_2_28.Style.Font.Bold = True
        Me.txtNota_2_28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_2_28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_2_28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_2_28.Value = ""
        '' 
        ''txtNota_2_29
        '' 
        Dim formattingRule83 As New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule83.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota29", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule83.Style.Color = System.Drawing.Color.Red
        Me.txtNota_2_29.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule83})
        Me.txtNota_2_29.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtNota_2_29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.149999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_2_29.Name = "txtNota_2_29"
        Me.txtNota_2_29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.73999994993209839R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtNota_2_29.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_2_29.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_2_29.Style.Font.Bold = True
        Me.txtNota_2_29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_2_29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_2_29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_2_29.Value = ""
        '' 
        ''txtNota_2_30
        '' 
        Dim formattingRule84 As New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule84.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota30", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule84.Style.Color = System.Drawing.Color.Red
        Me.txtNota_2_30.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule84})
        Me.txtNota_2_30.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtNota_2_30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.889999389648438R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_2_30.Name = "txtNota_2_30"
        Me.txtNota_2_30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.73999994993209839R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtNota_2_30.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_2_30.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_2_30.Style.Font.Bold = True
        Me.txtNota_2_30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_2_30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_2_30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_2_30.Value = ""
        '' 
        ''txtNota_2_31
        '' 
        Dim formattingRule85 As New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule85.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota31", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule85.Style.Color = System.Drawing.Color.Red
        Me.txtNota_2_31.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule85})
        Me.txtNota_2_31.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtNota_2_31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(26.6299991607666R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_2_31.Name = "txtNota_2_31"
        Me.txtNota_2_31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.73999994993209839R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtNota_2_31.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_2_31.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_2_31.Style.Font.Bold = True
        Me.txtNota_2_31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_2_31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_2_31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_2_31.Value = ""
        '' 
        ''txtNota_2_32
        '' 
        Dim formattingRule86 As New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule86.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota32", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule86.Style.Color = System.Drawing.Color.Red
        Me.txtNota_2_32.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule86})
        Me.txtNota_2_32.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtNota_2_32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(27.369998931884766R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_2_32.Name = "txtNota_2_32"
        Me.txtNota_2_32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.73999994993209839R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtNota_2_32.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_2_32.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_2_32.Style.Font.Bold = True
        Me.txtNota_2_32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_2_32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_2_32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_2_32.Value = ""
        '' 
        ''txtNota_2_33
        '' 
        Dim formattingRule87 As New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule87.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota33", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule87.Style.Color = System.Drawing.Color.Red
        Me.txtNota_2_33.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule87})
        Me.txtNota_2_33.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtNota_2_33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(28.10999870300293R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_2_33.Name = "txtNota_2_33"
        Me.txtNota_2_33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.73999994993209839R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtNota_2_33.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_2_33.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_2_33.Style.Font.Bold = True
        Me.txtNota_2_33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_2_33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_2_33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_2_33.Value = ""
        '' 
        ''txtNota_2_34
        '' 
        Dim formattingRule88 As New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule88.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota34", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule88.Style.Color = System.Drawing.Color.Red
        Me.txtNota_2_34.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule88})
        Me.txtNota_2_34.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtNota_2_34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(28.849998474121094R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_2_34.Name = "txtNota_2_34"
        Me.txtNota_2_34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.73999994993209839R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtNota_2_34.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_2_34.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_2_34.Style.Font.Bold = True
        Me.txtNota_2_34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_2_34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_2_34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_2_34.Value = ""
        '' 
        ''txtNota_2_35
        '' 
        Dim formattingRule89 As New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule89.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota35", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule89.Style.Color = System.Drawing.Color.Red
        Me.txtNota_2_35.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule89})
        Me.txtNota_2_35.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtNota_2_35.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(29.589998245239258R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_2_35.Name = "txtNota_2_35"
        Me.txtNota_2_35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.73999994993209839R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtNota_2_35.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_2_35.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_2_35.Style.Font.Bold = True
        Me.txtNota_2_35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_2_35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_2_35.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_2_35.Value = ""
        '' 
        ''txtNota_2_36
        '' 
        Dim formattingRule90 As New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule90.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota36", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule90.Style.Color = System.Drawing.Color.Red
        Me.txtNota_2_36.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule90})
        Me.txtNota_2_36.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtNota_2_36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(30.329998016357422R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_2_36.Name = "txtNota_2_36"
        Me.txtNota_2_36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.73999994993209839R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtNota_2_36.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_2_36.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_2_36.Style.Font.Bold = True
        Me.txtNota_2_36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_2_36.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_2_36.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_2_36.Value = ""
        '' 
        ''txtNota_2_37
        '' 
        Dim formattingRule91 As New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule91.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota37", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule91.Style.Color = System.Drawing.Color.Red
        Me.txtNota_2_37.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule91})
        Me.txtNota_2_37.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtNota_2_37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(31.069997787475586R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_2_37.Name = "txtNota_2_37"
        Me.txtNota_2_37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.73999994993209839R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtNota_2_37.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_2_37.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_2_37.Style.Font.Bold = True
        Me.txtNota_2_37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_2_37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_2_37.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_2_37.Value = ""
        '' 
        ''txtNota_2_38
        '' 
        Dim formattingRule92 As New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule92.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota38", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule92.Style.Color = System.Drawing.Color.Red
        Me.txtNota_2_38.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule92})
        Me.txtNota_2_38.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtNota_2_38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(31.809999465942383R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_2_38.Name = "txtNota_2_38"
        Me.txtNota_2_38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.73999994993209839R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtNota_2_38.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_2_38.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_2_38.Style.Font.Bold = True
        Me.txtNota_2_38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_2_38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_2_38.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_2_38.Value = ""
        '' 
        ''txtNota_2_39
        '' 
        Dim formattingRule93 As New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule93.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota39", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule93.Style.Color = System.Drawing.Color.Red
        Me.txtNota_2_39.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule93})
        Me.txtNota_2_39.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtNota_2_39.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(32.54999923706055R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_2_39.Name = "txtNota_2_39"
        Me.txtNota_2_39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.73999994993209839R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtNota_2_39.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_2_39.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_2_39.Style.Font.Bold = True
        Me.txtNota_2_39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_2_39.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_2_39.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_2_39.Value = ""
        '' 
        ''txtNota_2_40
        '' 
        Dim formattingRule94 As New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule94.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota40", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule94.Style.Color = System.Drawing.Color.Red
        Me.txtNota_2_40.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule94})
        Me.txtNota_2_40.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtNota_2_40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(33.28999710083008R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_2_40.Name = "txtNota_2_40"
        Me.txtNota_2_40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.73999994993209839R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtNota_2_40.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_2_40.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_2_40.Style.Font.Bold = True
        Me.txtNota_2_40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_2_40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_2_40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_2_40.Value = ""
        '' 
        ''txtNota_2_41
        '' 
        Dim formattingRule95 As New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule95.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota41", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule95.Style.Color = System.Drawing.Color.Red
        Me.txtNota_2_41.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule95})
        Me.txtNota_2_41.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtNota_2_41.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(34.029998779296875R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_2_41.Name = "txtNota_2_41"
        Me.txtNota_2_41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.73999994993209839R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtNota_2_41.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_2_41.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_2_41.Style.Font.Bold = True
        Me.txtNota_2_41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_2_41.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_2_41.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_2_41.Value = ""
        '' 
        ''txtNota_2_42
        '' 
        Dim formattingRule96 As New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule96.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota42", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule96.Style.Color = System.Drawing.Color.Red
        Me.txtNota_2_42.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule96})
        Me.txtNota_2_42.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtNota_2_42.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(34.769996643066406R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_2_42.Name = "txtNota_2_42"
        Me.txtNota_2_42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.73999994993209839R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtNota_2_42.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_2_42.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_2_42.Style.Font.Bold = True
        Me.txtNota_2_42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_2_42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_2_42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_2_42.Value = ""
        '' 
        ''txtNota_2_43
        '' 
        Dim formattingRule97 As New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule97.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota43", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule97.Style.Color = System.Drawing.Color.Red
        Me.txtNota_2_43.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule97})
        Me.txtNota_2_43.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtNota_2_43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(35.5099983215332R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_2_43.Name = "txtNota_2_43"
        Me.txtNota_2_43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.73999994993209839R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtNota_2_43.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_2_43.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_2_43.Style.Font.Bold = True
        Me.txtNota_2_43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_2_43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_2_43.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_2_43.Value = ""
        '' 
        ''txtNota_2_44
        '' 
        Dim formattingRule98 As New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule98.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota44", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule98.Style.Color = System.Drawing.Color.Red
        Me.txtNota_2_44.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule98})
        Me.txtNota_2_44.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtNota_2_44.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(36.25R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_2_44.Name = "txtNota_2_44"
        Me.txtNota_2_44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.73999994993209839R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtNota_2_44.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_2_44.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota_2_44.Style.Font.Bold = True
        Me.txtNota_2_44.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtNota_2_44.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota_2_44.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota_2_44.Value = ""
        '' 
        ''txtNota_2_45
        '' 
        Dim formattingRule99 As New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule99.Filters.Add(New Telerik.Reporting.Filter("= Fields.Cabecalho.ComFaltaNota45", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule99.Style.Color = System.Drawing.Color.Red
        Me.txtNota_2_45.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule99})
        Me.txtNota_2_45.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtNota_2_45.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(36.98999786376953R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota_2_45.Name = "txtNota_2_45"
        Me.txtNota_2_45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.73999994993209839R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtNota_2_45.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota_2_45.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid

    End Sub
End Class

Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos.EB115
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart7()
        Dim FormattingRule23 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule24 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule25 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule26 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule27 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule28 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule29 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule30 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule31 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule32 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule33 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule34 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule35 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule36 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim tablegroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tablegroup22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim FormattingRule37 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule38 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        '
        'FormattingRule23
        '
        FormattingRule23.Filters.Add(New Telerik.Reporting.Filter("= Fields.PintarColuna13", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule23.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule23.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule23.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'FormattingRule24
        '
        FormattingRule24.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule24.Style.Color = System.Drawing.Color.Navy
        FormattingRule24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        FormattingRule24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox169.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule23, FormattingRule24})
        Me.TextBox169.Name = "TextBox169"
        Me.TextBox169.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox169.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox169.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox169.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox169.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox169.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox169.Style.Color = System.Drawing.Color.Black
        Me.TextBox169.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox169.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox169.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox169.Value = "= Fields.C13"
        Me.TextBox170.Angle = 0R
        Me.TextBox170.CanGrow = False
        '
        'FormattingRule25
        '
        FormattingRule25.Filters.Add(New Telerik.Reporting.Filter("= Fields.PintarColuna14", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule25.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule25.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule25.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox170.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule25, FormattingRule24})
        Me.TextBox170.Name = "TextBox170"
        Me.TextBox170.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox170.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox170.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox170.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox170.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox170.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox170.Style.Color = System.Drawing.Color.Black
        Me.TextBox170.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox170.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox170.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox170.Value = "= Fields.C14"
        Me.TextBox171.Angle = 0R
        Me.TextBox171.CanGrow = False
        '
        'FormattingRule26
        '
        FormattingRule26.Filters.Add(New Telerik.Reporting.Filter("= Fields.PintarColuna15", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule26.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule26.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule26.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox171.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule26, FormattingRule24})
        Me.TextBox171.Name = "TextBox171"
        Me.TextBox171.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox171.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox171.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox171.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox171.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox171.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox171.Style.Color = System.Drawing.Color.Black
        Me.TextBox171.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox171.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox171.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox171.Value = "= Fields.C15"
        Me.TextBox172.Angle = 0R
        Me.TextBox172.CanGrow = False
        '
        'FormattingRule27
        '
        FormattingRule27.Filters.Add(New Telerik.Reporting.Filter("= Fields.PintarColuna16", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule27.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule27.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule27.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox172.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule27, FormattingRule24})
        Me.TextBox172.Name = "TextBox172"
        Me.TextBox172.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox172.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox172.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox172.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox172.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox172.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox172.Style.Color = System.Drawing.Color.Black
        Me.TextBox172.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox172.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox172.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox172.Value = "= Fields.C16"
        Me.TextBox173.Angle = 0R
        Me.TextBox173.CanGrow = False
        '
        'FormattingRule28
        '
        FormattingRule28.Filters.Add(New Telerik.Reporting.Filter("= Fields.PintarColuna17", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule28.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule28.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule28.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox173.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule28, FormattingRule24})
        Me.TextBox173.Name = "TextBox173"
        Me.TextBox173.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox173.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox173.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox173.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox173.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox173.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox173.Style.Color = System.Drawing.Color.Black
        Me.TextBox173.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox173.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox173.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox173.Value = "= Fields.C17"
        Me.TextBox174.Angle = 0R
        Me.TextBox174.CanGrow = False
        '
        'FormattingRule29
        '
        FormattingRule29.Filters.Add(New Telerik.Reporting.Filter("= Fields.PintarColuna18", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule29.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule29.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule29.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox174.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule29, FormattingRule24})
        Me.TextBox174.Name = "TextBox174"
        Me.TextBox174.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox174.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox174.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox174.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox174.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox174.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox174.Style.Color = System.Drawing.Color.Black
        Me.TextBox174.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox174.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox174.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox174.Value = "= Fields.C18"
        Me.TextBox175.Angle = 0R
        Me.TextBox175.CanGrow = False
        '
        'FormattingRule30
        '
        FormattingRule30.Filters.Add(New Telerik.Reporting.Filter("= Fields.PintarColuna19", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule30.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule30.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule30.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox175.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule30, FormattingRule24})
        Me.TextBox175.Name = "TextBox175"
        Me.TextBox175.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000810623169R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox175.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox175.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox175.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox175.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox175.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox175.Style.Color = System.Drawing.Color.Black
        Me.TextBox175.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox175.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox175.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox175.Value = "= Fields.C19"
        Me.TextBox176.Angle = 0R
        Me.TextBox176.CanGrow = False
        '
        'FormattingRule31
        '
        FormattingRule31.Filters.Add(New Telerik.Reporting.Filter("= Fields.PintarColuna20", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule31.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule31.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule31.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox176.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule31, FormattingRule24})
        Me.TextBox176.Name = "TextBox176"
        Me.TextBox176.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox176.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox176.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox176.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox176.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox176.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox176.Style.Color = System.Drawing.Color.Black
        Me.TextBox176.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox176.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox176.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox176.Value = "= Fields.C20"
        Me.TextBox177.Angle = 0R
        Me.TextBox177.CanGrow = False
        '
        'FormattingRule32
        '
        FormattingRule32.Filters.Add(New Telerik.Reporting.Filter("= Fields.PintarColuna21", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule32.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule32.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule32.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox177.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule32, FormattingRule24})
        Me.TextBox177.Name = "TextBox177"
        Me.TextBox177.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox177.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox177.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox177.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox177.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox177.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox177.Style.Color = System.Drawing.Color.Black
        Me.TextBox177.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox177.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox177.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox177.Value = "= Fields.C21"
        Me.TextBox178.Angle = 0R
        Me.TextBox178.CanGrow = False
        '
        'FormattingRule33
        '
        FormattingRule33.Filters.Add(New Telerik.Reporting.Filter("= Fields.PintarColuna22", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule33.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule33.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule33.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox178.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule33, FormattingRule24})
        Me.TextBox178.Name = "TextBox178"
        Me.TextBox178.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox178.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox178.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox178.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox178.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox178.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox178.Style.Color = System.Drawing.Color.Black
        Me.TextBox178.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox178.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox178.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox178.Value = "= Fields.C22"
        Me.TextBox179.Angle = 0R
        Me.TextBox179.CanGrow = False
        '
        'FormattingRule34
        '
        FormattingRule34.Filters.Add(New Telerik.Reporting.Filter("= Fields.PintarColuna23", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule34.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule34.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule34.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox179.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule34, FormattingRule24})
        Me.TextBox179.Name = "TextBox179"
        Me.TextBox179.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000810623169R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox179.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox179.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox179.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox179.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox179.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox179.Style.Color = System.Drawing.Color.Black
        Me.TextBox179.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox179.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox179.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox179.Value = "= Fields.C23"
        Me.TextBox180.Angle = 0R
        Me.TextBox180.CanGrow = False
        '
        'FormattingRule35
        '
        FormattingRule35.Filters.Add(New Telerik.Reporting.Filter("= Fields.PintarColuna24", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule35.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule35.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule35.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox180.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule35, FormattingRule24})
        Me.TextBox180.Name = "TextBox180"
        Me.TextBox180.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9149999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox180.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox180.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox180.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox180.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox180.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox180.Style.Color = System.Drawing.Color.Black
        Me.TextBox180.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox180.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox180.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox180.Value = "= Fields.C24"
        Me.TextBox104.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.767910957336426R))
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.989582061767578R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.TextBox104.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox104.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox104.Style.Color = System.Drawing.Color.Black
        Me.TextBox104.Value = ""
        '
        'FormattingRule36
        '
        FormattingRule36.Filters.Add(New Telerik.Reporting.Filter("=Fields.Maisde24", Telerik.Reporting.FilterOperator.Equal, "False"))
        FormattingRule36.Style.Visible = False
        Me.detail.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule36})
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(4.050198554992676R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table3, Me.TextBox49})
        Me.detail.Name = "detail"
        '
        'Table3
        '
        Me.Table3.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.Parametro"))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9999999403953552R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(6.999997615814209R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9150000810623169R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R)))
        Me.Table3.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table3.Body.SetCellContent(0, 0, Me.TextBox51)
        Me.Table3.Body.SetCellContent(0, 1, Me.TextBox52)
        Me.Table3.Body.SetCellContent(0, 13, Me.TextBox103)
        Me.Table3.Body.SetCellContent(0, 12, Me.TextBox65)
        Me.Table3.Body.SetCellContent(0, 11, Me.TextBox64)
        Me.Table3.Body.SetCellContent(0, 10, Me.TextBox63)
        Me.Table3.Body.SetCellContent(0, 9, Me.TextBox62)
        Me.Table3.Body.SetCellContent(0, 8, Me.TextBox61)
        Me.Table3.Body.SetCellContent(0, 7, Me.TextBox60)
        Me.Table3.Body.SetCellContent(0, 6, Me.TextBox59)
        Me.Table3.Body.SetCellContent(0, 5, Me.TextBox58)
        Me.Table3.Body.SetCellContent(0, 4, Me.TextBox57)
        Me.Table3.Body.SetCellContent(0, 3, Me.TextBox56)
        Me.Table3.Body.SetCellContent(0, 2, Me.TextBox55)
        tablegroup8.Name = "Group4"
        tablegroup8.ReportItem = Me.TextBox66
        tablegroup9.Name = "Group5"
        tablegroup9.ReportItem = Me.TextBox67
        tablegroup7.ChildGroups.Add(tablegroup8)
        tablegroup7.ChildGroups.Add(tablegroup9)
        tablegroup7.Name = "Group1"
        tablegroup7.ReportItem = Me.TextBox68
        tablegroup10.Name = "Group3"
        tablegroup10.ReportItem = Me.TextBox108
        tablegroup11.Name = "Group2"
        tablegroup11.ReportItem = Me.TextBox69
        tablegroup12.Name = "Group6"
        tablegroup12.ReportItem = Me.TextBox70
        tablegroup13.Name = "Group7"
        tablegroup13.ReportItem = Me.TextBox71
        tablegroup14.Name = "Group8"
        tablegroup14.ReportItem = Me.TextBox72
        tablegroup15.Name = "Group9"
        tablegroup15.ReportItem = Me.TextBox75
        tablegroup16.Name = "Group10"
        tablegroup16.ReportItem = Me.TextBox76
        tablegroup17.Name = "Group11"
        tablegroup17.ReportItem = Me.TextBox87
        tablegroup18.Name = "Group12"
        tablegroup18.ReportItem = Me.TextBox98
        tablegroup19.Name = "Group13"
        tablegroup19.ReportItem = Me.TextBox99
        tablegroup20.Name = "Group14"
        tablegroup20.ReportItem = Me.TextBox101
        tablegroup21.Name = "Group15"
        tablegroup21.ReportItem = Me.TextBox102
        Me.Table3.ColumnGroups.Add(tablegroup7)
        Me.Table3.ColumnGroups.Add(tablegroup10)
        Me.Table3.ColumnGroups.Add(tablegroup11)
        Me.Table3.ColumnGroups.Add(tablegroup12)
        Me.Table3.ColumnGroups.Add(tablegroup13)
        Me.Table3.ColumnGroups.Add(tablegroup14)
        Me.Table3.ColumnGroups.Add(tablegroup15)
        Me.Table3.ColumnGroups.Add(tablegroup16)
        Me.Table3.ColumnGroups.Add(tablegroup17)
        Me.Table3.ColumnGroups.Add(tablegroup18)
        Me.Table3.ColumnGroups.Add(tablegroup19)
        Me.Table3.ColumnGroups.Add(tablegroup20)
        Me.Table3.ColumnGroups.Add(tablegroup21)
        Me.Table3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox51, Me.TextBox52, Me.TextBox103, Me.TextBox65, Me.TextBox64, Me.TextBox63, Me.TextBox62, Me.TextBox61, Me.TextBox60, Me.TextBox59, Me.TextBox58, Me.TextBox57, Me.TextBox56, Me.TextBox55, Me.TextBox68, Me.TextBox66, Me.TextBox67, Me.TextBox108, Me.TextBox69, Me.TextBox70, Me.TextBox71, Me.TextBox72, Me.TextBox75, Me.TextBox76, Me.TextBox87, Me.TextBox98, Me.TextBox99, Me.TextBox101, Me.TextBox102})
        Me.Table3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.16770778596401215R))
        Me.Table3.Name = "Table3"
        tablegroup22.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        tablegroup22.Name = "DetailGroup"
        Me.Table3.RowGroups.Add(tablegroup22)
        Me.Table3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.98000144958496R), Telerik.Reporting.Drawing.Unit.Cm(3.749999761581421R))
        Me.TextBox51.CanGrow = False
        '
        'FormattingRule37
        '
        FormattingRule37.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule37.Style.Color = System.Drawing.Color.Navy
        FormattingRule37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        FormattingRule37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule37.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox51.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule37})
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9999998211860657R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox51.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox51.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox51.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox51.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox51.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox51.Style.Color = System.Drawing.Color.Black
        Me.TextBox51.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox51.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox51.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox51.Value = "= Fields.NumAluno"
        Me.TextBox52.CanGrow = False
        '
        'FormattingRule38
        '
        FormattingRule38.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule38.Style.Color = System.Drawing.Color.Navy
        FormattingRule38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        FormattingRule38.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox52.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule38})
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox52.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox52.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox52.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox52.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox52.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox52.Style.Color = System.Drawing.Color.Black
        Me.TextBox52.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox52.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox52.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox52.Value = "= Fields.NomeAluno"
        Me.TextBox103.Angle = 0R
        Me.TextBox103.CanGrow = False
    End Sub
End Class
End Namespace

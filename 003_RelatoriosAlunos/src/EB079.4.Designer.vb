Namespace Relatorios.Alunos
Partial Class EB079
    Inherits Telerik.Reporting.Report

    #Region "Component Designer generated code"

    Private Sub InitializeComponentPart4()
        Dim formattingRule19 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule20 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule21 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule22 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule23 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule39 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        '
        'TextBox11
        '
        formattingRule19.Filters.Add(New Telerik.Reporting.Filter("= Fields.Conf.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule19.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule19.Style.BackgroundColor = System.Drawing.Color.Silver
        formattingRule19.Style.BorderColor.Default = System.Drawing.Color.White
        formattingRule19.Style.BorderColor.Left = System.Drawing.Color.Silver
        formattingRule19.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        formattingRule19.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        formattingRule19.Style.Color = System.Drawing.Color.Navy
        formattingRule19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        formattingRule19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        formattingRule20.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule20.Style.Color = System.Drawing.Color.Navy
        formattingRule20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        formattingRule20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule19, formattingRule20})
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9999994039535522R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox11.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox11.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox11.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox11.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox11.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox11.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox11.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox11.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox11.Style.Color = System.Drawing.Color.Black
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.StyleName = ""
        Me.TextBox11.Value = "= Fields.Data.NumMatric"
        '
        'TextBox12
        '
        Me.TextBox12.CanGrow = False
        formattingRule21.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule21.Style.Color = System.Drawing.Color.Navy
        formattingRule21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        formattingRule21.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2R)
        formattingRule21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        formattingRule21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        formattingRule22.Filters.Add(New Telerik.Reporting.Filter("= Fields.Conf.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule22.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule22.Style.BackgroundColor = System.Drawing.Color.Silver
        formattingRule22.Style.BorderColor.Default = System.Drawing.Color.White
        formattingRule22.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        formattingRule22.Style.Color = System.Drawing.Color.Navy
        formattingRule22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        formattingRule22.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2R)
        formattingRule22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        formattingRule22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule21, formattingRule22})
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0000996589660645R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox12.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox12.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox12.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox12.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox12.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox12.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox12.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox12.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox12.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox12.Style.Color = System.Drawing.Color.Black
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox12.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox12.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.StyleName = ""
        Me.TextBox12.Value = "= Fields.Data.Nome"
        '
        'txtAbcense13
        '
        Me.txtAbcense13.CanGrow = False
        formattingRule23.Filters.Add(New Telerik.Reporting.Filter("= Fields.Conf.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule23.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule23.Style.BackgroundColor = System.Drawing.Color.Silver
        formattingRule23.Style.BorderColor.Default = System.Drawing.Color.White
        formattingRule23.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        formattingRule23.Style.Color = System.Drawing.Color.Navy
        formattingRule23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        formattingRule23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense13.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule23, formattingRule20})
        Me.txtAbcense13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.000400543212891R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.txtAbcense13.Name = "txtAbcense13"
        Me.txtAbcense13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtAbcense13.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.txtAbcense13.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtAbcense13.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAbcense13.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.txtAbcense13.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAbcense13.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAbcense13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense13.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcense13.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcense13.Style.Color = System.Drawing.Color.Black
        Me.txtAbcense13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.txtAbcense13.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtAbcense13.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtAbcense13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcense13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense13.StyleName = ""
        Me.txtAbcense13.Value = "= Fields.Data.F1"
        '
        'Textbox14
        '
        Me.Textbox14.CanGrow = False
        Me.Textbox14.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule23, formattingRule20})
        Me.Textbox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.400600910186768R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.Textbox14.Name = "Textbox14"
        Me.Textbox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4177742898464203R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.Textbox14.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.Textbox14.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.Textbox14.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Textbox14.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.Textbox14.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.Textbox14.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.Textbox14.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Textbox14.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.Textbox14.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.Textbox14.Style.Color = System.Drawing.Color.Black
        Me.Textbox14.Style.Font.Bold = True
        Me.Textbox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.Textbox14.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.Textbox14.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.Textbox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Textbox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Textbox14.StyleName = ""
        Me.Textbox14.Value = "= Fields.Data.N1"
        '
        'txtAbcense15
        '
        Me.txtAbcense15.CanGrow = False
        Me.txtAbcense15.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule23, formattingRule20})
        Me.txtAbcense15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.818574905395508R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.txtAbcense15.Name = "txtAbcense15"
        Me.txtAbcense15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtAbcense15.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.txtAbcense15.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtAbcense15.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAbcense15.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.txtAbcense15.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAbcense15.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAbcense15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense15.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcense15.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcense15.Style.Color = System.Drawing.Color.Black
        Me.txtAbcense15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.txtAbcense15.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtAbcense15.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtAbcense15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcense15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense15.StyleName = ""
        Me.txtAbcense15.Value = "= Fields.Data.F2"
        '
        'TextBox18
        '
        Me.TextBox18.CanGrow = False
        Me.TextBox18.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule23, formattingRule20})
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.218775272369385R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox18.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox18.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox18.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox18.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox18.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox18.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox18.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox18.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox18.Style.Color = System.Drawing.Color.Black
        Me.TextBox18.Style.Font.Bold = True
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox18.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox18.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.StyleName = ""
        Me.TextBox18.Value = "= Fields.Data.N2"
        '
        'txtAbcense20
        '
        Me.txtAbcense20.CanGrow = False
        Me.txtAbcense20.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule23, formattingRule20})
        Me.txtAbcense20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.6189751625061035R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.txtAbcense20.Name = "txtAbcense20"
        Me.txtAbcense20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtAbcense20.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.txtAbcense20.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtAbcense20.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAbcense20.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.txtAbcense20.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAbcense20.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAbcense20.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense20.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcense20.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcense20.Style.Color = System.Drawing.Color.Black
        Me.txtAbcense20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.txtAbcense20.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtAbcense20.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtAbcense20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcense20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense20.StyleName = ""
        Me.txtAbcense20.Value = "= Fields.Data.F3"
        '
        'TextBox21
        '
        Me.TextBox21.CanGrow = False
        Me.TextBox21.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule23, formattingRule20})
        Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.01917552947998R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox21.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox21.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox21.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox21.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox21.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox21.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox21.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox21.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox21.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox21.Style.Color = System.Drawing.Color.Black
        Me.TextBox21.Style.Font.Bold = True
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox21.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox21.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox21.StyleName = ""
        Me.TextBox21.Value = "= Fields.Data.N3"
        '
        'txtAbcense24
        '
        Me.txtAbcense24.CanGrow = False
        Me.txtAbcense24.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule23, formattingRule20})
        Me.txtAbcense24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.4193754196167R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.txtAbcense24.Name = "txtAbcense24"
        Me.txtAbcense24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtAbcense24.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.txtAbcense24.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtAbcense24.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAbcense24.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.txtAbcense24.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAbcense24.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAbcense24.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense24.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcense24.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcense24.Style.Color = System.Drawing.Color.Black
        Me.txtAbcense24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.txtAbcense24.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtAbcense24.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtAbcense24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcense24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense24.StyleName = ""
        Me.txtAbcense24.Value = "= Fields.Data.F4"
        '
        'TextBox26
        '
        Me.TextBox26.CanGrow = False
        Me.TextBox26.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule23, formattingRule20})
        Me.TextBox26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.819575309753418R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox26.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox26.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox26.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox26.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox26.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox26.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox26.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox26.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox26.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox26.Style.Color = System.Drawing.Color.Black
        Me.TextBox26.Style.Font.Bold = True
        Me.TextBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox26.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox26.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox26.StyleName = ""
        Me.TextBox26.Value = "= Fields.Data.N4"
        '
        'txtAbcense27
        '
        Me.txtAbcense27.CanGrow = False
        Me.txtAbcense27.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule23, formattingRule20})
        Me.txtAbcense27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.219775199890137R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.txtAbcense27.Name = "txtAbcense27"
        Me.txtAbcense27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtAbcense27.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.txtAbcense27.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtAbcense27.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAbcense27.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.txtAbcense27.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAbcense27.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAbcense27.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense27.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcense27.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcense27.Style.Color = System.Drawing.Color.Black
        Me.txtAbcense27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.txtAbcense27.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtAbcense27.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtAbcense27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcense27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense27.StyleName = ""
        Me.txtAbcense27.Value = "= Fields.Data.F5"
        '
        'TextBox30
        '
        Me.TextBox30.CanGrow = False
        Me.TextBox30.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule23, formattingRule20})
        Me.TextBox30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.619975090026855R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox30.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox30.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox30.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox30.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox30.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox30.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox30.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox30.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox30.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox30.Style.Color = System.Drawing.Color.Black
        Me.TextBox30.Style.Font.Bold = True
        Me.TextBox30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox30.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox30.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox30.StyleName = ""
        Me.TextBox30.Value = "= Fields.Data.N5"
        '
        'txtAbcense32
        '
        Me.txtAbcense32.CanGrow = False
        Me.txtAbcense32.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule23, formattingRule20})
        Me.txtAbcense32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.020174980163574R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.txtAbcense32.Name = "txtAbcense32"
        Me.txtAbcense32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtAbcense32.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.txtAbcense32.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtAbcense32.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAbcense32.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.txtAbcense32.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAbcense32.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAbcense32.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense32.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcense32.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcense32.Style.Color = System.Drawing.Color.Black
        Me.txtAbcense32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.txtAbcense32.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtAbcense32.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtAbcense32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcense32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense32.StyleName = ""
        Me.txtAbcense32.Value = "= Fields.Data.F6"
        '
        'TextBox33
        '
        Me.TextBox33.CanGrow = False
        Me.TextBox33.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule23, formattingRule20})
        Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.42037582397461R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox33.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox33.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox33.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox33.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox33.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox33.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox33.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox33.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox33.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox33.Style.Color = System.Drawing.Color.Black
        Me.TextBox33.Style.Font.Bold = True
        Me.TextBox33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox33.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox33.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox33.StyleName = ""
        Me.TextBox33.Value = "= Fields.Data.N6"
        '
        'txtAbcense34
        '
        Me.txtAbcense34.CanGrow = False
        Me.txtAbcense34.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule23, formattingRule20})
        Me.txtAbcense34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.820575714111328R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtAbcense34.Name = "txtAbcense34"
        Me.txtAbcense34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtAbcense34.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.txtAbcense34.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtAbcense34.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAbcense34.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.txtAbcense34.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAbcense34.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAbcense34.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense34.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcense34.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcense34.Style.Color = System.Drawing.Color.Black
        Me.txtAbcense34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.txtAbcense34.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtAbcense34.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtAbcense34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcense34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense34.StyleName = ""
        Me.txtAbcense34.Value = "= Fields.Data.F7"
        '
        'TextBox36
        '
        Me.TextBox36.CanGrow = False
        Me.TextBox36.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule23, formattingRule20})
        Me.TextBox36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.220775604248047R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox36.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox36.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox36.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox36.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox36.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox36.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox36.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox36.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox36.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox36.Style.Color = System.Drawing.Color.Black
        Me.TextBox36.Style.Font.Bold = True
        Me.TextBox36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox36.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox36.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox36.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox36.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox36.StyleName = ""
        Me.TextBox36.Value = "= Fields.Data.N7"
        '
        'TextBox38
        '
        Me.TextBox38.CanGrow = False
        Me.TextBox38.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule23, formattingRule20})
        Me.TextBox38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.620975494384766R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox38.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox38.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox38.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox38.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox38.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox38.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox38.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox38.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox38.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox38.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox38.StyleName = ""
        Me.TextBox38.Value = "= Fields.Data.CFinalCompSocioCultural"
        '
        'txtAbcense40
        '
        Me.txtAbcense40.CanGrow = False
        Me.txtAbcense40.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule23, formattingRule20})
        Me.txtAbcense40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.121174812316895R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtAbcense40.Name = "txtAbcense40"
        Me.txtAbcense40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtAbcense40.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.txtAbcense40.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtAbcense40.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAbcense40.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.txtAbcense40.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAbcense40.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAbcense40.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense40.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcense40.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcense40.Style.Color = System.Drawing.Color.Black
        Me.txtAbcense40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.txtAbcense40.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtAbcense40.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtAbcense40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcense40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense40.StyleName = ""
        Me.txtAbcense40.Value = "= Fields.Data.F8"
        '
        'TextBox42
        '
        Me.TextBox42.CanGrow = False
        Me.TextBox42.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule23, formattingRule20})
        Me.TextBox42.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.521175384521484R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox42.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox42.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox42.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox42.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox42.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox42.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox42.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox42.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox42.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox42.Style.Color = System.Drawing.Color.Black
        Me.TextBox42.Style.Font.Bold = True
        Me.TextBox42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox42.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox42.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox42.StyleName = ""
        Me.TextBox42.Value = "= Fields.Data.N8"
        '
        'txtAbcense45
        '
        Me.txtAbcense45.CanGrow = False
        Me.txtAbcense45.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule23, formattingRule20})
        Me.txtAbcense45.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.921575546264648R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.txtAbcense45.Name = "txtAbcense45"
        Me.txtAbcense45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtAbcense45.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.txtAbcense45.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtAbcense45.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAbcense45.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.txtAbcense45.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAbcense45.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAbcense45.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense45.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcense45.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcense45.Style.Color = System.Drawing.Color.Black
        Me.txtAbcense45.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.txtAbcense45.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtAbcense45.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtAbcense45.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcense45.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense45.StyleName = ""
        Me.txtAbcense45.Value = "= Fields.Data.F9"
        '
        'TextBox46
        '
        Me.TextBox46.CanGrow = False
        Me.TextBox46.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule23, formattingRule20})
        Me.TextBox46.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.321775436401367R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox46.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox46.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox46.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox46.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox46.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox46.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox46.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox46.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox46.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox46.Style.Color = System.Drawing.Color.Black
        Me.TextBox46.Style.Font.Bold = True
        Me.TextBox46.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox46.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox46.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox46.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox46.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox46.StyleName = ""
        Me.TextBox46.Value = "= Fields.Data.N9"
        '
        'txtAbcense47
        '
        Me.txtAbcense47.CanGrow = False
        Me.txtAbcense47.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule23, formattingRule20})
        Me.txtAbcense47.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.721975326538086R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtAbcense47.Name = "txtAbcense47"
        Me.txtAbcense47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtAbcense47.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.txtAbcense47.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtAbcense47.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAbcense47.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.txtAbcense47.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAbcense47.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAbcense47.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense47.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcense47.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcense47.Style.Color = System.Drawing.Color.Black
        Me.txtAbcense47.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.txtAbcense47.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtAbcense47.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtAbcense47.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcense47.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense47.StyleName = ""
        Me.txtAbcense47.Value = "= Fields.Data.F10"
        '
        'TextBox48
        '
        Me.TextBox48.CanGrow = False
        Me.TextBox48.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule23, formattingRule20})
        Me.TextBox48.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.122175216674805R), Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331R))
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox48.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox48.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox48.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox48.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox48.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox48.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox48.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox48.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox48.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox48.Style.Color = System.Drawing.Color.Black
        Me.TextBox48.Style.Font.Bold = True
        Me.TextBox48.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox48.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox48.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox48.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox48.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox48.StyleName = ""
        Me.TextBox48.Value = "= Fields.Data.N10"
        '
        'TextBox49
        '
        Me.TextBox49.CanGrow = False
        Me.TextBox49.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule23, formattingRule20})
        Me.TextBox49.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.522375106811523R), Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331R))
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox49.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox49.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox49.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox49.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox49.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox49.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox49.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox49.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox49.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox49.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox49.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox49.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox49.StyleName = ""
        Me.TextBox49.Value = "= Fields.Data.CFinalCompCientifica"
        '
        'txtAbcense50
        '
        Me.txtAbcense50.CanGrow = False
        Me.txtAbcense50.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule23, formattingRule20})
        Me.txtAbcense50.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.022575378417969R), Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331R))
        Me.txtAbcense50.Name = "txtAbcense50"
        Me.txtAbcense50.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtAbcense50.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.txtAbcense50.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtAbcense50.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAbcense50.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.txtAbcense50.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAbcense50.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAbcense50.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense50.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcense50.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcense50.Style.Color = System.Drawing.Color.Black
        Me.txtAbcense50.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.txtAbcense50.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtAbcense50.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtAbcense50.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcense50.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense50.StyleName = ""
        Me.txtAbcense50.Value = "= Fields.Data.F11"
        '
        'TextBox51
        '
        Me.TextBox51.CanGrow = False
        Me.TextBox51.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule23, formattingRule20})
        Me.TextBox51.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.422776222229004R), Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331R))
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox51.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox51.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox51.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox51.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox51.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox51.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox51.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox51.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox51.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox51.Style.Color = System.Drawing.Color.Black
        Me.TextBox51.Style.Font.Bold = True
        Me.TextBox51.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox51.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox51.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox51.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox51.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox51.StyleName = ""
        Me.TextBox51.Value = "= Fields.Data.N11"
        '
        'txtAbcense52
        '
        Me.txtAbcense52.CanGrow = False
        Me.txtAbcense52.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule23, formattingRule20})
        Me.txtAbcense52.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.822976112365723R), Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331R))
        Me.txtAbcense52.Name = "txtAbcense52"
        Me.txtAbcense52.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtAbcense52.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.txtAbcense52.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtAbcense52.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAbcense52.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.txtAbcense52.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAbcense52.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAbcense52.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense52.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcense52.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcense52.Style.Color = System.Drawing.Color.Black
        Me.txtAbcense52.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.txtAbcense52.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtAbcense52.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtAbcense52.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcense52.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense52.StyleName = ""
        Me.txtAbcense52.Value = "= Fields.Data.F12"
        '
        'TextBox53
        '
        Me.TextBox53.CanGrow = False
        Me.TextBox53.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule23, formattingRule20})
        Me.TextBox53.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.222776412963867R), Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331R))
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox53.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox53.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox53.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox53.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox53.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox53.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox53.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox53.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox53.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox53.Style.Color = System.Drawing.Color.Black
        Me.TextBox53.Style.Font.Bold = True
        Me.TextBox53.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox53.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox53.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox53.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox53.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox53.StyleName = ""
        Me.TextBox53.Value = "= Fields.Data.N12"
        '
        'txtAbcense54
        '
        Me.txtAbcense54.CanGrow = False
        Me.txtAbcense54.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule23, formattingRule20})
        Me.txtAbcense54.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.623376846313477R), Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331R))
        Me.txtAbcense54.Name = "txtAbcense54"
        Me.txtAbcense54.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtAbcense54.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.txtAbcense54.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtAbcense54.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAbcense54.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.txtAbcense54.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAbcense54.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAbcense54.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense54.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcense54.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcense54.Style.Color = System.Drawing.Color.Black
        Me.txtAbcense54.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.txtAbcense54.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtAbcense54.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtAbcense54.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcense54.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense54.StyleName = ""
        Me.txtAbcense54.Value = "= Fields.Data.F13"
        '
        'TextBox57
        '
        Me.TextBox57.CanGrow = False
        Me.TextBox57.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule23, formattingRule20})
        Me.TextBox57.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.023576736450195R), Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331R))
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox57.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox57.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox57.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox57.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox57.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox57.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox57.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox57.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox57.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox57.Style.Color = System.Drawing.Color.Black
        Me.TextBox57.Style.Font.Bold = True
        Me.TextBox57.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox57.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox57.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox57.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox57.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox57.StyleName = ""
        Me.TextBox57.Value = "= Fields.Data.N13"
        '
        'txtAbcense58
        '
        Me.txtAbcense58.CanGrow = False
        Me.txtAbcense58.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule23, formattingRule20})
        Me.txtAbcense58.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.423776626586914R), Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331R))
        Me.txtAbcense58.Name = "txtAbcense58"
        Me.txtAbcense58.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtAbcense58.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.txtAbcense58.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtAbcense58.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAbcense58.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.txtAbcense58.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAbcense58.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAbcense58.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense58.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcense58.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcense58.Style.Color = System.Drawing.Color.Black
        Me.txtAbcense58.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.txtAbcense58.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtAbcense58.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtAbcense58.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcense58.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense58.StyleName = ""
        Me.txtAbcense58.Value = "= Fields.Data.F14"
        '
        'TextBox62
        '
        Me.TextBox62.CanGrow = False
        Me.TextBox62.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule23, formattingRule20})
        Me.TextBox62.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.823976516723633R), Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331R))
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox62.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox62.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox62.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox62.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox62.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox62.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox62.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox62.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox62.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox62.Style.Color = System.Drawing.Color.Black
        Me.TextBox62.Style.Font.Bold = True
        Me.TextBox62.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox62.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox62.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox62.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox62.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox62.StyleName = ""
        Me.TextBox62.Value = "= Fields.Data.N14"
        '
        'txtAbcense65
        '
        Me.txtAbcense65.CanGrow = False
        Me.txtAbcense65.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule23, formattingRule20})
        Me.txtAbcense65.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.22417640686035R), Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331R))
        Me.txtAbcense65.Name = "txtAbcense65"
        Me.txtAbcense65.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtAbcense65.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.txtAbcense65.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtAbcense65.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAbcense65.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.txtAbcense65.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAbcense65.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAbcense65.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense65.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcense65.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcense65.Style.Color = System.Drawing.Color.Black
        Me.txtAbcense65.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.txtAbcense65.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtAbcense65.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtAbcense65.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcense65.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense65.StyleName = ""
        Me.txtAbcense65.Value = "= Fields.Data.F15"
        '
        'TextBox66
        '
        Me.TextBox66.CanGrow = False
        Me.TextBox66.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule23, formattingRule20})
        Me.TextBox66.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.62437629699707R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox66.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox66.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox66.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox66.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox66.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox66.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox66.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox66.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox66.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox66.Style.Color = System.Drawing.Color.Black
        Me.TextBox66.Style.Font.Bold = True
        Me.TextBox66.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox66.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox66.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox66.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox66.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox66.StyleName = ""
        Me.TextBox66.Value = "= Fields.Data.N15"
        '
        'txtAbcense68
        '
        Me.txtAbcense68.CanGrow = False
        Me.txtAbcense68.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule23, formattingRule20})
        Me.txtAbcense68.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.02457618713379R), Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331R))
        Me.txtAbcense68.Name = "txtAbcense68"
        Me.txtAbcense68.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtAbcense68.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.txtAbcense68.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtAbcense68.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAbcense68.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.txtAbcense68.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAbcense68.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAbcense68.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense68.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcense68.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcense68.Style.Color = System.Drawing.Color.Black
        Me.txtAbcense68.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.txtAbcense68.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtAbcense68.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtAbcense68.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcense68.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense68.StyleName = ""
        Me.txtAbcense68.Value = "= Fields.Data.F16"
        '
        'TextBox69
        '
        Me.TextBox69.CanGrow = False
        Me.TextBox69.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule23, formattingRule20})
        Me.TextBox69.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.424776077270508R), Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331R))
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox69.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox69.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox69.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox69.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox69.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox69.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox69.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox69.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox69.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox69.Style.Color = System.Drawing.Color.Black
        Me.TextBox69.Style.Font.Bold = True
        Me.TextBox69.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox69.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox69.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox69.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox69.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox69.StyleName = ""
        Me.TextBox69.Value = "= Fields.Data.N16"
        '
        'txtAbcense70
        '
        Me.txtAbcense70.CanGrow = False
        Me.txtAbcense70.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule23, formattingRule20})
        Me.txtAbcense70.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.824975967407227R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtAbcense70.Name = "txtAbcense70"
        Me.txtAbcense70.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtAbcense70.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.txtAbcense70.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtAbcense70.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAbcense70.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.txtAbcense70.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAbcense70.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAbcense70.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense70.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcense70.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcense70.Style.Color = System.Drawing.Color.Black
        Me.txtAbcense70.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.txtAbcense70.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtAbcense70.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtAbcense70.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcense70.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense70.StyleName = ""
        Me.txtAbcense70.Value = "= Fields.Data.F17"
        '
        'TextBox71
        '
        Me.TextBox71.CanGrow = False
        Me.TextBox71.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule23, formattingRule20})
        Me.TextBox71.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.225175857543945R), Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331R))
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox71.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox71.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox71.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox71.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox71.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox71.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox71.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox71.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox71.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox71.Style.Color = System.Drawing.Color.Black
        Me.TextBox71.Style.Font.Bold = True
        Me.TextBox71.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox71.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox71.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox71.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox71.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox71.StyleName = ""
        Me.TextBox71.Value = "= Fields.Data.N17"
        '
        'TextBox73
        '
        Me.TextBox73.CanGrow = False
        Me.TextBox73.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule23, formattingRule20})
        Me.TextBox73.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.625375747680664R), Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331R))
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox73.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox73.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox73.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox73.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox73.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox73.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox73.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox73.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox73.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox73.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox73.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox73.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox73.StyleName = ""
        Me.TextBox73.Value = "= Fields.Data.CFinalCompTecnologica"
        '
        'txtAbcense74
        '
        Me.txtAbcense74.CanGrow = False
        Me.txtAbcense74.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule23, formattingRule20})
        Me.txtAbcense74.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.12557601928711R), Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331R))
        Me.txtAbcense74.Name = "txtAbcense74"
        Me.txtAbcense74.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtAbcense74.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.txtAbcense74.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtAbcense74.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAbcense74.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.txtAbcense74.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAbcense74.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAbcense74.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense74.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcense74.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcense74.Style.Color = System.Drawing.Color.Black
        Me.txtAbcense74.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.txtAbcense74.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtAbcense74.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtAbcense74.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcense74.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense74.StyleName = ""
        Me.txtAbcense74.Value = "= Fields.Data.F18"
        '
        'TextBox76
        '
        Me.TextBox76.CanGrow = False
        Me.TextBox76.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule23, formattingRule20})
        Me.TextBox76.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.52577781677246R), Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331R))
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox76.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox76.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox76.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox76.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox76.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox76.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox76.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox76.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox76.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox76.Style.Color = System.Drawing.Color.Black
        Me.TextBox76.Style.Font.Bold = True
        Me.TextBox76.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox76.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox76.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox76.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox76.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox76.StyleName = ""
        Me.TextBox76.Value = "= Fields.Data.N18"
        '
        'txtAbcense77
        '
        Me.txtAbcense77.CanGrow = False
        Me.txtAbcense77.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule23, formattingRule20})
        Me.txtAbcense77.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.92597770690918R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtAbcense77.Name = "txtAbcense77"
        Me.txtAbcense77.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtAbcense77.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.txtAbcense77.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtAbcense77.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAbcense77.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.txtAbcense77.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAbcense77.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAbcense77.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcense77.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcense77.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcense77.Style.Color = System.Drawing.Color.Black
        Me.txtAbcense77.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.txtAbcense77.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtAbcense77.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtAbcense77.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcense77.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcense77.StyleName = ""
        Me.txtAbcense77.Value = "= Fields.Data.F19"
        '
        'TextBox78
        '
        Me.TextBox78.CanGrow = False
        Me.TextBox78.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule23, formattingRule20})
        Me.TextBox78.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.3261775970459R), Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331R))
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox78.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox78.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox78.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox78.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox78.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox78.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox78.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox78.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox78.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox78.Style.Color = System.Drawing.Color.Black
        Me.TextBox78.Style.Font.Bold = True
        Me.TextBox78.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox78.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox78.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox78.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox78.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox78.StyleName = ""
        Me.TextBox78.Value = "= Fields.Data.N19"
        '
        'TextBox80
        '
        Me.TextBox80.CanGrow = False
        Me.TextBox80.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule23, formattingRule20})
        Me.TextBox80.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.726377487182617R), Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331R))
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox80.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox80.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox80.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox80.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox80.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox80.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox80.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox80.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox80.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox80.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox80.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox80.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox80.StyleName = ""
        Me.TextBox80.Value = "= Fields.Data.CFinalCompPratica"
        '
        'TextBox81
        '
        Me.TextBox81.CanGrow = False
        Me.TextBox81.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule23, formattingRule20})
        Me.TextBox81.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.226177215576172R), Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331R))
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2645838260650635R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox81.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox81.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox81.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox81.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox81.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox81.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox81.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox81.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox81.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox81.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox81.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox81.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox81.StyleName = ""
        Me.TextBox81.Value = "= Fields.Data.CFinalCurso"
        '
        'TextBox82
        '
        Me.TextBox82.CanGrow = False
        Me.TextBox82.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule23, formattingRule20})
        Me.TextBox82.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.4909610748291R), Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331R))
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1308882236480713R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox82.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox82.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox82.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox82.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox82.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox82.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox82.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox82.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox82.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox82.Style.Color = System.Drawing.Color.Black
        Me.TextBox82.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox82.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox82.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox82.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox82.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox82.StyleName = ""
        Me.TextBox82.Value = "= Fields.Data.Averbamentos"
        '
        'TextBox85
        '
        Me.TextBox85.CanGrow = False
        formattingRule39.Filters.Add(New Telerik.Reporting.Filter("= Fields.Conf.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule39.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule39.Style.BackgroundColor = System.Drawing.Color.Silver
        formattingRule39.Style.BorderColor.Default = System.Drawing.Color.White
        formattingRule39.Style.BorderColor.Right = System.Drawing.Color.Silver
        formattingRule39.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        formattingRule39.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        formattingRule39.Style.Color = System.Drawing.Color.Navy
        formattingRule39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        formattingRule39.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule39.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox85.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule20, formattingRule39})
    End Sub
    #End Region
End Class
End Namespace

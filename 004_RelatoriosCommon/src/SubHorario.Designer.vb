Partial Class SubHorario
    Inherits Telerik.Reporting.Report

    'Required by the Telerik Reporting Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ConditionalFormattingObject1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim ConditionalFormattingObject2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim ConditionalFormattingObject3 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.Panel2 = New Telerik.Reporting.Panel()
        Me.txtSabado = New Telerik.Reporting.TextBox()
        Me.txtSexta = New Telerik.Reporting.TextBox()
        Me.txtQuinta = New Telerik.Reporting.TextBox()
        Me.txtQuarta = New Telerik.Reporting.TextBox()
        Me.txtTerca = New Telerik.Reporting.TextBox()
        Me.txtSegunda = New Telerik.Reporting.TextBox()
        Me.txtHoras = New Telerik.Reporting.TextBox()
        Me.pnlContentSabado = New Telerik.Reporting.Panel()
        Me.pnlContentSexta = New Telerik.Reporting.Panel()
        Me.pnlContentQuinta = New Telerik.Reporting.Panel()
        Me.pnlContentQuarta = New Telerik.Reporting.Panel()
        Me.pnlContentTerca = New Telerik.Reporting.Panel()
        Me.pnlContentSegunda = New Telerik.Reporting.Panel()
        Me.pnlHoras = New Telerik.Reporting.Panel()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(0.779999971389771R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel2, Me.pnlContentSabado, Me.pnlContentSexta, Me.pnlContentQuinta, Me.pnlContentQuarta, Me.pnlContentTerca, Me.pnlContentSegunda, Me.pnlHoras})
        Me.detail.Name = "detail"
        Me.detail.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.detail.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.detail.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.detail.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'Panel2
        '
        Me.Panel2.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtSabado, Me.txtSexta, Me.txtQuinta, Me.txtQuarta, Me.txtTerca, Me.txtSegunda, Me.txtHoras})
        Me.Panel2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        '
        'txtSabado
        '
        Me.txtSabado.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtSabado.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.049997329711914R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtSabado.Name = "txtSabado"
        Me.txtSabado.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.950000047683716R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.txtSabado.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtSabado.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtSabado.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSabado.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.25R)
        Me.txtSabado.Style.Color = System.Drawing.Color.Navy
        Me.txtSabado.Style.Font.Name = "Microsoft Sans Serif"
        Me.txtSabado.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtSabado.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtSabado.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtSabado.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtSabado.StyleName = ""
        Me.txtSabado.Value = "Sábado"
        '
        'txtSexta
        '
        Me.txtSexta.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtSexta.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.099998474121094R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtSexta.Name = "txtSexta"
        Me.txtSexta.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.950000047683716R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.txtSexta.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtSexta.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtSexta.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSexta.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSexta.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.25R)
        Me.txtSexta.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.25R)
        Me.txtSexta.Style.Color = System.Drawing.Color.Navy
        Me.txtSexta.Style.Font.Name = "Microsoft Sans Serif"
        Me.txtSexta.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtSexta.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtSexta.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtSexta.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtSexta.StyleName = ""
        Me.txtSexta.Value = "6ª FEIRA"
        '
        'txtQuinta
        '
        Me.txtQuinta.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtQuinta.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.14999771118164R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtQuinta.Name = "txtQuinta"
        Me.txtQuinta.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.950000047683716R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.txtQuinta.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtQuinta.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtQuinta.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtQuinta.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtQuinta.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.25R)
        Me.txtQuinta.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.25R)
        Me.txtQuinta.Style.Color = System.Drawing.Color.Navy
        Me.txtQuinta.Style.Font.Name = "Microsoft Sans Serif"
        Me.txtQuinta.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtQuinta.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtQuinta.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtQuinta.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtQuinta.StyleName = ""
        Me.txtQuinta.Value = "5ª FEIRA"
        '
        'txtQuarta
        '
        Me.txtQuarta.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtQuarta.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.199997901916504R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtQuarta.Name = "txtQuarta"
        Me.txtQuarta.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.950000047683716R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.txtQuarta.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtQuarta.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtQuarta.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtQuarta.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtQuarta.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.25R)
        Me.txtQuarta.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.25R)
        Me.txtQuarta.Style.Color = System.Drawing.Color.Navy
        Me.txtQuarta.Style.Font.Name = "Microsoft Sans Serif"
        Me.txtQuarta.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtQuarta.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtQuarta.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtQuarta.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtQuarta.StyleName = ""
        Me.txtQuarta.Value = "4ª FEIRA"
        '
        'txtTerca
        '
        Me.txtTerca.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtTerca.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.249998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtTerca.Name = "txtTerca"
        Me.txtTerca.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.950000047683716R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.txtTerca.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtTerca.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtTerca.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTerca.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTerca.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.25R)
        Me.txtTerca.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.25R)
        Me.txtTerca.Style.Color = System.Drawing.Color.Navy
        Me.txtTerca.Style.Font.Name = "Microsoft Sans Serif"
        Me.txtTerca.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtTerca.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtTerca.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTerca.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTerca.Value = "3ª FEIRA"
        '
        'txtSegunda
        '
        Me.txtSegunda.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtSegunda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.300200343132019R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtSegunda.Name = "txtSegunda"
        Me.txtSegunda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9497976303100586R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.txtSegunda.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtSegunda.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtSegunda.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSegunda.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSegunda.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.25R)
        Me.txtSegunda.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.25R)
        Me.txtSegunda.Style.Color = System.Drawing.Color.Navy
        Me.txtSegunda.Style.Font.Name = "Microsoft Sans Serif"
        Me.txtSegunda.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtSegunda.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtSegunda.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtSegunda.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtSegunda.Value = "2ª FEIRA"
        '
        'txtHoras
        '
        Me.txtHoras.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtHoras.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtHoras.Name = "txtHoras"
        Me.txtHoras.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.txtHoras.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtHoras.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtHoras.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtHoras.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.25R)
        Me.txtHoras.Style.Color = System.Drawing.Color.Navy
        Me.txtHoras.Style.Font.Name = "Microsoft Sans Serif"
        Me.txtHoras.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtHoras.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtHoras.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtHoras.Value = "Horas"
        '
        'pnlContentSabado
        '
        Me.pnlContentSabado.Docking = Telerik.Reporting.DockingStyle.Right
        Me.pnlContentSabado.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.05019760131836R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.pnlContentSabado.Name = "pnlContentSabado"
        Me.pnlContentSabado.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.949800729751587R), Telerik.Reporting.Drawing.Unit.Inch(0.3862992227077484R))
        Me.pnlContentSabado.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.pnlContentSabado.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.pnlContentSabado.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.pnlContentSabado.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.pnlContentSabado.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.pnlContentSabado.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        '
        'pnlContentSexta
        '
        Me.pnlContentSexta.Docking = Telerik.Reporting.DockingStyle.Right
        Me.pnlContentSexta.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.099998474121094R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.pnlContentSexta.Name = "pnlContentSexta"
        Me.pnlContentSexta.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9501991271972656R), Telerik.Reporting.Drawing.Unit.Inch(0.3862992227077484R))
        Me.pnlContentSexta.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.pnlContentSexta.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.pnlContentSexta.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.pnlContentSexta.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.pnlContentSexta.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.25R)
        Me.pnlContentSexta.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.pnlContentSexta.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        '
        'pnlContentQuinta
        '
        Me.pnlContentQuinta.Docking = Telerik.Reporting.DockingStyle.Right
        Me.pnlContentQuinta.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.14999771118164R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.pnlContentQuinta.Name = "pnlContentQuinta"
        Me.pnlContentQuinta.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.950000047683716R), Telerik.Reporting.Drawing.Unit.Inch(0.3862992227077484R))
        Me.pnlContentQuinta.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.pnlContentQuinta.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.pnlContentQuinta.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.pnlContentQuinta.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.pnlContentQuinta.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.25R)
        Me.pnlContentQuinta.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.pnlContentQuinta.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        '
        'pnlContentQuarta
        '
        Me.pnlContentQuarta.Docking = Telerik.Reporting.DockingStyle.Right
        Me.pnlContentQuarta.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.200197696685791R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.pnlContentQuarta.Name = "pnlContentQuarta"
        Me.pnlContentQuarta.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9498002529144287R), Telerik.Reporting.Drawing.Unit.Inch(0.3862992227077484R))
        Me.pnlContentQuarta.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.pnlContentQuarta.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.pnlContentQuarta.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.pnlContentQuarta.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.pnlContentQuarta.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.25R)
        Me.pnlContentQuarta.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.pnlContentQuarta.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        '
        'pnlContentTerca
        '
        Me.pnlContentTerca.Docking = Telerik.Reporting.DockingStyle.Right
        Me.pnlContentTerca.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.250197410583496R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.pnlContentTerca.Name = "pnlContentTerca"
        Me.pnlContentTerca.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.950000524520874R), Telerik.Reporting.Drawing.Unit.Inch(0.3862992227077484R))
        Me.pnlContentTerca.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.pnlContentTerca.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.pnlContentTerca.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.pnlContentTerca.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.pnlContentTerca.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.25R)
        Me.pnlContentTerca.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.pnlContentTerca.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        '
        'pnlContentSegunda
        '
        Me.pnlContentSegunda.Docking = Telerik.Reporting.DockingStyle.Right
        Me.pnlContentSegunda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.3002002239227295R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.pnlContentSegunda.Name = "pnlContentSegunda"
        Me.pnlContentSegunda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9499969482421875R), Telerik.Reporting.Drawing.Unit.Inch(0.3862992227077484R))
        Me.pnlContentSegunda.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.pnlContentSegunda.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.pnlContentSegunda.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.pnlContentSegunda.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.pnlContentSegunda.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.25R)
        Me.pnlContentSegunda.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.pnlContentSegunda.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        '
        'pnlHoras
        '
        Me.pnlHoras.Docking = Telerik.Reporting.DockingStyle.Left
        Me.pnlHoras.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.pnlHoras.Name = "pnlHoras"
        Me.pnlHoras.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3000003099441528R), Telerik.Reporting.Drawing.Unit.Inch(0.3862992227077484R))
        Me.pnlHoras.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.pnlHoras.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.pnlHoras.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.pnlHoras.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.pnlHoras.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.25R)
        '
        'TextBox14
        '
        ConditionalFormattingObject1.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        ConditionalFormattingObject1.Style.BorderColor.Top = System.Drawing.Color.Silver
        ConditionalFormattingObject1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        ConditionalFormattingObject2.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        ConditionalFormattingObject2.Style.Color = System.Drawing.Color.Navy
        Me.TextBox14.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ConditionalFormattingObject1, ConditionalFormattingObject2})
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.799283266067505R), Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R))
        Me.TextBox14.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox14.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox14.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox14.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox14.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.Value = ""
        '
        'TextBox18
        '
        Me.TextBox18.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ConditionalFormattingObject1, ConditionalFormattingObject2})
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.799283266067505R), Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R))
        Me.TextBox18.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox18.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox18.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.Value = ""
        '
        'TextBox21
        '
        Me.TextBox21.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ConditionalFormattingObject1, ConditionalFormattingObject2})
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.799283266067505R), Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R))
        Me.TextBox21.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox21.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox21.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox21.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox21.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox21.StyleName = ""
        Me.TextBox21.Value = ""
        '
        'TextBox23
        '
        Me.TextBox23.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ConditionalFormattingObject1, ConditionalFormattingObject2})
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.799283266067505R), Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R))
        Me.TextBox23.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox23.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox23.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox23.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox23.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox23.StyleName = ""
        Me.TextBox23.Value = ""
        '
        'TextBox25
        '
        Me.TextBox25.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ConditionalFormattingObject1, ConditionalFormattingObject2})
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.799283266067505R), Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R))
        Me.TextBox25.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox25.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox25.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox25.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox25.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox25.StyleName = ""
        Me.TextBox25.Value = ""
        '
        'TextBox27
        '
        Me.TextBox27.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ConditionalFormattingObject1, ConditionalFormattingObject2})
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.799283266067505R), Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R))
        Me.TextBox27.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox27.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox27.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox27.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox27.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox27.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox27.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox27.StyleName = ""
        Me.TextBox27.Value = ""
        '
        'TextBox8
        '
        ConditionalFormattingObject3.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        ConditionalFormattingObject3.Style.Color = System.Drawing.Color.Navy
        Me.TextBox8.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ConditionalFormattingObject3})
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.807422161102295R), Telerik.Reporting.Drawing.Unit.Cm(0.7000001668930054R))
        Me.TextBox8.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox8.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox8.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox8.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox8.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox8.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox8.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.Value = ""
        '
        'TextBox10
        '
        Me.TextBox10.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ConditionalFormattingObject3})
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.807422161102295R), Telerik.Reporting.Drawing.Unit.Cm(0.7000001668930054R))
        Me.TextBox10.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox10.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox10.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox10.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox10.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox10.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.Value = ""
        '
        'TextBox13
        '
        Me.TextBox13.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ConditionalFormattingObject3})
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.807422161102295R), Telerik.Reporting.Drawing.Unit.Cm(0.7000001668930054R))
        Me.TextBox13.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox13.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox13.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox13.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox13.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox13.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox13.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.StyleName = ""
        Me.TextBox13.Value = ""
        '
        'TextBox15
        '
        Me.TextBox15.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ConditionalFormattingObject3})
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.807422161102295R), Telerik.Reporting.Drawing.Unit.Cm(0.7000001668930054R))
        Me.TextBox15.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox15.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox15.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox15.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.StyleName = ""
        Me.TextBox15.Value = ""
        '
        'TextBox17
        '
        Me.TextBox17.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ConditionalFormattingObject3})
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.8074212074279785R), Telerik.Reporting.Drawing.Unit.Cm(0.7000001668930054R))
        Me.TextBox17.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox17.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox17.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox17.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.StyleName = ""
        Me.TextBox17.Value = ""
        '
        'TextBox19
        '
        Me.TextBox19.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ConditionalFormattingObject3})
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.787557363510132R), Telerik.Reporting.Drawing.Unit.Cm(0.7000001668930054R))
        Me.TextBox19.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox19.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox19.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox19.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox19.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox19.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox19.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox19.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.StyleName = ""
        Me.TextBox19.Value = ""
        '
        'ObjectDataSource1
        '
        Me.DataSource = Me.ObjectDataSource1
        '
        'SubHorario
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail})
        Me.Name = "EB067"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(18.999998092651367R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents detail As Telerik.Reporting.DetailSection
    Private WithEvents TextBox8 As Telerik.Reporting.TextBox
    Private WithEvents TextBox10 As Telerik.Reporting.TextBox
    Private WithEvents TextBox13 As Telerik.Reporting.TextBox
    Private WithEvents TextBox15 As Telerik.Reporting.TextBox
    Private WithEvents TextBox17 As Telerik.Reporting.TextBox
    Private WithEvents TextBox19 As Telerik.Reporting.TextBox
    Private WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    Private WithEvents TextBox14 As Telerik.Reporting.TextBox
    Private WithEvents TextBox18 As Telerik.Reporting.TextBox
    Private WithEvents TextBox21 As Telerik.Reporting.TextBox
    Private WithEvents TextBox23 As Telerik.Reporting.TextBox
    Private WithEvents TextBox25 As Telerik.Reporting.TextBox
    Private WithEvents TextBox27 As Telerik.Reporting.TextBox
    Friend WithEvents Panel2 As Telerik.Reporting.Panel
    Friend WithEvents pnlContentSabado As Telerik.Reporting.Panel
    Friend WithEvents pnlContentSexta As Telerik.Reporting.Panel
    Friend WithEvents pnlContentQuinta As Telerik.Reporting.Panel
    Friend WithEvents pnlContentQuarta As Telerik.Reporting.Panel
    Friend WithEvents pnlContentTerca As Telerik.Reporting.Panel
    Friend WithEvents pnlContentSegunda As Telerik.Reporting.Panel
    Private WithEvents txtSabado As Telerik.Reporting.TextBox
    Private WithEvents txtSexta As Telerik.Reporting.TextBox
    Private WithEvents txtQuinta As Telerik.Reporting.TextBox
    Private WithEvents txtQuarta As Telerik.Reporting.TextBox
    Private WithEvents txtTerca As Telerik.Reporting.TextBox
    Private WithEvents txtSegunda As Telerik.Reporting.TextBox
    Private WithEvents txtHoras As Telerik.Reporting.TextBox
    Friend WithEvents pnlHoras As Telerik.Reporting.Panel
End Class

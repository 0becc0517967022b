Namespace Relatorios.Alunos
Partial Class Subreport_EB203
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart5()
        '
        'TextBox130
        '
        Me.TextBox130.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.5000011920928955R))
        Me.TextBox130.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox130.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox130.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox130.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox130.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox130.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox130.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox130.Style.Color = System.Drawing.Color.Black
        Me.TextBox130.Style.Font.Name = "Arial"
        Me.TextBox130.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox130.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox130.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox130.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox130.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox130.StyleName = ""
        Me.TextBox130.Value = " {Sum(Fields.F11)}"
        '
        'TextBox131
        '
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.5000011920928955R))
        Me.TextBox131.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox131.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox131.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox131.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox131.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox131.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox131.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox131.Style.Color = System.Drawing.Color.Black
        Me.TextBox131.Style.Font.Name = "Arial"
        Me.TextBox131.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox131.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox131.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox131.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox131.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox131.StyleName = ""
        Me.TextBox131.Value = " {Sum(Fields.F12)}"
        '
        'TextBox132
        '
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.5000011920928955R))
        Me.TextBox132.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox132.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox132.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox132.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox132.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox132.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox132.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox132.Style.Color = System.Drawing.Color.Black
        Me.TextBox132.Style.Font.Name = "Arial"
        Me.TextBox132.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox132.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox132.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox132.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox132.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox132.StyleName = ""
        Me.TextBox132.Value = " {Sum(Fields.F13)}"
        '
        'TextBox133
        '
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox133.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.5000011920928955R))
        Me.TextBox133.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox133.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox133.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox133.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox133.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox133.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox133.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox133.Style.Color = System.Drawing.Color.Black
        Me.TextBox133.Style.Font.Name = "Arial"
        Me.TextBox133.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox133.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox133.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox133.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox133.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox133.StyleName = ""
        Me.TextBox133.Value = " {Sum(Fields.F14)}"
        '
        'TextBox137
        '
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox137.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.5000011920928955R))
        Me.TextBox137.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox137.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox137.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox137.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox137.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox137.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox137.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox137.Style.Color = System.Drawing.Color.Black
        Me.TextBox137.Style.Font.Name = "Arial"
        Me.TextBox137.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox137.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox137.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox137.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox137.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox137.StyleName = ""
        Me.TextBox137.Value = " {Sum(Fields.F15)}"
        '
        'TextBox138
        '
        Me.TextBox138.Name = "TextBox138"
        Me.TextBox138.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.5000011920928955R))
        Me.TextBox138.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox138.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox138.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox138.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox138.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox138.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox138.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox138.Style.Color = System.Drawing.Color.Black
        Me.TextBox138.Style.Font.Name = "Arial"
        Me.TextBox138.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox138.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox138.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox138.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox138.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox138.StyleName = ""
        Me.TextBox138.Value = " {Sum(Fields.F16)}"
        '
        'TextBox139
        '
        Me.TextBox139.Name = "TextBox139"
        Me.TextBox139.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.5000011920928955R))
        Me.TextBox139.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox139.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox139.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox139.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox139.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox139.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox139.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox139.Style.Color = System.Drawing.Color.Black
        Me.TextBox139.Style.Font.Name = "Arial"
        Me.TextBox139.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox139.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox139.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox139.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox139.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox139.StyleName = ""
        Me.TextBox139.Value = " {Sum(Fields.F17)}"
        '
        'TextBox140
        '
        Me.TextBox140.Name = "TextBox140"
        Me.TextBox140.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.5000011920928955R))
        Me.TextBox140.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox140.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox140.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox140.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox140.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox140.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox140.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox140.Style.Color = System.Drawing.Color.Black
        Me.TextBox140.Style.Font.Name = "Arial"
        Me.TextBox140.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox140.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox140.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox140.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox140.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox140.StyleName = ""
        Me.TextBox140.Value = " {Sum(Fields.F18)}"
        '
        'TextBox141
        '
        Me.TextBox141.Name = "TextBox141"
        Me.TextBox141.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R), Telerik.Reporting.Drawing.Unit.Cm(0.5000011920928955R))
        Me.TextBox141.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox141.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox141.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox141.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox141.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox141.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox141.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox141.Style.Color = System.Drawing.Color.Black
        Me.TextBox141.Style.Font.Name = "Arial"
        Me.TextBox141.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox141.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox141.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox141.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox141.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox141.StyleName = ""
        Me.TextBox141.Value = " {Sum(Fields.F19)}"
        '
        'TextBox142
        '
        Me.TextBox142.Name = "TextBox142"
        Me.TextBox142.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.5000011920928955R))
        Me.TextBox142.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox142.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox142.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox142.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox142.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox142.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox142.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox142.Style.Color = System.Drawing.Color.Black
        Me.TextBox142.Style.Font.Name = "Arial"
        Me.TextBox142.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox142.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox142.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox142.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox142.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox142.StyleName = ""
        Me.TextBox142.Value = " {Sum(Fields.F20)}"
        '
        'TextBox144
        '
        Me.TextBox144.Name = "TextBox144"
        Me.TextBox144.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R), Telerik.Reporting.Drawing.Unit.Cm(0.5000011920928955R))
        Me.TextBox144.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox144.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox144.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox144.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox144.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox144.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox144.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox144.Style.Color = System.Drawing.Color.Black
        Me.TextBox144.Style.Font.Name = "Arial"
        Me.TextBox144.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox144.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox144.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox144.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox144.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox144.StyleName = ""
        Me.TextBox144.Value = " {Sum(Fields.F21)}"
        '
        'TextBox145
        '
        Me.TextBox145.Name = "TextBox145"
        Me.TextBox145.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.5000011920928955R))
        Me.TextBox145.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox145.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox145.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox145.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox145.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox145.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox145.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox145.Style.Color = System.Drawing.Color.Black
        Me.TextBox145.Style.Font.Name = "Arial"
        Me.TextBox145.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox145.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox145.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox145.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox145.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox145.StyleName = ""
        Me.TextBox145.Value = " {Sum(Fields.F22)}"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R)
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.detail.KeepTogether = True
        Me.detail.Name = "detail"
        Me.detail.PageBreak = Telerik.Reporting.PageBreak.None
        Me.detail.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.detail.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.detail.Style.Visible = False
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R)
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageFooterSection1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.pageFooterSection1.Style.Visible = True
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(Relatorios.Alunos.EB203_FaltasPorMotivo.Relatorio_Turmas.Source)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTextBox40})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'txtTextBox40
        '
        Me.txtTextBox40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.021377893164753914R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtTextBox40.Name = "txtTextBox40"
        Me.txtTextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.650543212890625R), Telerik.Reporting.Drawing.Unit.Cm(0.7400000095367432R))
        Me.txtTextBox40.Style.Font.Bold = True
        Me.txtTextBox40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.txtTextBox40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTextBox40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTextBox40.Value = "Mapa de faltas por motivo (turma/aluno)"
        '
        'txtAluno23
        '
        Me.txtAluno23.Angle = 270.0R
        Me.txtAluno23.Name = "txtAluno23"
        Me.txtAluno23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(4.749999046325684R))
        Me.txtAluno23.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtAluno23.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtAluno23.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAluno23.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtAluno23.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtAluno23.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtAluno23.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtAluno23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAluno23.StyleName = ""
        '
        'txtNumProcesso23
        '
        Me.txtNumProcesso23.Angle = 270.0R
        Me.txtNumProcesso23.Name = "txtNumProcesso23"
        Me.txtNumProcesso23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(1.6999996900558472R))
        Me.txtNumProcesso23.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtNumProcesso23.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNumProcesso23.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtNumProcesso23.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtNumProcesso23.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtNumProcesso23.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNumProcesso23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtNumProcesso23.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtNumProcesso23.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtNumProcesso23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNumProcesso23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNumProcesso23.StyleName = ""
        '
        'TextBox3
        '
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.5000011920928955R))
        Me.TextBox3.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox3.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox3.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox3.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox3.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox3.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.StyleName = ""
        Me.TextBox3.Value = "= IIF(Fields.F23 = 0,""--"",Fields.F23)"
        '
        'txtAluno24
        '
        Me.txtAluno24.Angle = 270.0R
        Me.txtAluno24.Name = "txtAluno24"
        Me.txtAluno24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(4.749999046325684R))
        Me.txtAluno24.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtAluno24.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtAluno24.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAluno24.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtAluno24.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtAluno24.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtAluno24.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtAluno24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAluno24.StyleName = ""
        '
        'txtNumProcesso24
        '
        Me.txtNumProcesso24.Angle = 270.0R
        Me.txtNumProcesso24.Name = "txtNumProcesso24"
        Me.txtNumProcesso24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(1.6999996900558472R))
        Me.txtNumProcesso24.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtNumProcesso24.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNumProcesso24.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtNumProcesso24.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtNumProcesso24.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtNumProcesso24.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNumProcesso24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtNumProcesso24.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtNumProcesso24.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtNumProcesso24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNumProcesso24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNumProcesso24.StyleName = ""
        '
        'TextBox7
        '
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.5000011920928955R))
        Me.TextBox7.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox7.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox7.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox7.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox7.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox7.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.StyleName = ""
        Me.TextBox7.Value = "= IIF(Fields.F24 = 0,""--"",Fields.F24)"
        '
        'TextBox8
        '
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.5000011920928955R))
        Me.TextBox8.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox8.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox8.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox8.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox8.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox8.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox8.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.StyleName = ""
        Me.TextBox8.Value = " {Sum(Fields.F24)}"
        '
        'txtAluno25
        '
        Me.txtAluno25.Angle = 270.0R
        Me.txtAluno25.Name = "txtAluno25"
        Me.txtAluno25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R), Telerik.Reporting.Drawing.Unit.Cm(4.749999046325684R))
        Me.txtAluno25.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtAluno25.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtAluno25.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAluno25.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtAluno25.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtAluno25.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtAluno25.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtAluno25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAluno25.StyleName = ""
        '
        'txtNumProcesso25
        '
        Me.txtNumProcesso25.Angle = 270.0R
        Me.txtNumProcesso25.Name = "txtNumProcesso25"
        Me.txtNumProcesso25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R), Telerik.Reporting.Drawing.Unit.Cm(1.6999996900558472R))
        Me.txtNumProcesso25.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtNumProcesso25.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNumProcesso25.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtNumProcesso25.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtNumProcesso25.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtNumProcesso25.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNumProcesso25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtNumProcesso25.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtNumProcesso25.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtNumProcesso25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNumProcesso25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNumProcesso25.StyleName = ""
        '
        'TextBox12
        '
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R), Telerik.Reporting.Drawing.Unit.Cm(0.5000011920928955R))
        Me.TextBox12.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox12.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox12.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox12.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox12.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox12.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox12.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.StyleName = ""
        Me.TextBox12.Value = "= IIF(Fields.F25 = 0,""--"",Fields.F25)"
        '
        'TextBox13
        '
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R), Telerik.Reporting.Drawing.Unit.Cm(0.5000011920928955R))
        Me.TextBox13.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox13.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox13.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox13.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox13.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox13.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox13.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.StyleName = ""
        Me.TextBox13.Value = " {Sum(Fields.F25)}"
        '
        'txtAluno26
        '
        Me.txtAluno26.Angle = 270.0R
        Me.txtAluno26.Name = "txtAluno26"
        Me.txtAluno26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(4.749999046325684R))
        Me.txtAluno26.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtAluno26.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtAluno26.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAluno26.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtAluno26.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtAluno26.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtAluno26.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtAluno26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAluno26.StyleName = ""
        '
        'txtNumProcesso26
        '
        Me.txtNumProcesso26.Angle = 270.0R
        Me.txtNumProcesso26.Name = "txtNumProcesso26"
        Me.txtNumProcesso26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(1.6999996900558472R))
        Me.txtNumProcesso26.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtNumProcesso26.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNumProcesso26.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtNumProcesso26.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtNumProcesso26.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtNumProcesso26.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNumProcesso26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtNumProcesso26.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtNumProcesso26.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtNumProcesso26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNumProcesso26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNumProcesso26.StyleName = ""
        '
        'TextBox17
        '
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.5000011920928955R))
        Me.TextBox17.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox17.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox17.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox17.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox17.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox17.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.StyleName = ""
        Me.TextBox17.Value = "= IIF(Fields.F26 = 0,""--"",Fields.F26)"
        '
        'TextBox19
        '
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.5000011920928955R))
        Me.TextBox19.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox19.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox19.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox19.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox19.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox19.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox19.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox19.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.StyleName = ""
        Me.TextBox19.Value = " {Sum(Fields.F26)}"
        '
        'txtAluno27
        '
        Me.txtAluno27.Angle = 270.0R
        Me.txtAluno27.Name = "txtAluno27"
        Me.txtAluno27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R), Telerik.Reporting.Drawing.Unit.Cm(4.749999046325684R))
        Me.txtAluno27.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtAluno27.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtAluno27.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAluno27.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtAluno27.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtAluno27.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtAluno27.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtAluno27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    End Sub

End Class
End Namespace

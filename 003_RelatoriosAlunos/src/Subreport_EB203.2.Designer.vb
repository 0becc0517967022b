Namespace Relatorios.Alunos
Partial Class Subreport_EB203
    Inherits Telerik.Reporting.Report


    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Me.TextBox135 = New Telerik.Reporting.TextBox()
        Me.txtNumProcesso1 = New Telerik.Reporting.TextBox()
        Me.txtAluno1 = New Telerik.Reporting.TextBox()
        Me.txtNumProcesso2 = New Telerik.Reporting.TextBox()
        Me.txtAluno2 = New Telerik.Reporting.TextBox()
        Me.txtNumProcesso3 = New Telerik.Reporting.TextBox()
        Me.txtAluno3 = New Telerik.Reporting.TextBox()
        Me.txtNumProcesso4 = New Telerik.Reporting.TextBox()
        Me.txtAluno4 = New Telerik.Reporting.TextBox()
        Me.txtNumProcesso5 = New Telerik.Reporting.TextBox()
        Me.txtAluno5 = New Telerik.Reporting.TextBox()
        Me.txtNumProcesso6 = New Telerik.Reporting.TextBox()
        Me.txtAluno6 = New Telerik.Reporting.TextBox()
        Me.txtNumProcesso7 = New Telerik.Reporting.TextBox()
        Me.txtAluno7 = New Telerik.Reporting.TextBox()
        Me.txtNumProcesso8 = New Telerik.Reporting.TextBox()
        Me.txtAluno8 = New Telerik.Reporting.TextBox()
        Me.txtNumProcesso9 = New Telerik.Reporting.TextBox()
        Me.txtAluno9 = New Telerik.Reporting.TextBox()
        Me.txtNumProcesso10 = New Telerik.Reporting.TextBox()
        Me.txtAluno10 = New Telerik.Reporting.TextBox()
        Me.txtNumProcesso11 = New Telerik.Reporting.TextBox()
        Me.txtAluno11 = New Telerik.Reporting.TextBox()
        Me.txtNumProcesso12 = New Telerik.Reporting.TextBox()
        Me.txtAluno12 = New Telerik.Reporting.TextBox()
        Me.txtNumProcesso13 = New Telerik.Reporting.TextBox()
        Me.txtAluno13 = New Telerik.Reporting.TextBox()
        Me.txtNumProcesso14 = New Telerik.Reporting.TextBox()
        Me.txtAluno14 = New Telerik.Reporting.TextBox()
        Me.txtNumProcesso15 = New Telerik.Reporting.TextBox()
        Me.txtAluno15 = New Telerik.Reporting.TextBox()
        Me.txtNumProcesso16 = New Telerik.Reporting.TextBox()
        Me.txtAluno16 = New Telerik.Reporting.TextBox()
        Me.txtNumProcesso17 = New Telerik.Reporting.TextBox()
        Me.txtAluno17 = New Telerik.Reporting.TextBox()
        Me.txtNumProcesso18 = New Telerik.Reporting.TextBox()
        Me.txtAluno18 = New Telerik.Reporting.TextBox()
        Me.txtNumProcesso19 = New Telerik.Reporting.TextBox()
        Me.txtAluno19 = New Telerik.Reporting.TextBox()
        Me.txtNumProcesso20 = New Telerik.Reporting.TextBox()
        Me.txtAluno20 = New Telerik.Reporting.TextBox()
        Me.txtNumProcesso21 = New Telerik.Reporting.TextBox()
        Me.txtAluno21 = New Telerik.Reporting.TextBox()
        Me.txtNumProcesso22 = New Telerik.Reporting.TextBox()
        Me.txtAluno22 = New Telerik.Reporting.TextBox()
        Me.TextBox241 = New Telerik.Reporting.TextBox()
        Me.GroupFooterSection1 = New Telerik.Reporting.GroupFooterSection()
        Me.GroupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.TextBox57 = New Telerik.Reporting.TextBox()
        Me.TextBox59 = New Telerik.Reporting.TextBox()
        Me.TextBox126 = New Telerik.Reporting.TextBox()
        Me.TextBox125 = New Telerik.Reporting.TextBox()
        Me.TextBox134 = New Telerik.Reporting.TextBox()
        Me.TextBox121 = New Telerik.Reporting.TextBox()
        Me.TextBox117 = New Telerik.Reporting.TextBox()
        Me.TextBox110 = New Telerik.Reporting.TextBox()
        Me.TextBox108 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.TextBox61 = New Telerik.Reporting.TextBox()
        Me.TextBox64 = New Telerik.Reporting.TextBox()
        Me.TextBox67 = New Telerik.Reporting.TextBox()
        Me.TextBox70 = New Telerik.Reporting.TextBox()
        Me.TextBox73 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox170 = New Telerik.Reporting.TextBox()
        Me.TextBox171 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.TextBox94 = New Telerik.Reporting.TextBox()
        Me.TextBox119 = New Telerik.Reporting.TextBox()
        Me.TextBox120 = New Telerik.Reporting.TextBox()
        Me.TextBox122 = New Telerik.Reporting.TextBox()
        Me.TextBox123 = New Telerik.Reporting.TextBox()
        Me.TextBox127 = New Telerik.Reporting.TextBox()
        Me.TextBox128 = New Telerik.Reporting.TextBox()
        Me.TextBox129 = New Telerik.Reporting.TextBox()
        Me.TextBox130 = New Telerik.Reporting.TextBox()
        Me.TextBox131 = New Telerik.Reporting.TextBox()
        Me.TextBox132 = New Telerik.Reporting.TextBox()
        Me.TextBox133 = New Telerik.Reporting.TextBox()
        Me.TextBox137 = New Telerik.Reporting.TextBox()
        Me.TextBox138 = New Telerik.Reporting.TextBox()
        Me.TextBox139 = New Telerik.Reporting.TextBox()
        Me.TextBox140 = New Telerik.Reporting.TextBox()
        Me.TextBox141 = New Telerik.Reporting.TextBox()
        Me.TextBox142 = New Telerik.Reporting.TextBox()
        Me.TextBox144 = New Telerik.Reporting.TextBox()
        Me.TextBox145 = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.txtTextBox40 = New Telerik.Reporting.TextBox()
        Me.txtAluno23 = New Telerik.Reporting.TextBox()
        Me.txtNumProcesso23 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.txtAluno24 = New Telerik.Reporting.TextBox()
        Me.txtNumProcesso24 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.txtAluno25 = New Telerik.Reporting.TextBox()
        Me.txtNumProcesso25 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.txtAluno26 = New Telerik.Reporting.TextBox()
        Me.txtNumProcesso26 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.txtAluno27 = New Telerik.Reporting.TextBox()
        Me.txtNumProcesso27 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.txtAluno28 = New Telerik.Reporting.TextBox()
        Me.txtNumProcesso28 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.txtAluno30 = New Telerik.Reporting.TextBox()
        Me.txtNumProcesso30 = New Telerik.Reporting.TextBox()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.txtAluno29 = New Telerik.Reporting.TextBox()
        Me.txtNumProcesso29 = New Telerik.Reporting.TextBox()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.txtAluno31 = New Telerik.Reporting.TextBox()
        Me.txtNumProcesso31 = New Telerik.Reporting.TextBox()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox135
        '
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox135.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.130000114440918R), Telerik.Reporting.Drawing.Unit.Cm(6.44999885559082R))
        Me.TextBox135.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox135.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox135.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox135.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox135.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox135.Style.Color = System.Drawing.Color.Black
        Me.TextBox135.Style.Font.Bold = False
        Me.TextBox135.Style.Font.Name = "Arial"
        Me.TextBox135.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox135.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox135.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox135.Value = "Motivo da justificação de falta "
        '
        'txtNumProcesso1
        '
        Me.txtNumProcesso1.Angle = 270.0R
        Me.txtNumProcesso1.Name = "txtNumProcesso1"
        Me.txtNumProcesso1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R), Telerik.Reporting.Drawing.Unit.Cm(1.6999996900558472R))
        Me.txtNumProcesso1.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtNumProcesso1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNumProcesso1.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtNumProcesso1.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtNumProcesso1.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtNumProcesso1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNumProcesso1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNumProcesso1.Style.Color = System.Drawing.Color.Black
        Me.txtNumProcesso1.Style.Font.Bold = False
        Me.txtNumProcesso1.Style.Font.Name = "Arial"
        Me.txtNumProcesso1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtNumProcesso1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtNumProcesso1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtNumProcesso1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNumProcesso1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNumProcesso1.Value = ""
        '
        'txtAluno1
        '
        Me.txtAluno1.Angle = 270.0R
        Me.txtAluno1.Multiline = False
        Me.txtAluno1.Name = "txtAluno1"
        Me.txtAluno1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R), Telerik.Reporting.Drawing.Unit.Cm(4.749999046325684R))
        Me.txtAluno1.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtAluno1.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtAluno1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAluno1.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtAluno1.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtAluno1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno1.Style.Color = System.Drawing.Color.Black
        Me.txtAluno1.Style.Font.Bold = False
        Me.txtAluno1.Style.Font.Name = "Arial"
        Me.txtAluno1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtAluno1.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtAluno1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtAluno1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtAluno1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAluno1.Value = ""
        '
        'txtNumProcesso2
        '
        Me.txtNumProcesso2.Angle = 270.0R
        Me.txtNumProcesso2.Name = "txtNumProcesso2"
        Me.txtNumProcesso2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(1.6999996900558472R))
        Me.txtNumProcesso2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtNumProcesso2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNumProcesso2.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtNumProcesso2.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtNumProcesso2.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtNumProcesso2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNumProcesso2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNumProcesso2.Style.Color = System.Drawing.Color.Black
        Me.txtNumProcesso2.Style.Font.Bold = False
        Me.txtNumProcesso2.Style.Font.Name = "Arial"
        Me.txtNumProcesso2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtNumProcesso2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtNumProcesso2.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtNumProcesso2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNumProcesso2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNumProcesso2.Value = ""
        '
        'txtAluno2
        '
        Me.txtAluno2.Angle = 270.0R
        Me.txtAluno2.Multiline = False
        Me.txtAluno2.Name = "txtAluno2"
        Me.txtAluno2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(4.749999046325684R))
        Me.txtAluno2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtAluno2.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtAluno2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAluno2.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtAluno2.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtAluno2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno2.Style.Color = System.Drawing.Color.Black
        Me.txtAluno2.Style.Font.Bold = False
        Me.txtAluno2.Style.Font.Name = "Arial"
        Me.txtAluno2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtAluno2.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtAluno2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtAluno2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtAluno2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAluno2.Value = ""
        '
        'txtNumProcesso3
        '
        Me.txtNumProcesso3.Angle = 270.0R
        Me.txtNumProcesso3.Name = "txtNumProcesso3"
        Me.txtNumProcesso3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(1.6999996900558472R))
        Me.txtNumProcesso3.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtNumProcesso3.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNumProcesso3.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtNumProcesso3.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtNumProcesso3.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtNumProcesso3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNumProcesso3.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNumProcesso3.Style.Color = System.Drawing.Color.Black
        Me.txtNumProcesso3.Style.Font.Bold = False
        Me.txtNumProcesso3.Style.Font.Name = "Arial"
        Me.txtNumProcesso3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtNumProcesso3.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtNumProcesso3.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtNumProcesso3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNumProcesso3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNumProcesso3.Value = ""
        '
        'txtAluno3
        '
        Me.txtAluno3.Angle = 270.0R
        Me.txtAluno3.Multiline = False
        Me.txtAluno3.Name = "txtAluno3"
        Me.txtAluno3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(4.749999046325684R))
        Me.txtAluno3.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtAluno3.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtAluno3.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAluno3.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtAluno3.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtAluno3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno3.Style.Color = System.Drawing.Color.Black
        Me.txtAluno3.Style.Font.Bold = False
        Me.txtAluno3.Style.Font.Name = "Arial"
        Me.txtAluno3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtAluno3.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtAluno3.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtAluno3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtAluno3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAluno3.Value = ""
        '
        'txtNumProcesso4
        '
        Me.txtNumProcesso4.Angle = 270.0R
        Me.txtNumProcesso4.Name = "txtNumProcesso4"
        Me.txtNumProcesso4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(1.6999996900558472R))
        Me.txtNumProcesso4.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtNumProcesso4.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNumProcesso4.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtNumProcesso4.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtNumProcesso4.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtNumProcesso4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNumProcesso4.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNumProcesso4.Style.Color = System.Drawing.Color.Black
        Me.txtNumProcesso4.Style.Font.Bold = False
        Me.txtNumProcesso4.Style.Font.Name = "Arial"
        Me.txtNumProcesso4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtNumProcesso4.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtNumProcesso4.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtNumProcesso4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNumProcesso4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNumProcesso4.Value = ""
        '
        'txtAluno4
        '
        Me.txtAluno4.Angle = 270.0R
        Me.txtAluno4.Multiline = False
        Me.txtAluno4.Name = "txtAluno4"
        Me.txtAluno4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(4.749999046325684R))
        Me.txtAluno4.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtAluno4.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtAluno4.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAluno4.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtAluno4.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtAluno4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno4.Style.Color = System.Drawing.Color.Black
        Me.txtAluno4.Style.Font.Bold = False
        Me.txtAluno4.Style.Font.Name = "Arial"
        Me.txtAluno4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtAluno4.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtAluno4.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtAluno4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtAluno4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAluno4.Value = ""
        '
        'txtNumProcesso5
        '
        Me.txtNumProcesso5.Angle = 270.0R
        Me.txtNumProcesso5.Name = "txtNumProcesso5"
        Me.txtNumProcesso5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(1.6999996900558472R))
        Me.txtNumProcesso5.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtNumProcesso5.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNumProcesso5.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtNumProcesso5.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtNumProcesso5.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtNumProcesso5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNumProcesso5.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNumProcesso5.Style.Color = System.Drawing.Color.Black
        Me.txtNumProcesso5.Style.Font.Bold = False
        Me.txtNumProcesso5.Style.Font.Name = "Arial"
        Me.txtNumProcesso5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtNumProcesso5.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtNumProcesso5.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtNumProcesso5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNumProcesso5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNumProcesso5.Value = ""
        '
        'txtAluno5
        '
        Me.txtAluno5.Angle = 270.0R
        Me.txtAluno5.Multiline = False
        Me.txtAluno5.Name = "txtAluno5"
        Me.txtAluno5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(4.749999046325684R))
        Me.txtAluno5.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtAluno5.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtAluno5.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAluno5.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtAluno5.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtAluno5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno5.Style.Color = System.Drawing.Color.Black
        Me.txtAluno5.Style.Font.Bold = False
        Me.txtAluno5.Style.Font.Name = "Arial"
        Me.txtAluno5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtAluno5.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtAluno5.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtAluno5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtAluno5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAluno5.Value = ""
        '
        'txtNumProcesso6
        '
        Me.txtNumProcesso6.Angle = 270.0R
        Me.txtNumProcesso6.Name = "txtNumProcesso6"
        Me.txtNumProcesso6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(1.6999996900558472R))
        Me.txtNumProcesso6.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtNumProcesso6.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNumProcesso6.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtNumProcesso6.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtNumProcesso6.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtNumProcesso6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNumProcesso6.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNumProcesso6.Style.Color = System.Drawing.Color.Black
        Me.txtNumProcesso6.Style.Font.Bold = False
        Me.txtNumProcesso6.Style.Font.Name = "Arial"
        Me.txtNumProcesso6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtNumProcesso6.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtNumProcesso6.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtNumProcesso6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNumProcesso6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNumProcesso6.Value = ""
        '
        'txtAluno6
        '
        Me.txtAluno6.Angle = 270.0R
        Me.txtAluno6.Multiline = False
        Me.txtAluno6.Name = "txtAluno6"
        Me.txtAluno6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(4.749999046325684R))
        Me.txtAluno6.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtAluno6.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtAluno6.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAluno6.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtAluno6.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtAluno6.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno6.Style.Color = System.Drawing.Color.Black
        Me.txtAluno6.Style.Font.Bold = False
        Me.txtAluno6.Style.Font.Name = "Arial"
        Me.txtAluno6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtAluno6.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtAluno6.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtAluno6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtAluno6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAluno6.Value = ""
        '
        'txtNumProcesso7
        '
        Me.txtNumProcesso7.Angle = 270.0R
        Me.txtNumProcesso7.Name = "txtNumProcesso7"
        Me.txtNumProcesso7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R), Telerik.Reporting.Drawing.Unit.Cm(1.6999996900558472R))
        Me.txtNumProcesso7.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtNumProcesso7.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNumProcesso7.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtNumProcesso7.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtNumProcesso7.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtNumProcesso7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNumProcesso7.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNumProcesso7.Style.Color = System.Drawing.Color.Black
        Me.txtNumProcesso7.Style.Font.Bold = False
        Me.txtNumProcesso7.Style.Font.Name = "Arial"
        Me.txtNumProcesso7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtNumProcesso7.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtNumProcesso7.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtNumProcesso7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNumProcesso7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNumProcesso7.Value = ""
        '
        'txtAluno7
        '
        Me.txtAluno7.Angle = 270.0R
        Me.txtAluno7.Multiline = False
        Me.txtAluno7.Name = "txtAluno7"
        Me.txtAluno7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R), Telerik.Reporting.Drawing.Unit.Cm(4.749999046325684R))
        Me.txtAluno7.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtAluno7.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtAluno7.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAluno7.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtAluno7.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtAluno7.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno7.Style.Color = System.Drawing.Color.Black
        Me.txtAluno7.Style.Font.Bold = False
        Me.txtAluno7.Style.Font.Name = "Arial"
        Me.txtAluno7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtAluno7.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtAluno7.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtAluno7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtAluno7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAluno7.Value = ""
        '
        'txtNumProcesso8
        '
        Me.txtNumProcesso8.Angle = 270.0R
        Me.txtNumProcesso8.Name = "txtNumProcesso8"
        Me.txtNumProcesso8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(1.6999996900558472R))
        Me.txtNumProcesso8.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtNumProcesso8.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNumProcesso8.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtNumProcesso8.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtNumProcesso8.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtNumProcesso8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNumProcesso8.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNumProcesso8.Style.Color = System.Drawing.Color.Black
        Me.txtNumProcesso8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtNumProcesso8.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtNumProcesso8.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtNumProcesso8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNumProcesso8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNumProcesso8.StyleName = ""
        Me.txtNumProcesso8.Value = ""
        '
        'txtAluno8
        '
        Me.txtAluno8.Angle = 270.0R
        Me.txtAluno8.Name = "txtAluno8"
        Me.txtAluno8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(4.749999046325684R))
        Me.txtAluno8.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtAluno8.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtAluno8.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAluno8.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtAluno8.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtAluno8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno8.Style.Color = System.Drawing.Color.Black
        Me.txtAluno8.Style.Font.Name = "Arial"
        Me.txtAluno8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtAluno8.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtAluno8.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtAluno8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtAluno8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAluno8.StyleName = ""
        '
        'txtNumProcesso9
        '
        Me.txtNumProcesso9.Angle = 270.0R
        Me.txtNumProcesso9.Name = "txtNumProcesso9"
        Me.txtNumProcesso9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(1.6999996900558472R))
        Me.txtNumProcesso9.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtNumProcesso9.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNumProcesso9.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtNumProcesso9.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtNumProcesso9.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtNumProcesso9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNumProcesso9.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNumProcesso9.Style.Color = System.Drawing.Color.Black
        Me.txtNumProcesso9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtNumProcesso9.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtNumProcesso9.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtNumProcesso9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNumProcesso9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNumProcesso9.StyleName = ""
        Me.txtNumProcesso9.Value = ""
        '
        'txtAluno9
        '
        Me.txtAluno9.Angle = 270.0R
        Me.txtAluno9.Name = "txtAluno9"
        Me.txtAluno9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(4.749999046325684R))
        Me.txtAluno9.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtAluno9.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtAluno9.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAluno9.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtAluno9.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtAluno9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno9.Style.Color = System.Drawing.Color.Black
        Me.txtAluno9.Style.Font.Name = "Arial"
        Me.txtAluno9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtAluno9.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtAluno9.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtAluno9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtAluno9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAluno9.StyleName = ""
        '
        'txtNumProcesso10
        '
        Me.txtNumProcesso10.Angle = 270.0R
        Me.txtNumProcesso10.Name = "txtNumProcesso10"
        Me.txtNumProcesso10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R), Telerik.Reporting.Drawing.Unit.Cm(1.6999996900558472R))
        Me.txtNumProcesso10.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtNumProcesso10.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNumProcesso10.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtNumProcesso10.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtNumProcesso10.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtNumProcesso10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNumProcesso10.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNumProcesso10.Style.Color = System.Drawing.Color.Black
        Me.txtNumProcesso10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtNumProcesso10.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtNumProcesso10.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtNumProcesso10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNumProcesso10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNumProcesso10.StyleName = ""
        Me.txtNumProcesso10.Value = ""
        '
        'txtAluno10
        '
        Me.txtAluno10.Angle = 270.0R
        Me.txtAluno10.Name = "txtAluno10"
        Me.txtAluno10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R), Telerik.Reporting.Drawing.Unit.Cm(4.749999046325684R))
        Me.txtAluno10.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtAluno10.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtAluno10.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAluno10.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtAluno10.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtAluno10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno10.Style.Color = System.Drawing.Color.Black
        Me.txtAluno10.Style.Font.Name = "Arial"
        Me.txtAluno10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtAluno10.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtAluno10.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtAluno10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtAluno10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAluno10.StyleName = ""
        '
        'txtNumProcesso11
        '
        Me.txtNumProcesso11.Angle = 270.0R
        Me.txtNumProcesso11.Name = "txtNumProcesso11"
        Me.txtNumProcesso11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(1.6999996900558472R))
        Me.txtNumProcesso11.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtNumProcesso11.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNumProcesso11.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtNumProcesso11.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtNumProcesso11.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtNumProcesso11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNumProcesso11.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNumProcesso11.Style.Color = System.Drawing.Color.Black
        Me.txtNumProcesso11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtNumProcesso11.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtNumProcesso11.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtNumProcesso11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNumProcesso11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNumProcesso11.StyleName = ""
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub
End Class
End Namespace

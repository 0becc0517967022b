Namespace Relatorios.Alunos.S23a
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart9()
        '
        'TextBox287
        '
        Me.TextBox287.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.309999942779541R), Telerik.Reporting.Drawing.Unit.Cm(0.4995990991592407R))
        Me.TextBox287.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox287.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox287.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox287.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox287.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox287.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox287.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox287.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox287.Value = "O Responsável pelos Serv. de Adm. Escolar"
        '
        'TextBox286
        '
        Me.TextBox286.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.310200214385986R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox286.Name = "TextBox286"
        Me.TextBox286.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.129208564758301R), Telerik.Reporting.Drawing.Unit.Cm(0.49969908595085144R))
        Me.TextBox286.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox286.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox286.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox286.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox286.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox286.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox286.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox286.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox286.Value = "=Fields.Ano4_SituacaoFinalAluno"
        '
        'TextBox285
        '
        Me.TextBox285.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.310365676879883R), Telerik.Reporting.Drawing.Unit.Cm(0.49989962577819824R))
        Me.TextBox285.Name = "TextBox285"
        Me.TextBox285.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.129208564758301R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox285.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox285.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox285.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox285.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox285.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox285.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox285.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox285.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox285.Value = " "
        '
        'TextBox284
        '
        Me.TextBox284.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.440499305725098R), Telerik.Reporting.Drawing.Unit.Cm(0.5003005266189575R))
        Me.TextBox284.Name = "TextBox284"
        Me.TextBox284.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.129208564758301R), Telerik.Reporting.Drawing.Unit.Cm(0.49959897994995117R))
        Me.TextBox284.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox284.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox284.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox284.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox284.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox284.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox284.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox284.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox284.Value = " "
        '
        'TextBox283
        '
        Me.TextBox283.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.44050121307373R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox283.Name = "TextBox283"
        Me.TextBox283.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.129208564758301R), Telerik.Reporting.Drawing.Unit.Cm(0.49969908595085144R))
        Me.TextBox283.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox283.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox283.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox283.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox283.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox283.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox283.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox283.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox283.Value = "=Fields.Ano5_SituacaoFinalAluno"
        '
        'Panel26
        '
        Me.Panel26.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox290, Me.Panel27, Me.TextBox302, Me.Panel28})
        Me.Panel26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.050170660018921R))
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20.56970977783203R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        Me.Panel26.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel26.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel26.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.Panel26.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel26.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'TextBox290
        '
        Me.TextBox290.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R), Telerik.Reporting.Drawing.Unit.Cm(0.9982917308807373R))
        Me.TextBox290.Name = "TextBox290"
        Me.TextBox290.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.809307098388672R), Telerik.Reporting.Drawing.Unit.Cm(0.9979912638664246R))
        Me.TextBox290.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox290.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox290.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox290.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox290.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox290.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(15.0R)
        Me.TextBox290.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox290.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox290.Value = "DISCIPLINAS"
        '
        'Panel27
        '
        Me.Panel27.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox291, Me.TextBox292, Me.TextBox293, Me.TextBox294, Me.TextBox295, Me.TextBox296, Me.TextBox297, Me.TextBox298, Me.TextBox299, Me.TextBox300, Me.TextBox301})
        Me.Panel27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.309506416320801R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.130000114440918R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        Me.Panel27.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel27.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Panel27.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.Panel27.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        '
        'TextBox291
        '
        Me.TextBox291.CanGrow = False
        Me.TextBox291.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox291.Name = "TextBox291"
        Me.TextBox291.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.129900932312012R), Telerik.Reporting.Drawing.Unit.Cm(0.9979913830757141R))
        Me.TextBox291.Style.BorderColor.Default = System.Drawing.Color.DimGray
        Me.TextBox291.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox291.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox291.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox291.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox291.Style.Font.Underline = False
        Me.TextBox291.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox291.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(15.0R)
        Me.TextBox291.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox291.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox291.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox291.Value = "Ano Letivo  {IsNull(Fields.Ano4_AnoLetivo,""______/____"")}" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "{IsNull(Fields.Ano4_Ano,""___º"")} Ano    Turma {IsNull(Fields.Ano4_Turma" & _ 
            ",""_____"")}"
        '
        'TextBox292
        '
        Me.TextBox292.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.9982920289039612R))
        Me.TextBox292.Name = "TextBox292"
        Me.TextBox292.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9206011295318604R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox292.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox292.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox292.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox292.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox292.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox292.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox292.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox292.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox292.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox292.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox292.Value = "Classificação em frequência" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextBox293
        '
        Me.TextBox293.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.9802001714706421R), Telerik.Reporting.Drawing.Unit.Cm(1.500000238418579R))
        Me.TextBox293.Name = "TextBox293"
        Me.TextBox293.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox293.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox293.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox293.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox293.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox293.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox293.Value = "2.º P"
        '
        'TextBox294
        '
        Me.TextBox294.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.9604003429412842R), Telerik.Reporting.Drawing.Unit.Cm(1.500000238418579R))
        Me.TextBox294.Name = "TextBox294"
        Me.TextBox294.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox294.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox294.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox294.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox294.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox294.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox294.Value = "3.º P"
        '
        'TextBox295
        '
        Me.TextBox295.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.4984923601150513R))
        Me.TextBox295.Name = "TextBox295"
        Me.TextBox295.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox295.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox295.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox295.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox295.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox295.Value = "1.º P"
        '
        'TextBox296
        '
        Me.TextBox296.Angle = 270.0R
        Me.TextBox296.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.9208011627197266R), Telerik.Reporting.Drawing.Unit.Cm(0.9998000860214233R))
        Me.TextBox296.Name = "TextBox296"
        Me.TextBox296.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6263922452926636R), Telerik.Reporting.Drawing.Unit.Cm(1.0001999139785767R))
        Me.TextBox296.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox296.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox296.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox296.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox296.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox296.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox296.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox296.Value = "CIF"
        '
        'TextBox297
        '
        Me.TextBox297.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.547393798828125R), Telerik.Reporting.Drawing.Unit.Cm(0.9982920289039612R))
        Me.TextBox297.Name = "TextBox297"
        Me.TextBox297.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.956505537033081R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox297.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox297.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox297.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox297.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox297.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox297.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox297.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox297.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox297.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox297.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox297.Value = "Exame"
        '
        'TextBox298
        '
        Me.TextBox298.Angle = 270.0R
        Me.TextBox298.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.507795333862305R), Telerik.Reporting.Drawing.Unit.Cm(0.9982921481132507R))
        Me.TextBox298.Name = "TextBox298"
        Me.TextBox298.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6222043037414551R), Telerik.Reporting.Drawing.Unit.Cm(1.0004674196243286R))
        Me.TextBox298.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox298.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox298.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox298.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox298.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox298.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox298.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox298.Value = "CFD"
        '
        'TextBox299
        '
        Me.TextBox299.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.550067901611328R), Telerik.Reporting.Drawing.Unit.Cm(1.4984925985336304R))
        Me.TextBox299.Name = "TextBox299"
        Me.TextBox299.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9773257374763489R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox299.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox299.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox299.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox299.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.TextBox299.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.TextBox299.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox299.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox299.Value = "1ª F"
        '
        'TextBox300
        '
        Me.TextBox300.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.9406003952026367R), Telerik.Reporting.Drawing.Unit.Cm(1.500000238418579R))
        Me.TextBox300.Name = "TextBox300"
        Me.TextBox300.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox300.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox300.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox300.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox300.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox300.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox300.Value = "Faltas"
        '
        'TextBox301
        '
        Me.TextBox301.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.527594566345215R), Telerik.Reporting.Drawing.Unit.Cm(1.4984925985336304R))
        Me.TextBox301.Name = "TextBox301"
        Me.TextBox301.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox301.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox301.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox301.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox301.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.TextBox301.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.TextBox301.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox301.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox301.Value = "2ª F"
        '
        'TextBox302
        '
        Me.TextBox302.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.TextBox302.Name = "TextBox302"
        Me.TextBox302.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.598091185092926R))
        Me.TextBox302.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox302.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox302.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox302.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox302.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox302.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox302.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox302.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox302.Value = "Componentes de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Formação"
        '
        'Panel28
        '
        Me.Panel28.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox303, Me.TextBox304, Me.TextBox305, Me.TextBox306, Me.TextBox307, Me.TextBox308, Me.TextBox309, Me.TextBox310, Me.TextBox311, Me.TextBox312, Me.TextBox313})
        Me.Panel28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.439706802368164R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.130000114440918R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        Me.Panel28.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel28.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Panel28.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.Panel28.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        '
        'TextBox303
        '
        Me.TextBox303.CanGrow = False
        Me.TextBox303.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox303.Name = "TextBox303"
        Me.TextBox303.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.129900932312012R), Telerik.Reporting.Drawing.Unit.Cm(0.9979913830757141R))
        Me.TextBox303.Style.BorderColor.Default = System.Drawing.Color.DimGray
        Me.TextBox303.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox303.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox303.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox303.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox303.Style.Font.Underline = False
        Me.TextBox303.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox303.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(15.0R)
        Me.TextBox303.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox303.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox303.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox303.Value = "Ano Letivo  {IsNull(Fields.Ano5_AnoLetivo,""______/____"")}" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "{IsNull(Fields.Ano5_Ano,""___º"")} Ano    Turma {IsNull(Fields.Ano5_Turma" & _ 
            ",""_____"")}"
        '
        'TextBox304
        '
        Me.TextBox304.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.9982920289039612R))
        Me.TextBox304.Name = "TextBox304"
        Me.TextBox304.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9206011295318604R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox304.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox304.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox304.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox304.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox304.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox304.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox304.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox304.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox304.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox304.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox304.Value = "Classificação em frequência" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextBox305
        '
        Me.TextBox305.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.9802001714706421R), Telerik.Reporting.Drawing.Unit.Cm(1.500000238418579R))
        Me.TextBox305.Name = "TextBox305"
        Me.TextBox305.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox305.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox305.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox305.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox305.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox305.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox305.Value = "2.º P"
        '
        'TextBox306
        '
        Me.TextBox306.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.9604003429412842R), Telerik.Reporting.Drawing.Unit.Cm(1.500000238418579R))
        Me.TextBox306.Name = "TextBox306"
        Me.TextBox306.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox306.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox306.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox306.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox306.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox306.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox306.Value = "3.º P"
        '
        'TextBox307
        '
        Me.TextBox307.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.4984923601150513R))
        Me.TextBox307.Name = "TextBox307"
        Me.TextBox307.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox307.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox307.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox307.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox307.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox307.Value = "1.º P"
        '
        'TextBox308
        '
        Me.TextBox308.Angle = 270.0R
        Me.TextBox308.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.9208011627197266R), Telerik.Reporting.Drawing.Unit.Cm(0.9998000860214233R))
        Me.TextBox308.Name = "TextBox308"
        Me.TextBox308.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6263922452926636R), Telerik.Reporting.Drawing.Unit.Cm(1.0001999139785767R))
        Me.TextBox308.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox308.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox308.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox308.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox308.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox308.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox308.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox308.Value = "CIF"
        '
        'TextBox309
        '
        Me.TextBox309.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.547393798828125R), Telerik.Reporting.Drawing.Unit.Cm(0.9982920289039612R))
        Me.TextBox309.Name = "TextBox309"
        Me.TextBox309.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.956505537033081R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox309.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox309.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox309.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox309.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox309.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox309.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox309.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox309.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox309.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox309.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox309.Value = "Exame"
        '
        'TextBox310
        '
        Me.TextBox310.Angle = 270.0R
        Me.TextBox310.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.507795333862305R), Telerik.Reporting.Drawing.Unit.Cm(0.9982921481132507R))
        Me.TextBox310.Name = "TextBox310"
        Me.TextBox310.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6222043037414551R), Telerik.Reporting.Drawing.Unit.Cm(1.0004674196243286R))
        Me.TextBox310.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox310.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox310.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox310.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox310.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox310.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox310.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox310.Value = "CFD"
        '
        'TextBox311
        '
        Me.TextBox311.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.547393798828125R), Telerik.Reporting.Drawing.Unit.Cm(1.4984925985336304R))
        Me.TextBox311.Name = "TextBox311"
        Me.TextBox311.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox311.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox311.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox311.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox311.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.TextBox311.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.TextBox311.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox311.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox311.Value = "1ª F"
        '
        'TextBox312
        '
        Me.TextBox312.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.9406003952026367R), Telerik.Reporting.Drawing.Unit.Cm(1.500000238418579R))
        Me.TextBox312.Name = "TextBox312"
        Me.TextBox312.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox312.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox312.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox312.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox312.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox312.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox312.Value = "Faltas"
        '
        'TextBox313
        '
        Me.TextBox313.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.527594566345215R), Telerik.Reporting.Drawing.Unit.Cm(1.4984925985336304R))
        Me.TextBox313.Name = "TextBox313"
        Me.TextBox313.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox313.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox313.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox313.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox313.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.TextBox313.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.TextBox313.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox313.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox313.Value = "2ª F"
        '
        'Table4
        '
        Me.Table4.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.Disciplinas"))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(5.809175968170166R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9799994826316833R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9799994826316833R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9799994826316833R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9799994826316833R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6299996376037598R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9799994826316833R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9799994826316833R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6200008988380432R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9799994826316833R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9799994826316833R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9799994826316833R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9799994826316833R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6275191307067871R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9799994826316833R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9799994826316833R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6199999451637268R)))
        Me.Table4.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table4.Body.SetCellContent(0, 0, Me.TextBox325)
        Me.Table4.Body.SetCellContent(0, 2, Me.TextBox326)
        Me.Table4.Body.SetCellContent(0, 1, Me.TextBox327)
    End Sub
End Class
End Namespace

Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Namespace Relatorios.Alunos.S23a
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

#Region "Component Designer generated code"
        'NOTE: The following procedure is required by the telerik Reporting Designer
        'It can be modified using the telerik Reporting Designer.  
        'Do not modify it using the code editor.
        Private Sub InitializeComponentPart5()
            '
            'TextBox111
            '
            Me.TextBox111.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox111.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox111.StyleName = ""
            Me.TextBox111.Value = "=Fields.Ano6_2p"
            '
            'TextBox112
            '
            Me.TextBox112.Name = "TextBox112"
            Me.TextBox112.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.98000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.460000008344650269R))
            Me.TextBox112.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox112.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox112.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox112.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox112.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox112.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox112.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox112.StyleName = ""
            Me.TextBox112.Value = "=Fields.Ano6_3p"
            '
            'TextBox113
            '
            Me.TextBox113.Name = "TextBox113"
            Me.TextBox113.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.98000007867813110R), Telerik.Reporting.Drawing.Unit.Cm(0.460000008344650269R))
            Me.TextBox113.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox113.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox113.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox113.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox113.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox113.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox113.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox113.StyleName = ""
            Me.TextBox113.Value = "=Fields.Ano6_faltas"
            '
            'TextBox114
            '
            Me.TextBox114.Name = "TextBox114"
            Me.TextBox114.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.62999999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.460000008344650269R))
            Me.TextBox114.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox114.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox114.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox114.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox114.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox114.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox114.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox114.StyleName = ""
            Me.TextBox114.Value = "=Fields.Ano6_cif"
            '
            'TextBox115
            '
            Me.TextBox115.Name = "TextBox115"
            Me.TextBox115.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.98000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.460000008344650269R))
            Me.TextBox115.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox115.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox115.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox115.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox115.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox115.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox115.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox115.StyleName = ""
            Me.TextBox115.Value = "=Fields.Ano6_1f"
            '
            'TextBox116
            '
            Me.TextBox116.Name = "TextBox116"
            Me.TextBox116.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.98000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.460000008344650269R))
            Me.TextBox116.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox116.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox116.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox116.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox116.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox116.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox116.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox116.StyleName = ""
            Me.TextBox116.Value = "=Fields.Ano6_2f"
            '
            'TextBox117
            '
            Me.TextBox117.Name = "TextBox117"
            Me.TextBox117.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.62275612354278564R), Telerik.Reporting.Drawing.Unit.Cm(0.460000008344650269R))
            Me.TextBox117.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox117.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox117.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox117.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox117.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox117.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox117.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox117.StyleName = ""
            Me.TextBox117.Value = "=Fields.Ano6_cfd"
            '
            'Panel12
            '
            Me.Panel12.Docking = Telerik.Reporting.DockingStyle.Fill
            Me.Panel12.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox119, Me.Panel13, Me.TextBox137, Me.Panel14, Me.Panel15})
            Me.Panel12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
            Me.Panel12.Name = "Panel12"
            Me.Panel12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.736049652099609R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
            Me.Panel12.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.Panel12.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.Panel12.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
            Me.Panel12.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.Panel12.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            '
            'TextBox119
            '
            Me.TextBox119.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R), Telerik.Reporting.Drawing.Unit.Cm(0.99829173088073730R))
            Me.TextBox119.Name = "TextBox119"
            Me.TextBox119.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8093070983886719R), Telerik.Reporting.Drawing.Unit.Cm(0.99799126386642456R))
            Me.TextBox119.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox119.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox119.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox119.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox119.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox119.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(15.0R)
            Me.TextBox119.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
            Me.TextBox119.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
            Me.TextBox119.Value = "DISCIPLINAS"
            '
            'Panel13
            '
            Me.Panel13.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox121, Me.TextBox122, Me.TextBox123, Me.TextBox125, Me.TextBox129, Me.TextBox130, Me.TextBox132, Me.TextBox133, Me.TextBox134, Me.TextBox135, Me.TextBox136})
            Me.Panel13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.3095064163208008R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
            Me.Panel13.Name = "Panel13"
            Me.Panel13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.1300001144409180R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
            Me.Panel13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.Panel13.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.Panel13.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.Panel13.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            '
            'TextBox121
            '
            Me.TextBox121.CanGrow = False
            Me.TextBox121.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
            Me.TextBox121.Name = "TextBox121"
            Me.TextBox121.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.1299009323120117R), Telerik.Reporting.Drawing.Unit.Cm(0.99799138307571411R))
            Me.TextBox121.Style.BorderColor.Default = System.Drawing.Color.DimGray
            Me.TextBox121.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox121.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox121.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox121.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox121.Style.Font.Underline = False
            Me.TextBox121.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox121.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(15.0R)
            Me.TextBox121.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox121.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
            Me.TextBox121.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox121.Value = "Ano Letivo  {IsNull(Fields.Ano4_AnoLetivo,""______/____"")}" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "{IsNull(Fields.Ano4_Ano,""___º"")} Ano    Turm" & _
                "a {IsNull(Fields.Ano4_Turma,""_____"")}"
            '
            'TextBox122
            '
            Me.TextBox122.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.99829202890396118R))
            Me.TextBox122.Name = "TextBox122"
            Me.TextBox122.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9206011295318604R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox122.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox122.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox122.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox122.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox122.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox122.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox122.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox122.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox122.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox122.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox122.Value = "Classificação em frequência" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
            '
            'TextBox123
            '
            Me.TextBox123.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.98020017147064209R), Telerik.Reporting.Drawing.Unit.Cm(1.5000002384185791R))
            Me.TextBox123.Name = "TextBox123"
            Me.TextBox123.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.98000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox123.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox123.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox123.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox123.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox123.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox123.Value = "2.º P"
            '
            'TextBox125
            '
            Me.TextBox125.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.9604003429412842R), Telerik.Reporting.Drawing.Unit.Cm(1.5000002384185791R))
            Me.TextBox125.Name = "TextBox125"
            Me.TextBox125.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.98000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox125.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox125.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox125.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox125.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox125.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox125.Value = "3.º P"
            '
            'TextBox129
            '
            Me.TextBox129.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.4984923601150513R))
            Me.TextBox129.Name = "TextBox129"
            Me.TextBox129.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.98000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox129.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox129.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox129.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox129.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox129.Value = "1.º P"
            '
            'TextBox130
            '
            Me.TextBox130.Angle = 270.0R
            Me.TextBox130.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.9208011627197266R), Telerik.Reporting.Drawing.Unit.Cm(0.99980008602142334R))
            Me.TextBox130.Name = "TextBox130"
            Me.TextBox130.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.62639224529266357R), Telerik.Reporting.Drawing.Unit.Cm(1.00019991397857666R))
            Me.TextBox130.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox130.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox130.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox130.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox130.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox130.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox130.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox130.Value = "CIF"
            '
            'TextBox132
            '
            Me.TextBox132.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.547393798828125R), Telerik.Reporting.Drawing.Unit.Cm(0.99829202890396118R))
            Me.TextBox132.Name = "TextBox132"
            Me.TextBox132.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9565055370330811R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox132.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox132.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox132.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox132.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox132.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox132.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox132.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox132.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox132.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox132.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox132.Value = "Exame"
            '
            'TextBox133
            '
            Me.TextBox133.Angle = 270.0R
            Me.TextBox133.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.507795333862305R), Telerik.Reporting.Drawing.Unit.Cm(0.99829214811325073R))
            Me.TextBox133.Name = "TextBox133"
            Me.TextBox133.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.62220430374145508R), Telerik.Reporting.Drawing.Unit.Cm(1.0004674196243286R))
            Me.TextBox133.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox133.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox133.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox133.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox133.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox133.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox133.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox133.Value = "CFD"
            '
            'TextBox134
            '
            Me.TextBox134.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.550067901611328R), Telerik.Reporting.Drawing.Unit.Cm(1.4984925985336304R))
            Me.TextBox134.Name = "TextBox134"
            Me.TextBox134.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.97732573747634888R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox134.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox134.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox134.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox134.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
            Me.TextBox134.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
            Me.TextBox134.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox134.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox134.Value = "1ª F"
            '
            'TextBox135
            '
            Me.TextBox135.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.9406003952026367R), Telerik.Reporting.Drawing.Unit.Cm(1.5000002384185791R))
            Me.TextBox135.Name = "TextBox135"
            Me.TextBox135.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.98000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox135.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox135.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox135.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox135.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox135.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox135.Value = "Faltas"
            '
            'TextBox136
            '
            Me.TextBox136.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.527594566345215R), Telerik.Reporting.Drawing.Unit.Cm(1.4984925985336304R))
            Me.TextBox136.Name = "TextBox136"
            Me.TextBox136.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.98000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox136.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox136.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox136.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox136.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
            Me.TextBox136.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
            Me.TextBox136.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox136.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox136.Value = "2ª F"
            '
            'TextBox137
            '
            Me.TextBox137.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.40000021457672119R))
            Me.TextBox137.Name = "TextBox137"
            Me.TextBox137.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.59809118509292603R))
            Me.TextBox137.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox137.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox137.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox137.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox137.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox137.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
            Me.TextBox137.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
            Me.TextBox137.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
            Me.TextBox137.Value = "Componentes de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Formação"
            '
            'Panel14
            '
            Me.Panel14.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox138, Me.TextBox141, Me.TextBox142, Me.TextBox143, Me.TextBox144, Me.TextBox146, Me.TextBox147, Me.TextBox148, Me.TextBox149, Me.TextBox150, Me.TextBox151})
            Me.Panel14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.439706802368164R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
            Me.Panel14.Name = "Panel14"
            Me.Panel14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.1300001144409180R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
            Me.Panel14.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.Panel14.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.Panel14.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.Panel14.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            '
            'TextBox138
            '
            Me.TextBox138.CanGrow = False
            Me.TextBox138.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
            Me.TextBox138.Name = "TextBox138"
            Me.TextBox138.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.1299009323120117R), Telerik.Reporting.Drawing.Unit.Cm(0.99799138307571411R))
            Me.TextBox138.Style.BorderColor.Default = System.Drawing.Color.DimGray
            Me.TextBox138.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox138.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox138.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox138.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox138.Style.Font.Underline = False
            Me.TextBox138.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox138.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(15.0R)
            Me.TextBox138.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox138.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
            Me.TextBox138.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox138.Value = "Ano Letivo  {IsNull(Fields.Ano5_AnoLetivo,""______/____"")}" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "{IsNull(Fields.Ano5_Ano,""___º"")} Ano    Turm" & _
                "a {IsNull(Fields.Ano5_Turma,""_____"")}"
            '
            'TextBox141
            '
            Me.TextBox141.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.99829202890396118R))
            Me.TextBox141.Name = "TextBox141"
            Me.TextBox141.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9206011295318604R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox141.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox141.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox141.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox141.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox141.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox141.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox141.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox141.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox141.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox141.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox141.Value = "Classificação em frequência" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
            '
            'TextBox142
            '
            Me.TextBox142.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.98020017147064209R), Telerik.Reporting.Drawing.Unit.Cm(1.5000002384185791R))
            Me.TextBox142.Name = "TextBox142"
            Me.TextBox142.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.98000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox142.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox142.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox142.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox142.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox142.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox142.Value = "2.º P"
            '
            'TextBox143
            '
            Me.TextBox143.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.9604003429412842R), Telerik.Reporting.Drawing.Unit.Cm(1.5000002384185791R))
            Me.TextBox143.Name = "TextBox143"
            Me.TextBox143.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.98000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox143.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox143.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox143.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox143.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox143.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox143.Value = "3.º P"
            '
            'TextBox144
            '
            Me.TextBox144.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.4984923601150513R))
            Me.TextBox144.Name = "TextBox144"
            Me.TextBox144.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.98000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox144.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox144.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox144.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox144.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox144.Value = "1.º P"
            '
            'TextBox146
            '
            Me.TextBox146.Angle = 270.0R
            Me.TextBox146.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.9208011627197266R), Telerik.Reporting.Drawing.Unit.Cm(0.99980008602142334R))
            Me.TextBox146.Name = "TextBox146"
            Me.TextBox146.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.62639224529266357R), Telerik.Reporting.Drawing.Unit.Cm(1.00019991397857666R))
            Me.TextBox146.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox146.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox146.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox146.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox146.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox146.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox146.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox146.Value = "CIF"
            '
            'TextBox147
            '
            Me.TextBox147.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.547393798828125R), Telerik.Reporting.Drawing.Unit.Cm(0.99829202890396118R))
            Me.TextBox147.Name = "TextBox147"
            Me.TextBox147.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9565055370330811R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox147.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox147.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox147.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox147.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox147.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox147.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox147.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox147.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox147.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox147.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox147.Value = "Exame"
            '
            'TextBox148
            '
            Me.TextBox148.Angle = 270.0R
            Me.TextBox148.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.507795333862305R), Telerik.Reporting.Drawing.Unit.Cm(0.99829214811325073R))
            Me.TextBox148.Name = "TextBox148"
            Me.TextBox148.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.62220430374145508R), Telerik.Reporting.Drawing.Unit.Cm(1.0004674196243286R))
            Me.TextBox148.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox148.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox148.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox148.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox148.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox148.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox148.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox148.Value = "CFD"
            '
            'TextBox149
            '
            Me.TextBox149.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.547393798828125R), Telerik.Reporting.Drawing.Unit.Cm(1.4984925985336304R))
            Me.TextBox149.Name = "TextBox149"
            Me.TextBox149.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.98000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox149.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox149.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox149.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox149.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
            Me.TextBox149.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
            Me.TextBox149.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox149.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox149.Value = "1ª F"
            '
            'TextBox150
            '
            Me.TextBox150.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.9406003952026367R), Telerik.Reporting.Drawing.Unit.Cm(1.5000002384185791R))
            Me.TextBox150.Name = "TextBox150"
            Me.TextBox150.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.98000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox150.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox150.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox150.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox150.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox150.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox150.Value = "Faltas"
            '
            'TextBox151
            '
            Me.TextBox151.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.527594566345215R), Telerik.Reporting.Drawing.Unit.Cm(1.4984925985336304R))
            Me.TextBox151.Name = "TextBox151"
            Me.TextBox151.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.98000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox151.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox151.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox151.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox151.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
            Me.TextBox151.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
            Me.TextBox151.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox151.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox151.Value = "2ª F"
            '
            'Panel15
            '
            Me.Panel15.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox152, Me.TextBox153, Me.TextBox154, Me.TextBox155, Me.TextBox156, Me.TextBox157, Me.TextBox158, Me.TextBox159, Me.TextBox160, Me.TextBox161, Me.TextBox162})
            Me.Panel15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.569904327392578R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
            Me.Panel15.Name = "Panel15"
            Me.Panel15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.1299972534179688R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
            Me.Panel15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.Panel15.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.Panel15.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.Panel15.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            '
            'TextBox152
            '
            Me.TextBox152.CanGrow = False
            Me.TextBox152.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
            Me.TextBox152.Name = "TextBox152"
            Me.TextBox152.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.1271877288818359R), Telerik.Reporting.Drawing.Unit.Cm(0.99799138307571411R))
            Me.TextBox152.Style.BorderColor.Default = System.Drawing.Color.DimGray
            Me.TextBox152.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox152.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox152.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox152.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox152.Style.Font.Underline = False
            Me.TextBox152.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox152.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(15.0R)
            Me.TextBox152.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox152.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
            Me.TextBox152.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        End Sub
#End Region

End Class
End Namespace

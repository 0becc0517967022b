Namespace Relatorios.Alunos.S23
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart8()
        Me.TextBox231.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.98000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox231.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox231.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox231.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox231.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.TextBox231.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.TextBox231.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox231.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox231.Value = "2ª F"
        '
        'Panel22
        '
        Me.Panel22.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox232, Me.TextBox233, Me.TextBox234, Me.TextBox235, Me.TextBox236, Me.TextBox237, Me.TextBox238, Me.TextBox239, Me.TextBox240, Me.TextBox241, Me.TextBox242})
        Me.Panel22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.569904327392578R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.129997253417969R), Telerik.Reporting.Drawing.Unit.Cm(2R))
        Me.Panel22.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel22.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Panel22.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Panel22.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'TextBox232
        '
        Me.TextBox232.CanGrow = False
        Me.TextBox232.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox232.Name = "TextBox232"
        Me.TextBox232.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.1271877288818359R), Telerik.Reporting.Drawing.Unit.Cm(0.99799138307571411R))
        Me.TextBox232.Style.BorderColor.Default = System.Drawing.Color.DimGray
        Me.TextBox232.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox232.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox232.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox232.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox232.Style.Font.Underline = False
        Me.TextBox232.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox232.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(15.0R)
        Me.TextBox232.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox232.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox232.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox232.Value = "Ano Letivo  {IsNull(Fields.Ano9_AnoLetivo,""______/____"")}" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "{IsNull(Fields.Ano9_Ano,""__" &
    "_º"")} Ano    Turma {IsNull(Fields.Ano9_Turma,""_____"")}"
        '
        'TextBox233
        '
        Me.TextBox233.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.99829202890396118R))
        Me.TextBox233.Name = "TextBox233"
        Me.TextBox233.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9206011295318604R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox233.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox233.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox233.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox233.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox233.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox233.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox233.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox233.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox233.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox233.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox233.Value = "Classificação em frequência" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextBox234
        '
        Me.TextBox234.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.98020017147064209R), Telerik.Reporting.Drawing.Unit.Cm(1.5000002384185791R))
        Me.TextBox234.Name = "TextBox234"
        Me.TextBox234.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.98000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox234.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox234.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox234.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox234.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox234.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox234.Value = "2.º P"
        '
        'TextBox235
        '
        Me.TextBox235.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.9604003429412842R), Telerik.Reporting.Drawing.Unit.Cm(1.5000002384185791R))
        Me.TextBox235.Name = "TextBox235"
        Me.TextBox235.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.98000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox235.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox235.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox235.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox235.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox235.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox235.Value = "3.º P"
        '
        'TextBox236
        '
        Me.TextBox236.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.4984923601150513R))
        Me.TextBox236.Name = "TextBox236"
        Me.TextBox236.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.98000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox236.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox236.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox236.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox236.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox236.Value = "1.º P"
        '
        'TextBox237
        '
        Me.TextBox237.Angle = 270.0R
        Me.TextBox237.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.9208011627197266R), Telerik.Reporting.Drawing.Unit.Cm(0.99829179048538208R))
        Me.TextBox237.Name = "TextBox237"
        Me.TextBox237.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.62639224529266357R), Telerik.Reporting.Drawing.Unit.Cm(1.0017082691192627R))
        Me.TextBox237.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox237.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox237.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox237.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox237.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox237.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox237.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox237.Value = "CIF"
        '
        'TextBox238
        '
        Me.TextBox238.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.547393798828125R), Telerik.Reporting.Drawing.Unit.Cm(0.99829202890396118R))
        Me.TextBox238.Name = "TextBox238"
        Me.TextBox238.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9565055370330811R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox238.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox238.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox238.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox238.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox238.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox238.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox238.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox238.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox238.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox238.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox238.Value = "Exame"
        '
        'TextBox239
        '
        Me.TextBox239.Angle = 270.0R
        Me.TextBox239.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.5077953338623047R), Telerik.Reporting.Drawing.Unit.Cm(0.99829214811325073R))
        Me.TextBox239.Name = "TextBox239"
        Me.TextBox239.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.62220215797424316R), Telerik.Reporting.Drawing.Unit.Cm(1.0004674196243286R))
        Me.TextBox239.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox239.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox239.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox239.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox239.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox239.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox239.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox239.Value = "CFD"
        '
        'TextBox240
        '
        Me.TextBox240.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.547393798828125R), Telerik.Reporting.Drawing.Unit.Cm(1.4984925985336304R))
        Me.TextBox240.Name = "TextBox240"
        Me.TextBox240.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.98000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox240.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox240.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox240.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox240.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.TextBox240.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.TextBox240.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox240.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox240.Value = "1ª F"
        '
        'TextBox241
        '
        Me.TextBox241.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.9406003952026367R), Telerik.Reporting.Drawing.Unit.Cm(1.5000002384185791R))
        Me.TextBox241.Name = "TextBox241"
        Me.TextBox241.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.98000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox241.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox241.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox241.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox241.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox241.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox241.Value = "Faltas"
        '
        'TextBox242
        '
        Me.TextBox242.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.5275945663452148R), Telerik.Reporting.Drawing.Unit.Cm(1.4984925985336304R))
        Me.TextBox242.Name = "TextBox242"
        Me.TextBox242.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.98000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox242.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox242.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox242.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox242.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.TextBox242.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.TextBox242.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox242.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox242.Value = "2ª F"
        '
        'Panel23
        '
        Me.Panel23.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox244, Me.TextBox245, Me.TextBox246, Me.TextBox247, Me.TextBox248, Me.TextBox249, Me.TextBox250})
        Me.Panel23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.460200309753418R))
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.700000762939453R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.Panel23.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel23.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.Panel23.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'TextBox244
        '
        Me.TextBox244.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox244.Name = "TextBox244"
        Me.TextBox244.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.309999942779541R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox244.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox244.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox244.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox244.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox244.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox244.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox244.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox244.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox244.Value = "Situação final do(a) Aluno(a)                                      a)"
        '
        'TextBox245
        '
        Me.TextBox245.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.50030052661895752R))
        Me.TextBox245.Name = "TextBox245"
        Me.TextBox245.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.309999942779541R), Telerik.Reporting.Drawing.Unit.Cm(0.49959909915924072R))
        Me.TextBox245.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox245.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox245.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox245.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox245.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox245.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox245.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox245.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox245.Value = "O Responsável pelos Serv. de Adm. Escolar"
        '
        'TextBox246
        '
        Me.TextBox246.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.3102002143859863R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox246.Name = "TextBox246"
        Me.TextBox246.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.1292085647583008R), Telerik.Reporting.Drawing.Unit.Cm(0.49969908595085144R))
        Me.TextBox246.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox246.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox246.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox246.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox246.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox246.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox246.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox246.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox246.Value = "=Fields.Ano7_SituacaoFinalAluno"
        '
        'TextBox247
        '
        Me.TextBox247.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.3103656768798828R), Telerik.Reporting.Drawing.Unit.Cm(0.49989962577819824R))
        Me.TextBox247.Name = "TextBox247"
        Me.TextBox247.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.1292085647583008R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox247.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox247.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox247.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox247.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox247.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox247.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox247.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox247.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox247.Value = " "
        '
        'TextBox248
        '
        Me.TextBox248.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.440499305725098R), Telerik.Reporting.Drawing.Unit.Cm(0.50030052661895752R))
        Me.TextBox248.Name = "TextBox248"
        Me.TextBox248.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.1292085647583008R), Telerik.Reporting.Drawing.Unit.Cm(0.49959897994995117R))
        Me.TextBox248.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox248.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox248.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox248.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox248.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox248.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox248.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox248.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox248.Value = " "
        '
        'TextBox249
        '
        Me.TextBox249.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.44050121307373R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox249.Name = "TextBox249"
        Me.TextBox249.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.1292085647583008R), Telerik.Reporting.Drawing.Unit.Cm(0.49969908595085144R))
        Me.TextBox249.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox249.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox249.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox249.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox249.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox249.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox249.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox249.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox249.Value = "=Fields.Ano8_SituacaoFinalAluno"
        '
        'TextBox250
        '
        Me.TextBox250.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.570793151855469R), Telerik.Reporting.Drawing.Unit.Cm(0.0004010306438431144R))
        Me.TextBox250.Name = "TextBox250"
        Me.TextBox250.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.1292085647583008R), Telerik.Reporting.Drawing.Unit.Cm(0.49969908595085144R))
        Me.TextBox250.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox250.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox250.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox250.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox250.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox250.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox250.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox250.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox250.Value = "=Fields.Ano9_SituacaoFinalAluno"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229168951511383R)
        Me.detail.Name = "detail"
        Me.detail.Style.Visible = False
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(5R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel7})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'Panel7
        '
        Me.Panel7.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pnlAluno, Me.pnlTop, Me.picLogoEscola, Me.Panel10})
        Me.Panel7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.00010002195631386712R))
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.700000762939453R), Telerik.Reporting.Drawing.Unit.Cm(4.900199890136719R))
        Me.Panel7.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.Panel7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel7.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.Panel7.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.Panel7.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        '
        'pnlAluno
        '
        Me.pnlAluno.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox76, Me.Panel8, Me.TextBox83, Me.TextBox66, Me.TextBox68, Me.TextBox70, Me.TextBox60, Me.TextBox56, Me.TextBox58, Me.TextBox62, Me.TextBox64, Me.TextBox77, Me.TextBox78, Me.TextBox79, Me.TextBox80, Me.TextBox81, Me.TextBox82, Me.TextBox69, Me.TextBox84, Me.TextBox85})
        Me.pnlAluno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.8999004364013672R), Telerik.Reporting.Drawing.Unit.Cm(1.0998998880386353R))
        Me.pnlAluno.Name = "pnlAluno"
        Me.pnlAluno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(24.799999237060547R), Telerik.Reporting.Drawing.Unit.Cm(2.2999999523162842R))
        Me.pnlAluno.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.pnlAluno.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'TextBox76
        '
        Me.TextBox76.Docking = Telerik.Reporting.DockingStyle.Top
        Me.TextBox76.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(24.799999237060547R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        Me.TextBox76.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox76.Style.Font.Bold = True
        Me.TextBox76.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox76.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox76.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox76.Value = "Identificação do Aluno"
        '
        'Panel8
        '
        Me.Panel8.Docking = Telerik.Reporting.DockingStyle.Right
        Me.Panel8.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox71, Me.TextBox91})
        Me.Panel8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.153541564941406R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6464581489562988R), Telerik.Reporting.Drawing.Unit.Cm(1.8500000238418579R))
        Me.Panel8.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel8.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'TextBox71
        '
        Me.TextBox71.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.20291718840599061R), Telerik.Reporting.Drawing.Unit.Cm(0.19042441248893738R))
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2999999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox71.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox71.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox71.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox71.Value = "Processo n.º"
        '
        'TextBox91
        '
        Me.TextBox91.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.20291718840599061R), Telerik.Reporting.Drawing.Unit.Cm(0.80000001192092896R))
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2999989986419678R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox91.Style.Font.Bold = True
        Me.TextBox91.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox91.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox91.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox91.Value = "=Fields.Aluno_Processo"
        '
        'TextBox83
        '
        Me.TextBox83.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.3999988937377930R), Telerik.Reporting.Drawing.Unit.Cm(0.90000027418136597R))
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.5596742630004883R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        Me.TextBox83.Style.Font.Bold = True
        Me.TextBox83.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox83.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox83.Value = "=Fields.Aluno_NaturFreguesia"
        '
        'TextBox66
        '
        Me.TextBox66.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.170567512512207R), Telerik.Reporting.Drawing.Unit.Cm(0.44980019330978394R))
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.3102071285247803R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        Me.TextBox66.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox66.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox66.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox66.Value = "N.º doc. identificação"
        '
        'TextBox68
        '
        Me.TextBox68.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.330564498901367R), Telerik.Reporting.Drawing.Unit.Cm(0.90000027418136597R))
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1502079963684082R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        Me.TextBox68.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox68.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox68.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox68.Value = "Nascido em"
        '
        'TextBox70
        '
        Me.TextBox70.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.330564498901367R), Telerik.Reporting.Drawing.Unit.Cm(1.8004008531570435R))
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1494741439819336R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        Me.TextBox70.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox70.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox70.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox70.Value = "Contacto"
        '
        'TextBox60
        '
        Me.TextBox60.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.60019993782043457R), Telerik.Reporting.Drawing.Unit.Cm(1.3502005338668823R))
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7999998331069946R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        Me.TextBox60.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox60.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox60.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox60.Value = "Filho de"
        '
        'TextBox56
        '
        Me.TextBox56.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.19999949634075165R), Telerik.Reporting.Drawing.Unit.Cm(0.44980019330978394R))
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2003004550933838R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        Me.TextBox56.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox56.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox56.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox56.Value = "Nome completo"
        '
        'TextBox58
        '
        Me.TextBox58.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.60019916296005249R), Telerik.Reporting.Drawing.Unit.Cm(0.90000027418136597R))
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7999998331069946R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        Me.TextBox58.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox58.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox58.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox58.Value = "Natural de"
        '
        'TextBox62
        '
        Me.TextBox62.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.60019993782043457R), Telerik.Reporting.Drawing.Unit.Cm(1.8004008531570435R))
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7999998331069946R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        Me.TextBox62.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox62.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox62.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox62.Value = "e de"
        '
        'TextBox64
        '
        Me.TextBox64.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.3198728561401367R), Telerik.Reporting.Drawing.Unit.Cm(0.90000027418136597R))
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7999998331069946R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        Me.TextBox64.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox64.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox64.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox64.Value = "Concelho"
        '
        'TextBox77
        '
        Me.TextBox77.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.4009010791778564R), Telerik.Reporting.Drawing.Unit.Cm(0.44980019330978394R))
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.289999961853027R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        Me.TextBox77.Style.Font.Bold = True
        Me.TextBox77.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox77.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox77.Value = "=Fields.Aluno_Nome"
        '
        'TextBox78
        '
        Me.TextBox78.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.480976104736328R), Telerik.Reporting.Drawing.Unit.Cm(0.44980019330978394R))
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.2232000827789307R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        Me.TextBox78.Style.Font.Bold = True
        Me.TextBox78.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox78.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox78.Value = "=Fields.Aluno_CC"
        '
        'TextBox79
        '
        Me.TextBox79.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.480972290039062R), Telerik.Reporting.Drawing.Unit.Cm(0.90000027418136597R))
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.2232000827789307R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        Me.TextBox79.Style.Font.Bold = True
        Me.TextBox79.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox79.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox79.Value = "=Fields.Aluno_DataNascimento"
        '
        'TextBox80
        '
        Me.TextBox80.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.480972290039062R), Telerik.Reporting.Drawing.Unit.Cm(1.3502005338668823R))
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.2232000827789307R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
    End Sub
End Class
End Namespace

Namespace Relatorios.Alunos.EB084
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart3()
        Dim TableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup31 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup32 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup33 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup34 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup35 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup36 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup37 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup38 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup39 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup40 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        '
        'TextBox116
        '
        Me.TextBox116.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7924699783325195R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox116.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox116.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox116.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox116.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox116.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox116.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox116.Style.Color = System.Drawing.Color.Navy
        Me.TextBox116.Style.Font.Bold = False
        Me.TextBox116.Style.Font.Name = "Tahoma"
        Me.TextBox116.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox116.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox116.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox116.Value = "= Fields.Disc7"
        '
        'TextBox117
        '
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6995229125022888R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox117.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox117.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox117.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox117.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox117.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox117.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox117.Style.Color = System.Drawing.Color.Navy
        Me.TextBox117.Style.Font.Bold = False
        Me.TextBox117.Style.Font.Name = "Tahoma"
        Me.TextBox117.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox117.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox117.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox117.Value = "T"
        '
        'TextBox119
        '
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox119.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0929471254348755R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox119.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox119.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox119.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox119.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox119.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox119.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox119.Style.Color = System.Drawing.Color.Navy
        Me.TextBox119.Style.Font.Bold = False
        Me.TextBox119.Style.Font.Name = "Tahoma"
        Me.TextBox119.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox119.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox119.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox119.Value = "H"
        '
        'TextBox120
        '
        Me.TextBox120.Name = "TextBox120"
        Me.TextBox120.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.792470097541809R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox120.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox120.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox120.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox120.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox120.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox120.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox120.Style.Color = System.Drawing.Color.Navy
        Me.TextBox120.Style.Font.Bold = False
        Me.TextBox120.Style.Font.Name = "Tahoma"
        Me.TextBox120.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox120.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox120.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox120.Value = "= Fields.Disc8"
        '
        'TextBox121
        '
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6995229125022888R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox121.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox121.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox121.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox121.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox121.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox121.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox121.Style.Color = System.Drawing.Color.Navy
        Me.TextBox121.Style.Font.Bold = False
        Me.TextBox121.Style.Font.Name = "Tahoma"
        Me.TextBox121.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox121.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox121.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox121.Value = "T"
        '
        'TextBox122
        '
        Me.TextBox122.Name = "TextBox122"
        Me.TextBox122.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0929471254348755R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox122.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox122.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox122.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox122.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox122.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox122.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox122.Style.Color = System.Drawing.Color.Navy
        Me.TextBox122.Style.Font.Bold = False
        Me.TextBox122.Style.Font.Name = "Tahoma"
        Me.TextBox122.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox122.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox122.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox122.Value = "H"
        '
        'TextBox123
        '
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.792470097541809R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox123.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox123.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox123.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox123.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox123.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox123.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox123.Style.Color = System.Drawing.Color.Navy
        Me.TextBox123.Style.Font.Bold = False
        Me.TextBox123.Style.Font.Name = "Tahoma"
        Me.TextBox123.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox123.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox123.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox123.Value = "= Fields.Disc9"
        '
        'TextBox124
        '
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6995227932929993R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox124.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox124.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox124.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox124.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox124.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox124.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox124.Style.Color = System.Drawing.Color.Navy
        Me.TextBox124.Style.Font.Bold = False
        Me.TextBox124.Style.Font.Name = "Tahoma"
        Me.TextBox124.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox124.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox124.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox124.Value = "T"
        '
        'TextBox125
        '
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0929471254348755R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox125.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox125.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox125.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox125.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox125.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox125.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox125.Style.Color = System.Drawing.Color.Navy
        Me.TextBox125.Style.Font.Bold = False
        Me.TextBox125.Style.Font.Name = "Tahoma"
        Me.TextBox125.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox125.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox125.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox125.Value = "H"
        '
        'TextBox126
        '
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox126.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7924699783325195R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox126.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox126.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox126.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox126.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox126.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox126.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox126.Style.Color = System.Drawing.Color.Navy
        Me.TextBox126.Style.Font.Bold = False
        Me.TextBox126.Style.Font.Name = "Tahoma"
        Me.TextBox126.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox126.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox126.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox126.Value = "= Fields.Disc10"
        '
        'TextBox128
        '
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.699522852897644R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox128.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox128.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox128.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox128.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox128.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox128.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox128.Style.Color = System.Drawing.Color.Navy
        Me.TextBox128.Style.Font.Bold = False
        Me.TextBox128.Style.Font.Name = "Tahoma"
        Me.TextBox128.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox128.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox128.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox128.Value = "T"
        '
        'TextBox129
        '
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox129.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0929471254348755R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox129.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox129.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox129.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox129.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox129.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox129.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox129.Style.Color = System.Drawing.Color.Navy
        Me.TextBox129.Style.Font.Bold = False
        Me.TextBox129.Style.Font.Name = "Tahoma"
        Me.TextBox129.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox129.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox129.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox129.Value = "H"
        '
        'TextBox130
        '
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7924699783325195R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox130.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox130.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox130.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox130.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox130.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox130.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox130.Style.Color = System.Drawing.Color.Navy
        Me.TextBox130.Style.Font.Bold = False
        Me.TextBox130.Style.Font.Name = "Tahoma"
        Me.TextBox130.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox130.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox130.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox130.Value = "= Fields.Disc11"
        '
        'TextBox131
        '
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7994548678398132R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox131.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox131.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox131.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox131.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox131.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox131.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox131.Style.Color = System.Drawing.Color.Navy
        Me.TextBox131.Style.Font.Bold = False
        Me.TextBox131.Style.Font.Name = "Tahoma"
        Me.TextBox131.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox131.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox131.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox131.Value = "T"
        '
        'TextBox132
        '
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1775778532028198R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox132.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox132.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox132.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox132.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox132.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox132.Style.Color = System.Drawing.Color.Navy
        Me.TextBox132.Style.Font.Bold = False
        Me.TextBox132.Style.Font.Name = "Tahoma"
        Me.TextBox132.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox132.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox132.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox132.Value = "H"
        '
        'TextBox133
        '
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox133.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.8029274940490723R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox133.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox133.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox133.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox133.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox133.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.TextBox133.Style.Color = System.Drawing.Color.Navy
        Me.TextBox133.Style.Font.Bold = False
        Me.TextBox133.Style.Font.Name = "Tahoma"
        Me.TextBox133.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox133.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox133.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox133.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox133.Value = "Total"
        '
        'TextBox134
        '
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8258950114250183R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox134.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox134.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox134.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox134.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox134.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox134.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox134.Style.Color = System.Drawing.Color.Navy
        Me.TextBox134.Style.Font.Bold = False
        Me.TextBox134.Style.Font.Name = "Tahoma"
        Me.TextBox134.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox134.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox134.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox134.Value = "D"
        '
        'GroupFooterSection1
        '
        Me.GroupFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.3356327712535858R)
        Me.GroupFooterSection1.Name = "GroupFooterSection1"
        '
        'GroupHeaderSection1
        '
        Me.GroupHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.6003003120422363R)
        Me.GroupHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1, Me.TextBox2})
        Me.GroupHeaderSection1.Name = "GroupHeaderSection1"
        '
        'Table1
        '
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.Tempos"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9916893243789673R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(4.149889945983887R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6995226740837097R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0929471254348755R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6995226740837097R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0929471254348755R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6995227932929993R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0929471254348755R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6995227932929993R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0929471254348755R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6995227932929993R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0929471254348755R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6995227932929993R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0929471254348755R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6995227932929993R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0929471254348755R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6995229125022888R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0929471254348755R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6995229125022888R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0929471254348755R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6995227932929993R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0929471254348755R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.699522852897644R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0929471254348755R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7994549870491028R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.177578091621399R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.852353572845459R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox90)
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox89)
        Me.Table1.Body.SetCellContent(0, 2, Me.TextBox88)
        Me.Table1.Body.SetCellContent(0, 3, Me.TextBox87)
        Me.Table1.Body.SetCellContent(0, 4, Me.TextBox85)
        Me.Table1.Body.SetCellContent(0, 5, Me.TextBox86)
        Me.Table1.Body.SetCellContent(0, 6, Me.TextBox81)
        Me.Table1.Body.SetCellContent(0, 7, Me.TextBox82)
        Me.Table1.Body.SetCellContent(0, 8, Me.TextBox84)
        Me.Table1.Body.SetCellContent(0, 9, Me.TextBox83)
        Me.Table1.Body.SetCellContent(0, 10, Me.TextBox73)
        Me.Table1.Body.SetCellContent(0, 11, Me.TextBox74)
        Me.Table1.Body.SetCellContent(0, 12, Me.TextBox76)
        Me.Table1.Body.SetCellContent(0, 13, Me.TextBox75)
        Me.Table1.Body.SetCellContent(0, 14, Me.TextBox80)
        Me.Table1.Body.SetCellContent(0, 15, Me.TextBox79)
        Me.Table1.Body.SetCellContent(0, 16, Me.TextBox77)
        Me.Table1.Body.SetCellContent(0, 17, Me.TextBox78)
        Me.Table1.Body.SetCellContent(0, 18, Me.TextBox60)
        Me.Table1.Body.SetCellContent(0, 19, Me.TextBox59)
        Me.Table1.Body.SetCellContent(0, 20, Me.TextBox64)
        Me.Table1.Body.SetCellContent(0, 21, Me.TextBox63)
        Me.Table1.Body.SetCellContent(0, 22, Me.TextBox61)
        Me.Table1.Body.SetCellContent(0, 23, Me.TextBox62)
        Me.Table1.Body.SetCellContent(0, 24, Me.TextBox57)
        Me.Table1.Body.SetCellContent(0, 25, Me.TextBox58)
        Me.Table1.Body.SetCellContent(0, 26, Me.TextBox38)
        TableGroup1.ReportItem = Me.TextBox97
        TableGroup2.ReportItem = Me.TextBox100
        TableGroup4.Name = "Group5"
        TableGroup4.ReportItem = Me.TextBox136
        TableGroup5.Name = "Group7"
        TableGroup5.ReportItem = Me.TextBox110
        TableGroup3.ChildGroups.Add(TableGroup4)
        TableGroup3.ChildGroups.Add(TableGroup5)
        TableGroup3.Name = "Group4"
        TableGroup3.ReportItem = Me.TextBox101
        TableGroup7.Name = "Group11"
        TableGroup7.ReportItem = Me.TextBox3
        TableGroup8.Name = "Group9"
        TableGroup8.ReportItem = Me.TextBox22
        TableGroup6.ChildGroups.Add(TableGroup7)
        TableGroup6.ChildGroups.Add(TableGroup8)
        TableGroup6.Name = "Group10"
        TableGroup6.ReportItem = Me.TextBox104
        TableGroup10.Name = "Group13"
        TableGroup10.ReportItem = Me.TextBox6
        TableGroup11.Name = "Group15"
        TableGroup11.ReportItem = Me.TextBox23
        TableGroup9.ChildGroups.Add(TableGroup10)
        TableGroup9.ChildGroups.Add(TableGroup11)
        TableGroup9.Name = "Group12"
        TableGroup9.ReportItem = Me.TextBox105
        TableGroup13.Name = "Group17"
        TableGroup13.ReportItem = Me.TextBox9
        TableGroup14.Name = "Group19"
        TableGroup14.ReportItem = Me.TextBox24
        TableGroup12.ChildGroups.Add(TableGroup13)
        TableGroup12.ChildGroups.Add(TableGroup14)
        TableGroup12.Name = "Group16"
        TableGroup12.ReportItem = Me.TextBox106
        TableGroup16.Name = "Group21"
        TableGroup16.ReportItem = Me.TextBox10
        TableGroup17.Name = "Group23"
        TableGroup17.ReportItem = Me.TextBox25
        TableGroup15.ChildGroups.Add(TableGroup16)
        TableGroup15.ChildGroups.Add(TableGroup17)
        TableGroup15.Name = "Group20"
        TableGroup15.ReportItem = Me.TextBox107
        TableGroup19.Name = "Group25"
        TableGroup19.ReportItem = Me.TextBox11
        TableGroup20.Name = "Group27"
        TableGroup20.ReportItem = Me.TextBox26
        TableGroup18.ChildGroups.Add(TableGroup19)
        TableGroup18.ChildGroups.Add(TableGroup20)
        TableGroup18.Name = "Group24"
        TableGroup18.ReportItem = Me.TextBox108
        TableGroup22.Name = "Group29"
        TableGroup22.ReportItem = Me.TextBox12
        TableGroup23.Name = "Group2"
        TableGroup23.ReportItem = Me.TextBox27
        TableGroup21.ChildGroups.Add(TableGroup22)
        TableGroup21.ChildGroups.Add(TableGroup23)
        TableGroup21.Name = "Group28"
        TableGroup21.ReportItem = Me.TextBox109
        TableGroup25.Name = "Group3"
        TableGroup25.ReportItem = Me.TextBox13
        TableGroup26.Name = "Group8"
        TableGroup26.ReportItem = Me.TextBox28
        TableGroup24.ChildGroups.Add(TableGroup25)
        TableGroup24.ChildGroups.Add(TableGroup26)
        TableGroup24.Name = "Group1"
        TableGroup24.ReportItem = Me.TextBox127
        TableGroup28.Name = "Group18"
        TableGroup28.ReportItem = Me.TextBox14
        TableGroup29.Name = "Group22"
        TableGroup29.ReportItem = Me.TextBox29
        TableGroup27.ChildGroups.Add(TableGroup28)
        TableGroup27.ChildGroups.Add(TableGroup29)
        TableGroup27.Name = "Group14"
        TableGroup27.ReportItem = Me.TextBox118
        TableGroup31.Name = "Group26"
        TableGroup31.ReportItem = Me.TextBox15
        TableGroup32.Name = "Group31"
        TableGroup32.ReportItem = Me.TextBox30
        TableGroup30.ChildGroups.Add(TableGroup31)
        TableGroup30.ChildGroups.Add(TableGroup32)
        TableGroup30.Name = "Group6"
        TableGroup30.ReportItem = Me.TextBox151
        TableGroup34.Name = "Group32"
        TableGroup34.ReportItem = Me.TextBox16
        TableGroup35.Name = "Group34"
        TableGroup35.ReportItem = Me.TextBox31
        TableGroup33.ChildGroups.Add(TableGroup34)
        TableGroup33.ChildGroups.Add(TableGroup35)
        TableGroup33.Name = "Group30"
        TableGroup33.ReportItem = Me.TextBox156
        TableGroup37.Name = "Group47"
        TableGroup37.ReportItem = Me.TextBox21
        TableGroup38.Name = "Group49"
        TableGroup38.ReportItem = Me.TextBox36
        TableGroup39.Name = "group1"
        TableGroup39.ReportItem = Me.TextBox147
        TableGroup36.ChildGroups.Add(TableGroup37)
        TableGroup36.ChildGroups.Add(TableGroup38)
        TableGroup36.ChildGroups.Add(TableGroup39)
        TableGroup36.Name = "Group45"
        TableGroup36.ReportItem = Me.TextBox181
        Me.Table1.ColumnGroups.Add(TableGroup1)
        Me.Table1.ColumnGroups.Add(TableGroup2)
        Me.Table1.ColumnGroups.Add(TableGroup3)
        Me.Table1.ColumnGroups.Add(TableGroup6)
        Me.Table1.ColumnGroups.Add(TableGroup9)
        Me.Table1.ColumnGroups.Add(TableGroup12)
        Me.Table1.ColumnGroups.Add(TableGroup15)
        Me.Table1.ColumnGroups.Add(TableGroup18)
        Me.Table1.ColumnGroups.Add(TableGroup21)
        Me.Table1.ColumnGroups.Add(TableGroup24)
        Me.Table1.ColumnGroups.Add(TableGroup27)
        Me.Table1.ColumnGroups.Add(TableGroup30)
        Me.Table1.ColumnGroups.Add(TableGroup33)
        Me.Table1.ColumnGroups.Add(TableGroup36)
        Me.Table1.ColumnHeadersPrintOnEveryPage = True
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox90, Me.TextBox89, Me.TextBox88, Me.TextBox87, Me.TextBox85, Me.TextBox86, Me.TextBox81, Me.TextBox82, Me.TextBox84, Me.TextBox83, Me.TextBox73, Me.TextBox74, Me.TextBox76, Me.TextBox75, Me.TextBox80, Me.TextBox79, Me.TextBox77, Me.TextBox78, Me.TextBox60, Me.TextBox59, Me.TextBox64, Me.TextBox63, Me.TextBox61, Me.TextBox62, Me.TextBox57, Me.TextBox58, Me.TextBox38, Me.TextBox97, Me.TextBox100, Me.TextBox101, Me.TextBox136, Me.TextBox110, Me.TextBox104, Me.TextBox3, Me.TextBox22, Me.TextBox105, Me.TextBox6, Me.TextBox23, Me.TextBox106, Me.TextBox9, Me.TextBox24, Me.TextBox107, Me.TextBox10, Me.TextBox25, Me.TextBox108, Me.TextBox11, Me.TextBox26, Me.TextBox109, Me.TextBox12, Me.TextBox27, Me.TextBox127, Me.TextBox13, Me.TextBox28, Me.TextBox118, Me.TextBox14, Me.TextBox29, Me.TextBox151, Me.TextBox15, Me.TextBox30, Me.TextBox156, Me.TextBox16, Me.TextBox31, Me.TextBox181, Me.TextBox21, Me.TextBox36, Me.TextBox147})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.Table1.Name = "Table1"
        TableGroup40.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup40.Name = "DetailGroup"
        Me.Table1.RowGroups.Add(TableGroup40)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.688135147094727R), Telerik.Reporting.Drawing.Unit.Cm(1.4000000953674316R))
    End Sub
End Class
End Namespace

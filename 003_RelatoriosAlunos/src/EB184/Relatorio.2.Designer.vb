Namespace Relatorios.Alunos.EB184
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart4()
        Dim tableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim detailTableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        '
        'TextBox41
        '
        Me.TextBox41.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox41.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox41.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox41.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox41.Style.Color = System.Drawing.Color.Black
        Me.TextBox41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox41.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox41.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox41.StyleName = ""
        Me.TextBox41.Value = " "
        '
        'TextBox31
        '
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4799997806549072R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox31.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox31.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox31.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox31.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox31.Style.Color = System.Drawing.Color.Black
        Me.TextBox31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox31.StyleName = ""
        Me.TextBox31.Value = "=Fields.Linha"
        '
        'TextBox1
        '
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox1.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox1.Style.Color = System.Drawing.Color.Black
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.StyleName = ""
        Me.TextBox1.Value = " "
        '
        'TextBox44
        '
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox44.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox44.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox44.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox44.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox44.Style.Color = System.Drawing.Color.Black
        Me.TextBox44.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox44.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox44.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox44.StyleName = ""
        Me.TextBox44.Value = " "
        '
        'TextBox43
        '
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox43.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox43.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox43.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox43.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox43.Style.Color = System.Drawing.Color.Black
        Me.TextBox43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox43.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox43.StyleName = ""
        Me.TextBox43.Value = " "
        '
        'TextBox45
        '
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox45.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox45.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox45.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox45.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox45.Style.Color = System.Drawing.Color.Black
        Me.TextBox45.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox45.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox45.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox45.StyleName = ""
        Me.TextBox45.Value = " "
        '
        'TextBox48
        '
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox48.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox48.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox48.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox48.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox48.Style.Color = System.Drawing.Color.Black
        Me.TextBox48.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox48.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox48.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox48.StyleName = ""
        Me.TextBox48.Value = " "
        '
        'TextBox46
        '
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox46.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox46.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox46.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox46.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox46.Style.Color = System.Drawing.Color.Black
        Me.TextBox46.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox46.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox46.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox46.StyleName = ""
        Me.TextBox46.Value = " "
        '
        'TextBox49
        '
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox49.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox49.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox49.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox49.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox49.Style.Color = System.Drawing.Color.Black
        Me.TextBox49.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox49.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox49.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox49.StyleName = ""
        Me.TextBox49.Value = " "
        '
        'TextBox55
        '
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox55.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox55.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox55.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox55.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox55.Style.Color = System.Drawing.Color.Black
        Me.TextBox55.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox55.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox55.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox55.StyleName = ""
        Me.TextBox55.Value = " "
        '
        'TextBox54
        '
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox54.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox54.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox54.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox54.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox54.Style.Color = System.Drawing.Color.Black
        Me.TextBox54.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox54.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox54.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox54.StyleName = ""
        Me.TextBox54.Value = " "
        '
        'TextBox53
        '
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox53.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox53.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox53.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox53.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox53.Style.Color = System.Drawing.Color.Black
        Me.TextBox53.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox53.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox53.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox53.StyleName = ""
        Me.TextBox53.Value = " "
        '
        'TextBox52
        '
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox52.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox52.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox52.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox52.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox52.Style.Color = System.Drawing.Color.Black
        Me.TextBox52.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox52.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox52.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox52.StyleName = ""
        Me.TextBox52.Value = " "
        '
        'TextBox51
        '
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox51.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox51.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox51.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox51.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox51.Style.Color = System.Drawing.Color.Black
        Me.TextBox51.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox51.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox51.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox51.StyleName = ""
        Me.TextBox51.Value = " "
        '
        'TextBox77
        '
        Me.TextBox77.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4089577198028564R), Telerik.Reporting.Drawing.Unit.Cm(0.9943056702613831R))
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.478262424468994R), Telerik.Reporting.Drawing.Unit.Cm(1.7424960136413574R))
        Me.TextBox77.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox77.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox77.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox77.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox77.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox77.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox77.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox77.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox77.Style.Color = System.Drawing.Color.White
        Me.TextBox77.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox77.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox77.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox77.Style.Visible = True
        Me.TextBox77.StyleName = ""
        Me.TextBox77.Value = "DISCIPLINAS"
        '
        'TextBox160
        '
        Me.TextBox160.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4089577198028564R), Telerik.Reporting.Drawing.Unit.Cm(3.4770090579986572R))
        Me.TextBox160.Name = "TextBox160"
        Me.TextBox160.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.478264093399048R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox160.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox160.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.TextBox160.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox160.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox160.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox160.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox160.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox160.Style.Color = System.Drawing.Color.White
        Me.TextBox160.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox160.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox160.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox160.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox160.StyleName = ""
        Me.TextBox160.Value = "Resultado final de ano / ciclo"
        '
        'TextBox159
        '
        Me.TextBox159.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.8960413932800293R), Telerik.Reporting.Drawing.Unit.Cm(3.4770090579986572R))
        Me.TextBox159.Name = "TextBox159"
        Me.TextBox159.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.464320659637451R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox159.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox159.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.TextBox159.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox159.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox159.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox159.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox159.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox159.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox159.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox159.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox159.StyleName = ""
        Me.TextBox159.Value = " "
        '
        'TextBox158
        '
        Me.TextBox158.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.362082004547119R), Telerik.Reporting.Drawing.Unit.Cm(3.4770090579986572R))
        Me.TextBox158.Name = "TextBox158"
        Me.TextBox158.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4922995567321777R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox158.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox158.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.TextBox158.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox158.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox158.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox158.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox158.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox158.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox158.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox158.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox158.StyleName = ""
        Me.TextBox158.Value = " "
        '
        'TextBox157
        '
        Me.TextBox157.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.854581832885742R), Telerik.Reporting.Drawing.Unit.Cm(3.4770090579986572R))
        Me.TextBox157.Name = "TextBox157"
        Me.TextBox157.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4984943866729736R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox157.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox157.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.TextBox157.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox157.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox157.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox157.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox157.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox157.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox157.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox157.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox157.StyleName = ""
        Me.TextBox157.Value = " "
        '
        'TextBox156
        '
        Me.TextBox156.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.373541831970215R), Telerik.Reporting.Drawing.Unit.Cm(3.4770090579986572R))
        Me.TextBox156.Name = "TextBox156"
        Me.TextBox156.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4863169193267822R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox156.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox156.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.TextBox156.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox156.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox156.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox156.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox156.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox156.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox156.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox156.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox156.StyleName = ""
        Me.TextBox156.Value = " "
        '
        'groupFooterSection1
        '
        Me.groupFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.groupFooterSection1.Name = "groupFooterSection1"
        '
        'SegundoCiclo
        '
        Me.SegundoCiclo.Height = Telerik.Reporting.Drawing.Unit.Cm(4.590000152587891R)
        Me.SegundoCiclo.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table2, Me.TextBox180, Me.TextBox181, Me.TextBox182, Me.TextBox183, Me.TextBox184, Me.TextBox3, Me.Panel10, Me.Panel13, Me.Panel15, Me.Panel17})
        Me.SegundoCiclo.Name = "SegundoCiclo"
        '
        'Table2
        '
        Me.Table2.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.AvaliacoesAnuais_SegundoCiclo"))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.47999906539917R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.4999983310699463R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999998211860657R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999998211860657R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999998211860657R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999998211860657R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999998211860657R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999998211860657R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999998211860657R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999998211860657R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999998211860657R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999998211860657R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999998211860657R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999998211860657R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999998211860657R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999998211860657R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R)))
        Me.Table2.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R)))
        Me.Table2.Body.SetCellContent(0, 2, Me.TextBox151)
        Me.Table2.Body.SetCellContent(0, 3, Me.TextBox152)
        Me.Table2.Body.SetCellContent(0, 4, Me.TextBox153)
        Me.Table2.Body.SetCellContent(0, 5, Me.TextBox154)
        Me.Table2.Body.SetCellContent(0, 6, Me.TextBox155)
        Me.Table2.Body.SetCellContent(0, 7, Me.TextBox161)
        Me.Table2.Body.SetCellContent(0, 8, Me.TextBox162)
        Me.Table2.Body.SetCellContent(0, 10, Me.TextBox163)
        Me.Table2.Body.SetCellContent(0, 9, Me.TextBox164)
        Me.Table2.Body.SetCellContent(0, 1, Me.TextBox165)
        Me.Table2.Body.SetCellContent(0, 0, Me.TextBox166)
        Me.Table2.Body.SetCellContent(0, 12, Me.TextBox167)
        Me.Table2.Body.SetCellContent(0, 11, Me.TextBox168)
        Me.Table2.Body.SetCellContent(0, 13, Me.TextBox169)
        Me.Table2.Body.SetCellContent(0, 15, Me.TextBox170)
        Me.Table2.Body.SetCellContent(0, 14, Me.TextBox171)
        Me.Table2.Body.SetCellContent(0, 16, Me.TextBox172)
        Me.Table2.Body.SetCellContent(0, 22, Me.TextBox173)
        Me.Table2.Body.SetCellContent(0, 21, Me.TextBox174)
        Me.Table2.Body.SetCellContent(0, 20, Me.TextBox175)
        Me.Table2.Body.SetCellContent(0, 19, Me.TextBox176)
        Me.Table2.Body.SetCellContent(0, 18, Me.TextBox177)
        Me.Table2.Body.SetCellContent(0, 17, Me.TextBox178)
        tableGroup.Name = "tableGroup"
        tableGroup1.Name = "tableGroup1"
        group12.Name = "group12"
        group13.Name = "group13"
        group14.Name = "group14"
        group15.Name = "group15"
        group16.Name = "group16"
        group17.Name = "group17"
        group18.Name = "group18"
        group19.Name = "group19"
        group20.Name = "group20"
        group9.Name = "group9"
        group4.Name = "group4"
        group5.Name = "group5"
        group6.Name = "group6"
        group7.Name = "group7"
        group8.Name = "group8"
        group10.Name = "group10"
        group11.Name = "group11"
        group21.Name = "group21"
        group22.Name = "group22"
        group23.Name = "group23"
        group24.Name = "group24"
        Me.Table2.ColumnGroups.Add(tableGroup)
        Me.Table2.ColumnGroups.Add(tableGroup1)
        Me.Table2.ColumnGroups.Add(group12)
        Me.Table2.ColumnGroups.Add(group13)
        Me.Table2.ColumnGroups.Add(group14)
        Me.Table2.ColumnGroups.Add(group15)
        Me.Table2.ColumnGroups.Add(group16)
        Me.Table2.ColumnGroups.Add(group17)
        Me.Table2.ColumnGroups.Add(group18)
        Me.Table2.ColumnGroups.Add(group19)
        Me.Table2.ColumnGroups.Add(group20)
        Me.Table2.ColumnGroups.Add(group9)
        Me.Table2.ColumnGroups.Add(group4)
        Me.Table2.ColumnGroups.Add(group5)
        Me.Table2.ColumnGroups.Add(group6)
        Me.Table2.ColumnGroups.Add(group7)
        Me.Table2.ColumnGroups.Add(group8)
        Me.Table2.ColumnGroups.Add(group10)
        Me.Table2.ColumnGroups.Add(group11)
        Me.Table2.ColumnGroups.Add(group21)
        Me.Table2.ColumnGroups.Add(group22)
        Me.Table2.ColumnGroups.Add(group23)
        Me.Table2.ColumnGroups.Add(group24)
        Me.Table2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox151, Me.TextBox152, Me.TextBox153, Me.TextBox154, Me.TextBox155, Me.TextBox161, Me.TextBox162, Me.TextBox163, Me.TextBox164, Me.TextBox165, Me.TextBox166, Me.TextBox167, Me.TextBox168, Me.TextBox169, Me.TextBox170, Me.TextBox171, Me.TextBox172, Me.TextBox173, Me.TextBox174, Me.TextBox175, Me.TextBox176, Me.TextBox177, Me.TextBox178})
        Me.Table2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4089577198028564R), Telerik.Reporting.Drawing.Unit.Cm(3.3043053150177R))
        Me.Table2.Name = "Table2"
        detailTableGroup.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup.Name = "detailTableGroup"
        Me.Table2.RowGroups.Add(detailTableGroup)
        Me.Table2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.479997634887695R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        '
        'TextBox151
        '
        Me.TextBox151.Name = "TextBox151"
        Me.TextBox151.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox151.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox151.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox151.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox151.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox151.Style.Color = System.Drawing.Color.Black
        Me.TextBox151.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox151.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox151.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox151.StyleName = ""
        Me.TextBox151.Value = " "
        '
        'TextBox152
        '
        Me.TextBox152.Name = "TextBox152"
        Me.TextBox152.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox152.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox152.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox152.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox152.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox152.Style.Color = System.Drawing.Color.Black
        Me.TextBox152.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox152.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox152.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox152.StyleName = ""
        Me.TextBox152.Value = " "
        '
        'TextBox153
        '
        Me.TextBox153.Name = "TextBox153"
        Me.TextBox153.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox153.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox153.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox153.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox153.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox153.Style.Color = System.Drawing.Color.Black
        Me.TextBox153.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox153.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox153.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox153.StyleName = ""
        Me.TextBox153.Value = " "
        '
        'TextBox154
        '
        Me.TextBox154.Name = "TextBox154"
        Me.TextBox154.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox154.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox154.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox154.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox154.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox154.Style.Color = System.Drawing.Color.Black
        Me.TextBox154.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox154.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox154.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox154.StyleName = ""
        Me.TextBox154.Value = " "
        '
        'TextBox155
        '
        Me.TextBox155.Name = "TextBox155"
        Me.TextBox155.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox155.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox155.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox155.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox155.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox155.Style.Color = System.Drawing.Color.Black
        Me.TextBox155.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox155.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox155.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox155.StyleName = ""
        Me.TextBox155.Value = " "
        '
        'TextBox161
        '
        Me.TextBox161.Name = "TextBox161"
        Me.TextBox161.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox161.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox161.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox161.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox161.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox161.Style.Color = System.Drawing.Color.Black
        Me.TextBox161.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox161.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox161.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox161.StyleName = ""
        Me.TextBox161.Value = " "
        '
        'TextBox162
        '
        Me.TextBox162.Name = "TextBox162"
        Me.TextBox162.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox162.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox162.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox162.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox162.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
    End Sub
End Class
End Namespace

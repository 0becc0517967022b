Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing


Namespace Relatorios.Alunos
Partial Class Subreport_EB030
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart7()
        Dim tableGroup42 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup43 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup44 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup45 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup46 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup47 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup48 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup49 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup50 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup51 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup52 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup53 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup54 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup55 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup56 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup57 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup58 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup59 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup60 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup61 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup62 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup63 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup64 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup65 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()

        '
        'tblDisciplinas18a34
        '
        Me.tblDisciplinas18a34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(189.8278045654297R), Telerik.Reporting.Drawing.Unit.Cm(2.4000000953674316R))
        Me.tblDisciplinas18a34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.tblDisciplinas18a34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox64
        '
        Me.TextBox64.KeepTogether = False
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.719214916229248R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox64.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox64.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox64.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox64.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox64.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox64.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox64.Value = "= Fields.Idade"
        '
        'txtRowDisc18
        '
        Me.txtRowDisc18.KeepTogether = False
        Me.txtRowDisc18.Name = "txtRowDisc18"
        Me.txtRowDisc18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtRowDisc18.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc18.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc18.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc18.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtRowDisc18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc18.Value = "=Fields.Disc18"
        '
        'txtRowDisc19
        '
        Me.txtRowDisc19.KeepTogether = False
        Me.txtRowDisc19.Name = "txtRowDisc19"
        Me.txtRowDisc19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtRowDisc19.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc19.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc19.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc19.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtRowDisc19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc19.Value = "=Fields.Disc19"
        '
        'txtRowDisc20
        '
        Me.txtRowDisc20.KeepTogether = False
        Me.txtRowDisc20.Name = "txtRowDisc20"
        Me.txtRowDisc20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtRowDisc20.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc20.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc20.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc20.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtRowDisc20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc20.Value = "=Fields.Disc20"
        '
        'txtRowDisc21
        '
        Me.txtRowDisc21.KeepTogether = False
        Me.txtRowDisc21.Name = "txtRowDisc21"
        Me.txtRowDisc21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtRowDisc21.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc21.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc21.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc21.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtRowDisc21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc21.Value = "=Fields.Disc21"
        '
        'txtRowDisc22
        '
        Me.txtRowDisc22.KeepTogether = False
        Me.txtRowDisc22.Name = "txtRowDisc22"
        Me.txtRowDisc22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtRowDisc22.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc22.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc22.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc22.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtRowDisc22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc22.Value = "=Fields.Disc22"
        '
        'txtRowDisc23
        '
        Me.txtRowDisc23.KeepTogether = False
        Me.txtRowDisc23.Name = "txtRowDisc23"
        Me.txtRowDisc23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtRowDisc23.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc23.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc23.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc23.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtRowDisc23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc23.Value = "=Fields.Disc23"
        '
        'txtRowDisc24
        '
        Me.txtRowDisc24.KeepTogether = False
        Me.txtRowDisc24.Name = "txtRowDisc24"
        Me.txtRowDisc24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtRowDisc24.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc24.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc24.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc24.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtRowDisc24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc24.Value = "=Fields.Disc24"
        '
        'txtRowDisc25
        '
        Me.txtRowDisc25.KeepTogether = False
        Me.txtRowDisc25.Name = "txtRowDisc25"
        Me.txtRowDisc25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtRowDisc25.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc25.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc25.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc25.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtRowDisc25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc25.Value = "=Fields.Disc25"
        '
        'txtRowDisc26
        '
        Me.txtRowDisc26.KeepTogether = False
        Me.txtRowDisc26.Name = "txtRowDisc26"
        Me.txtRowDisc26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtRowDisc26.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc26.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc26.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc26.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtRowDisc26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc26.Value = "=Fields.Disc26"
        '
        'txtRowDisc27
        '
        Me.txtRowDisc27.KeepTogether = False
        Me.txtRowDisc27.Name = "txtRowDisc27"
        Me.txtRowDisc27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtRowDisc27.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc27.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc27.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc27.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtRowDisc27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc27.Value = "=Fields.Disc27"
        '
        'txtRowDisc28
        '
        Me.txtRowDisc28.KeepTogether = False
        Me.txtRowDisc28.Name = "txtRowDisc28"
        Me.txtRowDisc28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtRowDisc28.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc28.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc28.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc28.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtRowDisc28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc28.Value = "=Fields.Disc28"
        '
        'txtRowDisc29
        '
        Me.txtRowDisc29.KeepTogether = False
        Me.txtRowDisc29.Name = "txtRowDisc29"
        Me.txtRowDisc29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtRowDisc29.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc29.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc29.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc29.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtRowDisc29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc29.Value = "=Fields.Disc29"
        '
        'txtRowDisc30
        '
        Me.txtRowDisc30.KeepTogether = False
        Me.txtRowDisc30.Name = "txtRowDisc30"
        Me.txtRowDisc30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtRowDisc30.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc30.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc30.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc30.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtRowDisc30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc30.Value = "=Fields.Disc30"
        '
        'TextBox85
        '
        Me.TextBox85.KeepTogether = False
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5013245940208435R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox85.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox85.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox85.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox85.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox85.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox85.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox85.Value = "=Fields.Situacao"
        '
        'TextBox91
        '
        Me.TextBox91.KeepTogether = False
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.182379245758057R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox91.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox91.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox91.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox91.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox91.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox91.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox91.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox91.Value = "= Fields.Nome"
        '
        'TextBox137
        '
        Me.TextBox137.KeepTogether = False
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox137.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5727636218070984R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox137.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox137.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox137.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox137.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox137.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox137.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox137.Value = "= Fields.Repetente"
        '
        'txtRowDisc31
        '
        Me.txtRowDisc31.KeepTogether = False
        Me.txtRowDisc31.Name = "txtRowDisc31"
        Me.txtRowDisc31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49957892298698425R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtRowDisc31.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc31.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc31.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc31.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtRowDisc31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc31.Value = "=Fields.Disc31"
        '
        'txtRowDisc32
        '
        Me.txtRowDisc32.KeepTogether = False
        Me.txtRowDisc32.Name = "txtRowDisc32"
        Me.txtRowDisc32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49957892298698425R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtRowDisc32.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc32.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc32.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc32.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtRowDisc32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc32.Value = "=Fields.Disc32"
        '
        'txtRowDisc33
        '
        Me.txtRowDisc33.KeepTogether = False
        Me.txtRowDisc33.Name = "txtRowDisc33"
        Me.txtRowDisc33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49957892298698425R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtRowDisc33.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc33.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc33.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc33.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtRowDisc33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc33.Value = "=Fields.Disc33"
        '
        'txtRowDisc34
        '
        Me.txtRowDisc34.KeepTogether = False
        Me.txtRowDisc34.Name = "txtRowDisc34"
        Me.txtRowDisc34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49957892298698425R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtRowDisc34.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc34.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc34.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc34.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtRowDisc34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc34.Value = "=Fields.Disc34"
        '
        'TextBox1
        '
        Me.TextBox1.KeepTogether = False
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4037089347839355R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "= Fields.Num_Matric"
        '
        'TextBox3
        '
        Me.TextBox3.KeepTogether = False
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.105068564414978R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox3.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox3.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "=Fields.Num_Proc"
        '
        'TextBox162
        '
        Me.TextBox162.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.294491767883301R), Telerik.Reporting.Drawing.Unit.Cm(3.0999996662139893R))
        Me.TextBox162.Name = "TextBox162"
        Me.TextBox162.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0053092241287231R), Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R))
        Me.TextBox162.Style.Color = System.Drawing.Color.Gray
        Me.TextBox162.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox162.Value = "Média" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Idades"
        '
        'tblTotais18a34
        '
        Me.tblTotais18a34.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.DataSource"))
        Me.tblTotais18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(17.21499252319336R)))
        Me.tblTotais18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(58.644981384277344R)))
        Me.tblTotais18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(7.190001964569092R)))
        Me.tblTotais18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684R)))
        Me.tblTotais18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684R)))
        Me.tblTotais18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684R)))
        Me.tblTotais18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684R)))
        Me.tblTotais18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684R)))
        Me.tblTotais18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684R)))
        Me.tblTotais18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684R)))
        Me.tblTotais18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684R)))
        Me.tblTotais18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684R)))
        Me.tblTotais18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684R)))
        Me.tblTotais18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684R)))
        Me.tblTotais18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684R)))
        Me.tblTotais18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684R)))
        Me.tblTotais18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684R)))
        Me.tblTotais18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684R)))
        Me.tblTotais18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684R)))
        Me.tblTotais18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684R)))
        Me.tblTotais18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684R)))
        Me.tblTotais18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684R)))
        Me.tblTotais18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(11.839999198913574R)))
        Me.tblTotais18a34.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0R)))
        Me.tblTotais18a34.Body.SetCellContent(0, 1, Me.TextBox36)
        Me.tblTotais18a34.Body.SetCellContent(0, 2, Me.TextBox161)
        Me.tblTotais18a34.Body.SetCellContent(0, 3, Me.TextBox166)
        Me.tblTotais18a34.Body.SetCellContent(0, 4, Me.TextBox167)
        Me.tblTotais18a34.Body.SetCellContent(0, 6, Me.TextBox168)
        Me.tblTotais18a34.Body.SetCellContent(0, 5, Me.TextBox169)
        Me.tblTotais18a34.Body.SetCellContent(0, 7, Me.TextBox170)
        Me.tblTotais18a34.Body.SetCellContent(0, 8, Me.TextBox196)
        Me.tblTotais18a34.Body.SetCellContent(0, 10, Me.TextBox197)
        Me.tblTotais18a34.Body.SetCellContent(0, 9, Me.TextBox198)
        Me.tblTotais18a34.Body.SetCellContent(0, 11, Me.TextBox199)
        Me.tblTotais18a34.Body.SetCellContent(0, 12, Me.TextBox205)
        Me.tblTotais18a34.Body.SetCellContent(0, 13, Me.TextBox217)
        Me.tblTotais18a34.Body.SetCellContent(0, 15, Me.TextBox218)
        Me.tblTotais18a34.Body.SetCellContent(0, 14, Me.TextBox219)
        Me.tblTotais18a34.Body.SetCellContent(0, 18, Me.TextBox220)
        Me.tblTotais18a34.Body.SetCellContent(0, 16, Me.TextBox222)
        Me.tblTotais18a34.Body.SetCellContent(0, 17, Me.TextBox223)
        Me.tblTotais18a34.Body.SetCellContent(0, 19, Me.TextBox224)
        Me.tblTotais18a34.Body.SetCellContent(0, 0, Me.TextBox225)
        Me.tblTotais18a34.Body.SetCellContent(0, 20, Me.TextBox226)
        Me.tblTotais18a34.Body.SetCellContent(0, 21, Me.TextBox227)
        Me.tblTotais18a34.Body.SetCellContent(0, 22, Me.TextBox228)
        tableGroup42.Name = "Group17"
        tableGroup42.ReportItem = Me.TextBox229
        tableGroup43.ReportItem = Me.TextBox230
        tableGroup44.ReportItem = Me.TextBox231
        tableGroup45.ReportItem = Me.TextBox232
        tableGroup46.Name = "Group1"
        tableGroup46.ReportItem = Me.TextBox233
        tableGroup47.Name = "Group3"
        tableGroup47.ReportItem = Me.TextBox234
        tableGroup48.Name = "Group2"
        tableGroup48.ReportItem = Me.TextBox235
        tableGroup49.Name = "Group4"
        tableGroup49.ReportItem = Me.TextBox236
        tableGroup50.Name = "Group5"
        tableGroup50.ReportItem = Me.TextBox237
        tableGroup51.Name = "Group7"
        tableGroup51.ReportItem = Me.TextBox238
        tableGroup52.Name = "Group6"
        tableGroup52.ReportItem = Me.TextBox239
        tableGroup53.Name = "Group8"
        tableGroup53.ReportItem = Me.TextBox240
        tableGroup54.Name = "Group9"
        tableGroup54.ReportItem = Me.TextBox241
        tableGroup55.Name = "Group10"
        tableGroup55.ReportItem = Me.TextBox242
        tableGroup56.Name = "Group12"
        tableGroup56.ReportItem = Me.TextBox243
        tableGroup57.Name = "Group11"
        tableGroup57.ReportItem = Me.TextBox244
        tableGroup58.Name = "Group14"
        tableGroup58.ReportItem = Me.TextBox245
        tableGroup59.Name = "Group15"
        tableGroup59.ReportItem = Me.TextBox246
        tableGroup60.Name = "Group13"
        tableGroup60.ReportItem = Me.TextBox247
        tableGroup61.Name = "Group16"
        tableGroup61.ReportItem = Me.TextBox248
        tableGroup62.Name = "Group18"
        tableGroup62.ReportItem = Me.TextBox249
        tableGroup63.Name = "Group19"
        tableGroup63.ReportItem = Me.TextBox250
        tableGroup64.Name = "Group20"
        tableGroup64.ReportItem = Me.TextBox251
        Me.tblTotais18a34.ColumnGroups.Add(tableGroup42)
        Me.tblTotais18a34.ColumnGroups.Add(tableGroup43)
        Me.tblTotais18a34.ColumnGroups.Add(tableGroup44)
        Me.tblTotais18a34.ColumnGroups.Add(tableGroup45)
        Me.tblTotais18a34.ColumnGroups.Add(tableGroup46)
        Me.tblTotais18a34.ColumnGroups.Add(tableGroup47)
        Me.tblTotais18a34.ColumnGroups.Add(tableGroup48)
        Me.tblTotais18a34.ColumnGroups.Add(tableGroup49)
        Me.tblTotais18a34.ColumnGroups.Add(tableGroup50)
        Me.tblTotais18a34.ColumnGroups.Add(tableGroup51)
        Me.tblTotais18a34.ColumnGroups.Add(tableGroup52)
        Me.tblTotais18a34.ColumnGroups.Add(tableGroup53)
        Me.tblTotais18a34.ColumnGroups.Add(tableGroup54)
        Me.tblTotais18a34.ColumnGroups.Add(tableGroup55)
        Me.tblTotais18a34.ColumnGroups.Add(tableGroup56)
        Me.tblTotais18a34.ColumnGroups.Add(tableGroup57)
        Me.tblTotais18a34.ColumnGroups.Add(tableGroup58)
        Me.tblTotais18a34.ColumnGroups.Add(tableGroup59)
        Me.tblTotais18a34.ColumnGroups.Add(tableGroup60)
        Me.tblTotais18a34.ColumnGroups.Add(tableGroup61)
        Me.tblTotais18a34.ColumnGroups.Add(tableGroup62)
        Me.tblTotais18a34.ColumnGroups.Add(tableGroup63)
        Me.tblTotais18a34.ColumnGroups.Add(tableGroup64)
        Me.tblTotais18a34.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox36, Me.TextBox161, Me.TextBox166, Me.TextBox167, Me.TextBox168, Me.TextBox169, Me.TextBox170, Me.TextBox196, Me.TextBox197, Me.TextBox198, Me.TextBox199, Me.TextBox205, Me.TextBox217, Me.TextBox218, Me.TextBox219, Me.TextBox220, Me.TextBox222, Me.TextBox223, Me.TextBox224, Me.TextBox225, Me.TextBox226, Me.TextBox227, Me.TextBox228, Me.TextBox229, Me.TextBox230, Me.TextBox231, Me.TextBox232, Me.TextBox233, Me.TextBox234, Me.TextBox235, Me.TextBox236, Me.TextBox237, Me.TextBox238, Me.TextBox239, Me.TextBox240, Me.TextBox241, Me.TextBox242, Me.TextBox243, Me.TextBox244, Me.TextBox245, Me.TextBox246, Me.TextBox247, Me.TextBox248, Me.TextBox249, Me.TextBox250, Me.TextBox251})
        Me.tblTotais18a34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.460200309753418R))
        Me.tblTotais18a34.Name = "tblTotais18a34"
        tableGroup65.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        tableGroup65.Name = "DetailGroup"
        Me.tblTotais18a34.RowGroups.Add(tableGroup65)
        Me.tblTotais18a34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(189.88999938964844R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.tblTotais18a34.Style.Color = System.Drawing.Color.Gray
        Me.tblTotais18a34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.tblTotais18a34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox36
        '
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.864498615264893R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox161
        '
        Me.TextBox161.Name = "TextBox161"
        Me.TextBox161.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.718999981880188R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox166
        '
        Me.TextBox166.Name = "TextBox166"
        Me.TextBox166.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox167
        '
        Me.TextBox167.Name = "TextBox167"
        Me.TextBox167.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox168
        '
        Me.TextBox168.Name = "TextBox168"
        Me.TextBox168.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox169
        '
        Me.TextBox169.Name = "TextBox169"
        Me.TextBox169.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox170
        '
        Me.TextBox170.Name = "TextBox170"
        Me.TextBox170.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox196
        '
        Me.TextBox196.Name = "TextBox196"
        Me.TextBox196.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox197
        '
        Me.TextBox197.Name = "TextBox197"
        Me.TextBox197.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox198
        '
        Me.TextBox198.Name = "TextBox198"
        Me.TextBox198.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox199
        '
        Me.TextBox199.Name = "TextBox199"
        Me.TextBox199.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox205
        '
        Me.TextBox205.Name = "TextBox205"
        Me.TextBox205.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox217
        '
        Me.TextBox217.Name = "TextBox217"
        Me.TextBox217.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox218
        '
        Me.TextBox218.Name = "TextBox218"
        Me.TextBox218.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox219
        '
        Me.TextBox219.Name = "TextBox219"
        Me.TextBox219.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox220
        '
        Me.TextBox220.Name = "TextBox220"
        Me.TextBox220.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox222
        '
        Me.TextBox222.Name = "TextBox222"
        Me.TextBox222.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox223
        '
        Me.TextBox223.Name = "TextBox223"
        Me.TextBox223.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox224
        '
        Me.TextBox224.Name = "TextBox224"
        Me.TextBox224.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox225
        '
        Me.TextBox225.Name = "TextBox225"
        Me.TextBox225.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7214990854263306R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox226
        '
        Me.TextBox226.Name = "TextBox226"
        Me.TextBox226.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox227
        '
        Me.TextBox227.Name = "TextBox227"
        Me.TextBox227.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox228
        '
        Me.TextBox228.Name = "TextBox228"
        Me.TextBox228.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.184000015258789R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'HeaderDisciplinas18a34
        '
        Me.HeaderDisciplinas18a34.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R)
        Me.HeaderDisciplinas18a34.Name = "HeaderDisciplinas18a34"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(3.867708683013916R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.tblDisciplinas1a17, Me.TextBox107, Me.tblTotais1a17})
        Me.detail.Name = "detail"
        '
        'tblDisciplinas1a17
        '
        Me.tblDisciplinas1a17.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.DataSource"))
        Me.tblDisciplinas1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(14.037102699279785R)))
    End Sub

End Class
End Namespace

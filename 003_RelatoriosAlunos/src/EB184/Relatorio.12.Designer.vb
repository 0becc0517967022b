Namespace Relatorios.Alunos.EB184
Partial Class Relatorio
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart16()
        Dim TableGroup98 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup99 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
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
        Dim detailTableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        '
        'TextBox389
        '
        Me.TextBox389.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox389.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox389.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox389.Style.Color = System.Drawing.Color.White
        Me.TextBox389.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox389.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox389.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox389.Value = "CE"
        '
        'TextBox390
        '
        Me.TextBox390.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.0009021759033203R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox390.Name = "TextBox390"
        Me.TextBox390.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox390.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox390.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox390.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox390.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox390.Style.Color = System.Drawing.Color.White
        Me.TextBox390.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox390.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox390.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox390.Value = "CI"
        '
        'TextBox391
        '
        Me.TextBox391.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5011024475097656R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox391.Name = "TextBox391"
        Me.TextBox391.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox391.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox391.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox391.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox391.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox391.Style.Color = System.Drawing.Color.White
        Me.TextBox391.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox391.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox391.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox391.Value = "FT"
        '
        'TextBox392
        '
        Me.TextBox392.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.001302480697632R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox392.Name = "TextBox392"
        Me.TextBox392.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5421955585479736R))
        Me.TextBox392.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox392.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox392.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox392.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox392.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox392.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox392.Style.Color = System.Drawing.Color.White
        Me.TextBox392.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox392.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox392.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox392.Value = "FI"
        '
        'Panel42
        '
        Me.Panel42.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox393, Me.TextBox394, Me.TextBox395, Me.TextBox396, Me.TextBox397, Me.TextBox398})
        Me.Panel42.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0017037073848769069R), Telerik.Reporting.Drawing.Unit.Cm(0.00030036925454623997R))
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4996991157531738R), Telerik.Reporting.Drawing.Unit.Cm(1.1997998952865601R))
        Me.Panel42.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Panel42.Style.BorderColor.Default = System.Drawing.Color.White
        Me.Panel42.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.Panel42.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.Panel42.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.40000000596046448R)
        Me.Panel42.StyleName = ""
        '
        'TextBox393
        '
        Me.TextBox393.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4515352249145508R), Telerik.Reporting.Drawing.Unit.Cm(0.5998002290725708R))
        Me.TextBox393.Name = "TextBox393"
        Me.TextBox393.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0491664409637451R), Telerik.Reporting.Drawing.Unit.Cm(0.59989982843399048R))
        Me.TextBox393.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox393.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox393.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox393.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox393.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox393.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox393.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox393.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox393.Style.Color = System.Drawing.Color.White
        Me.TextBox393.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox393.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox393.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox393.Value = ",Turma"
        '
        'TextBox394
        '
        Me.TextBox394.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.5998002290725708R))
        Me.TextBox394.Name = "TextBox394"
        Me.TextBox394.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.60000020265579224R), Telerik.Reporting.Drawing.Unit.Cm(0.59989982843399048R))
        Me.TextBox394.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox394.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox394.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox394.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox394.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox394.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox394.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox394.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox394.Style.Color = System.Drawing.Color.White
        Me.TextBox394.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox394.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox394.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox394.Value = "Ano"
        '
        'TextBox395
        '
        Me.TextBox395.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.6003003120422363R), Telerik.Reporting.Drawing.Unit.Cm(0.7000503540039062R))
        Me.TextBox395.Name = "TextBox395"
        Me.TextBox395.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74779373407363892R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox395.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox395.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox395.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox395.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox395.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox395.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox395.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox395.Style.Color = System.Drawing.Color.White
        Me.TextBox395.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox395.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox395.Value = " "
        '
        'TextBox396
        '
        Me.TextBox396.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.500901937484741R), Telerik.Reporting.Drawing.Unit.Cm(0.6797975301742554R))
        Me.TextBox396.Name = "TextBox396"
        Me.TextBox396.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.79779368638992317R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox396.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox396.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox396.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox396.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox396.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox396.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox396.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox396.Style.Color = System.Drawing.Color.White
        Me.TextBox396.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox396.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox396.Value = " "
        '
        'TextBox397
        '
        Me.TextBox397.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0015809758333489299R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox397.Name = "TextBox397"
        Me.TextBox397.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4987200498580933R), Telerik.Reporting.Drawing.Unit.Cm(0.59950011968612671R))
        Me.TextBox397.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox397.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox397.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox397.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox397.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox397.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox397.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox397.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox397.Style.Color = System.Drawing.Color.White
        Me.TextBox397.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox397.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox397.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox397.Value = "Ano Escolar "
        '
        'TextBox398
        '
        Me.TextBox398.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.5005016326904297R), Telerik.Reporting.Drawing.Unit.Cm(0.099850170314311981R))
        Me.TextBox398.Name = "TextBox398"
        Me.TextBox398.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7977938652038574R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox398.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox398.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox398.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox398.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox398.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox398.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox398.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox398.Style.Color = System.Drawing.Color.White
        Me.TextBox398.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox398.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox398.Value = " "
        '
        'TextBox422
        '
        Me.TextBox422.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4106944799423218R), Telerik.Reporting.Drawing.Unit.Cm(1.5404506921768188R))
        Me.TextBox422.Name = "TextBox422"
        Me.TextBox422.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.478262424468994R), Telerik.Reporting.Drawing.Unit.Cm(1.7424960136413574R))
        Me.TextBox422.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox422.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox422.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox422.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox422.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox422.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox422.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox422.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox422.Style.Color = System.Drawing.Color.White
        Me.TextBox422.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox422.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox422.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox422.Style.Visible = True
        Me.TextBox422.StyleName = ""
        Me.TextBox422.Value = "DISCIPLINAS"
        '
        'groupFooterSection5
        '
        Me.groupFooterSection5.Height = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.groupFooterSection5.Name = "groupFooterSection5"
        '
        'Vocacional
        '
        Me.Vocacional.Height = Telerik.Reporting.Drawing.Unit.Cm(4.5900001525878906R)
        Me.Vocacional.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table6, Me.TextBox504, Me.TextBox505, Me.TextBox506, Me.TextBox507, Me.TextBox508, Me.TextBox503, Me.Panel45, Me.Panel47, Me.Panel49, Me.Panel43})
        Me.Vocacional.Name = "Vocacional"
        '
        'Table6
        '
        Me.Table6.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.AvaliacoesAnuais_Vocacional"))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.4799988269805908R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.4999985694885254R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.49999982118606567R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.49999982118606567R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.49999982118606567R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.49999982118606567R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.49999982118606567R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.49999982118606567R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.49999982118606567R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.49999982118606567R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.49999982118606567R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.49999982118606567R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.49999982118606567R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.49999982118606567R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.49999982118606567R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.49999982118606567R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table6.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R)))
        Me.Table6.Body.SetCellContent(0, 2, Me.TextBox480)
        Me.Table6.Body.SetCellContent(0, 3, Me.TextBox481)
        Me.Table6.Body.SetCellContent(0, 4, Me.TextBox482)
        Me.Table6.Body.SetCellContent(0, 5, Me.TextBox483)
        Me.Table6.Body.SetCellContent(0, 6, Me.TextBox484)
        Me.Table6.Body.SetCellContent(0, 7, Me.TextBox485)
        Me.Table6.Body.SetCellContent(0, 8, Me.TextBox486)
        Me.Table6.Body.SetCellContent(0, 10, Me.TextBox487)
        Me.Table6.Body.SetCellContent(0, 9, Me.TextBox488)
        Me.Table6.Body.SetCellContent(0, 1, Me.TextBox489)
        Me.Table6.Body.SetCellContent(0, 0, Me.TextBox490)
        Me.Table6.Body.SetCellContent(0, 12, Me.TextBox491)
        Me.Table6.Body.SetCellContent(0, 11, Me.TextBox492)
        Me.Table6.Body.SetCellContent(0, 13, Me.TextBox493)
        Me.Table6.Body.SetCellContent(0, 15, Me.TextBox494)
        Me.Table6.Body.SetCellContent(0, 14, Me.TextBox495)
        Me.Table6.Body.SetCellContent(0, 16, Me.TextBox496)
        Me.Table6.Body.SetCellContent(0, 22, Me.TextBox497)
        Me.Table6.Body.SetCellContent(0, 21, Me.TextBox498)
        Me.Table6.Body.SetCellContent(0, 20, Me.TextBox499)
        Me.Table6.Body.SetCellContent(0, 19, Me.TextBox500)
        Me.Table6.Body.SetCellContent(0, 18, Me.TextBox501)
        Me.Table6.Body.SetCellContent(0, 17, Me.TextBox502)
        TableGroup98.Name = "tableGroup"
        TableGroup99.Name = "tableGroup1"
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
        Me.Table6.ColumnGroups.Add(TableGroup98)
        Me.Table6.ColumnGroups.Add(TableGroup99)
        Me.Table6.ColumnGroups.Add(group12)
        Me.Table6.ColumnGroups.Add(group13)
        Me.Table6.ColumnGroups.Add(group14)
        Me.Table6.ColumnGroups.Add(group15)
        Me.Table6.ColumnGroups.Add(group16)
        Me.Table6.ColumnGroups.Add(group17)
        Me.Table6.ColumnGroups.Add(group18)
        Me.Table6.ColumnGroups.Add(group19)
        Me.Table6.ColumnGroups.Add(group20)
        Me.Table6.ColumnGroups.Add(group9)
        Me.Table6.ColumnGroups.Add(group4)
        Me.Table6.ColumnGroups.Add(group5)
        Me.Table6.ColumnGroups.Add(group6)
        Me.Table6.ColumnGroups.Add(group7)
        Me.Table6.ColumnGroups.Add(group8)
        Me.Table6.ColumnGroups.Add(group10)
        Me.Table6.ColumnGroups.Add(group11)
        Me.Table6.ColumnGroups.Add(group21)
        Me.Table6.ColumnGroups.Add(group22)
        Me.Table6.ColumnGroups.Add(group23)
        Me.Table6.ColumnGroups.Add(group24)
        Me.Table6.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox480, Me.TextBox481, Me.TextBox482, Me.TextBox483, Me.TextBox484, Me.TextBox485, Me.TextBox486, Me.TextBox487, Me.TextBox488, Me.TextBox489, Me.TextBox490, Me.TextBox491, Me.TextBox492, Me.TextBox493, Me.TextBox494, Me.TextBox495, Me.TextBox496, Me.TextBox497, Me.TextBox498, Me.TextBox499, Me.TextBox500, Me.TextBox501, Me.TextBox502})
        Me.Table6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4089577198028564R), Telerik.Reporting.Drawing.Unit.Cm(3.3541073799133301R))
        Me.Table6.Name = "Table6"
        detailTableGroup6.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup6.Name = "detailTableGroup"
        Me.Table6.RowGroups.Add(detailTableGroup6)
        Me.Table6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.479997634887695R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        '
        'TextBox480
        '
        Me.TextBox480.Name = "TextBox480"
        Me.TextBox480.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox480.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox480.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox480.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox480.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox480.Style.Color = System.Drawing.Color.Black
        Me.TextBox480.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox480.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox480.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox480.StyleName = ""
        Me.TextBox480.Value = " "
        '
        'TextBox481
        '
        Me.TextBox481.Name = "TextBox481"
        Me.TextBox481.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox481.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox481.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox481.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox481.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox481.Style.Color = System.Drawing.Color.Black
        Me.TextBox481.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox481.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox481.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox481.StyleName = ""
        Me.TextBox481.Value = " "
        '
        'TextBox482
        '
        Me.TextBox482.Name = "TextBox482"
        Me.TextBox482.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox482.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox482.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox482.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox482.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox482.Style.Color = System.Drawing.Color.Black
        Me.TextBox482.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox482.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox482.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox482.StyleName = ""
        Me.TextBox482.Value = " "
        '
        'TextBox483
        '
        Me.TextBox483.Name = "TextBox483"
        Me.TextBox483.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox483.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox483.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox483.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox483.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox483.Style.Color = System.Drawing.Color.Black
        Me.TextBox483.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox483.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox483.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox483.StyleName = ""
        Me.TextBox483.Value = " "
        '
        'TextBox484
        '
        Me.TextBox484.Name = "TextBox484"
        Me.TextBox484.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox484.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox484.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox484.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox484.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox484.Style.Color = System.Drawing.Color.Black
        Me.TextBox484.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox484.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox484.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox484.StyleName = ""
        Me.TextBox484.Value = " "
        '
        'TextBox485
        '
        Me.TextBox485.Name = "TextBox485"
        Me.TextBox485.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox485.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox485.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox485.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox485.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox485.Style.Color = System.Drawing.Color.Black
        Me.TextBox485.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox485.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox485.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox485.StyleName = ""
        Me.TextBox485.Value = " "
        '
        'TextBox486
        '
        Me.TextBox486.Name = "TextBox486"
        Me.TextBox486.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox486.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox486.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox486.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox486.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox486.Style.Color = System.Drawing.Color.Black
        Me.TextBox486.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox486.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox486.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox486.StyleName = ""
        Me.TextBox486.Value = " "
        '
        'TextBox487
        '
        Me.TextBox487.Name = "TextBox487"
        Me.TextBox487.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox487.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox487.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox487.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox487.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox487.Style.Color = System.Drawing.Color.Black
        Me.TextBox487.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox487.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox487.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox487.StyleName = ""
        Me.TextBox487.Value = " "
        '
        'TextBox488
        '
        Me.TextBox488.Name = "TextBox488"
        Me.TextBox488.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox488.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox488.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox488.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox488.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox488.Style.Color = System.Drawing.Color.Black
        Me.TextBox488.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox488.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox488.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox488.StyleName = ""
        Me.TextBox488.Value = " "
        '
        'TextBox489
        '
        Me.TextBox489.Name = "TextBox489"
        Me.TextBox489.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox489.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox489.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox489.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox489.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox489.Style.Color = System.Drawing.Color.Black
        Me.TextBox489.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox489.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox489.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox489.StyleName = ""
        Me.TextBox489.Value = " "
        '
        'TextBox490
        '
        Me.TextBox490.Name = "TextBox490"
        Me.TextBox490.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4799997806549072R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox490.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox490.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox490.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox490.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox490.Style.Color = System.Drawing.Color.Black
        Me.TextBox490.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox490.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox490.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox490.StyleName = ""
        Me.TextBox490.Value = "=Fields.Linha"
        '
        'TextBox491
        '
        Me.TextBox491.Name = "TextBox491"
        Me.TextBox491.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox491.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox491.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox491.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox491.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox491.Style.Color = System.Drawing.Color.Black
        Me.TextBox491.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox491.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox491.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox491.StyleName = ""
        Me.TextBox491.Value = " "
        '
        'TextBox492
        '
        Me.TextBox492.Name = "TextBox492"
        Me.TextBox492.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox492.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox492.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox492.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox492.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox492.Style.Color = System.Drawing.Color.Black
        Me.TextBox492.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox492.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox492.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox492.StyleName = ""
        Me.TextBox492.Value = " "
        '
        'TextBox493
        '
        Me.TextBox493.Name = "TextBox493"
        Me.TextBox493.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox493.Style.BackgroundColor = System.Drawing.Color.White
    End Sub
End Class
End Namespace

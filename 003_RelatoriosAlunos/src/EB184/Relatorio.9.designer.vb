Namespace Relatorios.Alunos.EB184
Partial Class Relatorio
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart13()
        Dim tableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim detailTableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Me.TextBox306.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox306.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox306.Style.Color = System.Drawing.Color.White
        Me.TextBox306.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox306.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox306.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox306.Value = "1ºP"
        Me.TextBox307.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.500300943851471R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox307.Name = "TextBox307"
        Me.TextBox307.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox307.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox307.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox307.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox307.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox307.Style.Color = System.Drawing.Color.White
        Me.TextBox307.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox307.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox307.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox307.Value = "2ºP"
        Me.TextBox308.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.000501275062561R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox308.Name = "TextBox308"
        Me.TextBox308.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox308.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox308.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox308.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox308.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox308.Style.Color = System.Drawing.Color.White
        Me.TextBox308.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox308.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox308.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox308.Value = "3ºP"
        Me.TextBox309.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.500701665878296R), Telerik.Reporting.Drawing.Unit.Cm(1.2003003358840942R))
        Me.TextBox309.Name = "TextBox309"
        Me.TextBox309.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox309.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox309.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox309.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox309.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox309.Style.Color = System.Drawing.Color.White
        Me.TextBox309.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox309.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox309.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox309.Value = "CE"
        Me.TextBox310.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.0009021759033203R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox310.Name = "TextBox310"
        Me.TextBox310.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox310.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox310.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox310.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox310.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox310.Style.Color = System.Drawing.Color.White
        Me.TextBox310.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox310.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox310.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox310.Value = "CI"
        Me.TextBox311.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5011024475097656R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox311.Name = "TextBox311"
        Me.TextBox311.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox311.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox311.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox311.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox311.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox311.Style.Color = System.Drawing.Color.White
        Me.TextBox311.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox311.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox311.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox311.Value = "FT"
        Me.TextBox312.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.001302480697632R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox312.Name = "TextBox312"
        Me.TextBox312.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5421955585479736R))
        Me.TextBox312.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox312.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox312.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox312.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox312.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox312.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox312.Style.Color = System.Drawing.Color.White
        Me.TextBox312.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox312.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox312.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox312.Value = "FI"
        Me.Panel34.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox313, Me.TextBox314, Me.TextBox315, Me.TextBox316, Me.TextBox317, Me.TextBox341})
        Me.Panel34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0017037073848769069R), Telerik.Reporting.Drawing.Unit.Cm(0.00030036925454623997R))
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.499699115753174R), Telerik.Reporting.Drawing.Unit.Cm(1.19979989528656R))
        Me.Panel34.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Panel34.Style.BorderColor.Default = System.Drawing.Color.White
        Me.Panel34.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.Panel34.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel34.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.4000000059604645R)
        Me.Panel34.StyleName = ""
        Me.TextBox313.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4515352249145508R), Telerik.Reporting.Drawing.Unit.Cm(0.5998002290725708R))
        Me.TextBox313.Name = "TextBox313"
        Me.TextBox313.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0491664409637451R), Telerik.Reporting.Drawing.Unit.Cm(0.5998998284339905R))
        Me.TextBox313.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox313.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox313.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox313.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox313.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox313.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox313.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox313.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox313.Style.Color = System.Drawing.Color.White
        Me.TextBox313.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox313.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox313.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox313.Value = ",Turma"
        Me.TextBox314.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.5998002290725708R))
        Me.TextBox314.Name = "TextBox314"
        Me.TextBox314.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000002026557922R), Telerik.Reporting.Drawing.Unit.Cm(0.5998998284339905R))
        Me.TextBox314.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox314.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox314.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox314.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox314.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox314.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox314.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox314.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox314.Style.Color = System.Drawing.Color.White
        Me.TextBox314.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox314.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox314.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox314.Value = "Ano"
        Me.TextBox315.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.6003003120422363R), Telerik.Reporting.Drawing.Unit.Cm(0.6797975301742554R))
        Me.TextBox315.Name = "TextBox315"
        Me.TextBox315.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7490296363830566R), Telerik.Reporting.Drawing.Unit.Cm(0.40000036358833313R))
        Me.TextBox315.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox315.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox315.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox315.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox315.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox315.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox315.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox315.Style.Color = System.Drawing.Color.White
        Me.TextBox315.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox315.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox315.Value = " "
        Me.TextBox316.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.500901937484741R), Telerik.Reporting.Drawing.Unit.Cm(0.6797972321510315R))
        Me.TextBox316.Name = "TextBox316"
        Me.TextBox316.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7973931431770325R), Telerik.Reporting.Drawing.Unit.Cm(0.40000036358833313R))
        Me.TextBox316.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox316.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox316.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox316.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox316.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox316.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox316.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox316.Style.Color = System.Drawing.Color.White
        Me.TextBox316.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox316.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox316.Value = " "
        Me.TextBox317.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0015809758333489299R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox317.Name = "TextBox317"
        Me.TextBox317.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4987200498580933R), Telerik.Reporting.Drawing.Unit.Cm(0.5995001196861267R))
        Me.TextBox317.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox317.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox317.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox317.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox317.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox317.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox317.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox317.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox317.Style.Color = System.Drawing.Color.White
        Me.TextBox317.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox317.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox317.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox317.Value = "Ano Escolar "
        Me.TextBox341.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.500501036643982R), Telerik.Reporting.Drawing.Unit.Cm(0.09984990209341049R))
        Me.TextBox341.Name = "TextBox341"
        Me.TextBox341.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7977938652038574R), Telerik.Reporting.Drawing.Unit.Cm(0.39999982714653015R))
        Me.TextBox341.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox341.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox341.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox341.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox341.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox341.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox341.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox341.Style.Color = System.Drawing.Color.White
        Me.TextBox341.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox341.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox341.Value = " "
        Me.groupFooterSection4.Height = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.groupFooterSection4.Name = "groupFooterSection4"
        Me.CEF.Height = Telerik.Reporting.Drawing.Unit.Cm(4.590000152587891R)
        Me.CEF.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table5, Me.TextBox423, Me.TextBox424, Me.TextBox425, Me.TextBox426, Me.TextBox427, Me.Panel35, Me.Panel37, Me.Panel39, Me.Panel41, Me.TextBox422})
        Me.CEF.Name = "CEF"
        Me.Table5.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.AvaliacoesAnuais_CEF"))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.47999906539917R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.4999983310699463R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999998211860657R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999998211860657R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999998211860657R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999998211860657R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999998211860657R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999998211860657R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999998211860657R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999998211860657R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999998211860657R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999998211860657R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999998211860657R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999998211860657R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999998211860657R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999998211860657R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R)))
        Me.Table5.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R)))
        Me.Table5.Body.SetCellContent(0, 2, Me.TextBox399)
        Me.Table5.Body.SetCellContent(0, 3, Me.TextBox400)
        Me.Table5.Body.SetCellContent(0, 4, Me.TextBox401)
        Me.Table5.Body.SetCellContent(0, 5, Me.TextBox402)
        Me.Table5.Body.SetCellContent(0, 6, Me.TextBox403)
        Me.Table5.Body.SetCellContent(0, 7, Me.TextBox404)
        Me.Table5.Body.SetCellContent(0, 8, Me.TextBox405)
        Me.Table5.Body.SetCellContent(0, 10, Me.TextBox406)
        Me.Table5.Body.SetCellContent(0, 9, Me.TextBox407)
        Me.Table5.Body.SetCellContent(0, 1, Me.TextBox408)
        Me.Table5.Body.SetCellContent(0, 0, Me.TextBox409)
        Me.Table5.Body.SetCellContent(0, 12, Me.TextBox410)
        Me.Table5.Body.SetCellContent(0, 11, Me.TextBox411)
        Me.Table5.Body.SetCellContent(0, 13, Me.TextBox412)
        Me.Table5.Body.SetCellContent(0, 15, Me.TextBox413)
        Me.Table5.Body.SetCellContent(0, 14, Me.TextBox414)
        Me.Table5.Body.SetCellContent(0, 16, Me.TextBox415)
        Me.Table5.Body.SetCellContent(0, 22, Me.TextBox416)
        Me.Table5.Body.SetCellContent(0, 21, Me.TextBox417)
        Me.Table5.Body.SetCellContent(0, 20, Me.TextBox418)
        Me.Table5.Body.SetCellContent(0, 19, Me.TextBox419)
        Me.Table5.Body.SetCellContent(0, 18, Me.TextBox420)
        Me.Table5.Body.SetCellContent(0, 17, Me.TextBox421)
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
        Me.Table5.ColumnGroups.Add(tableGroup)
        Me.Table5.ColumnGroups.Add(tableGroup1)
        Me.Table5.ColumnGroups.Add(group12)
        Me.Table5.ColumnGroups.Add(group13)
        Me.Table5.ColumnGroups.Add(group14)
        Me.Table5.ColumnGroups.Add(group15)
        Me.Table5.ColumnGroups.Add(group16)
        Me.Table5.ColumnGroups.Add(group17)
        Me.Table5.ColumnGroups.Add(group18)
        Me.Table5.ColumnGroups.Add(group19)
        Me.Table5.ColumnGroups.Add(group20)
        Me.Table5.ColumnGroups.Add(group9)
        Me.Table5.ColumnGroups.Add(group4)
        Me.Table5.ColumnGroups.Add(group5)
        Me.Table5.ColumnGroups.Add(group6)
        Me.Table5.ColumnGroups.Add(group7)
        Me.Table5.ColumnGroups.Add(group8)
        Me.Table5.ColumnGroups.Add(group10)
        Me.Table5.ColumnGroups.Add(group11)
        Me.Table5.ColumnGroups.Add(group21)
        Me.Table5.ColumnGroups.Add(group22)
        Me.Table5.ColumnGroups.Add(group23)
        Me.Table5.ColumnGroups.Add(group24)
        Me.Table5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox399, Me.TextBox400, Me.TextBox401, Me.TextBox402, Me.TextBox403, Me.TextBox404, Me.TextBox405, Me.TextBox406, Me.TextBox407, Me.TextBox408, Me.TextBox409, Me.TextBox410, Me.TextBox411, Me.TextBox412, Me.TextBox413, Me.TextBox414, Me.TextBox415, Me.TextBox416, Me.TextBox417, Me.TextBox418, Me.TextBox419, Me.TextBox420, Me.TextBox421})
        Me.Table5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.407812476158142R), Telerik.Reporting.Drawing.Unit.Cm(3.3441014289855957R))
        Me.Table5.Name = "Table5"
        detailTableGroup1.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup1.Name = "detailTableGroup"
        Me.Table5.RowGroups.Add(detailTableGroup1)
        Me.Table5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.479997634887695R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox399.Name = "TextBox399"
        Me.TextBox399.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox399.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox399.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox399.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox399.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox399.Style.Color = System.Drawing.Color.Black
        Me.TextBox399.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox399.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox399.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox399.StyleName = ""
        Me.TextBox399.Value = " "
        Me.TextBox400.Name = "TextBox400"
        Me.TextBox400.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox400.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox400.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox400.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox400.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox400.Style.Color = System.Drawing.Color.Black
        Me.TextBox400.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox400.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox400.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox400.StyleName = ""
        Me.TextBox400.Value = " "
        Me.TextBox401.Name = "TextBox401"
        Me.TextBox401.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox401.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox401.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox401.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox401.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox401.Style.Color = System.Drawing.Color.Black
        Me.TextBox401.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox401.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox401.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox401.StyleName = ""
        Me.TextBox401.Value = " "
        Me.TextBox402.Name = "TextBox402"
        Me.TextBox402.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox402.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox402.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox402.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox402.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox402.Style.Color = System.Drawing.Color.Black
        Me.TextBox402.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox402.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox402.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox402.StyleName = ""
        Me.TextBox402.Value = " "
        Me.TextBox403.Name = "TextBox403"
        Me.TextBox403.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox403.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox403.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox403.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox403.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox403.Style.Color = System.Drawing.Color.Black
        Me.TextBox403.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox403.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox403.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox403.StyleName = ""
        Me.TextBox403.Value = " "
        Me.TextBox404.Name = "TextBox404"
        Me.TextBox404.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox404.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox404.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox404.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox404.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox404.Style.Color = System.Drawing.Color.Black
        Me.TextBox404.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox404.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox404.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox404.StyleName = ""
        Me.TextBox404.Value = " "
        Me.TextBox405.Name = "TextBox405"
        Me.TextBox405.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox405.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox405.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox405.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox405.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox405.Style.Color = System.Drawing.Color.Black
        Me.TextBox405.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox405.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox405.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox405.StyleName = ""
        Me.TextBox405.Value = " "
        Me.TextBox406.Name = "TextBox406"
        Me.TextBox406.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox406.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox406.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox406.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox406.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox406.Style.Color = System.Drawing.Color.Black
        Me.TextBox406.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox406.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox406.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox406.StyleName = ""
        Me.TextBox406.Value = " "
        Me.TextBox407.Name = "TextBox407"
        Me.TextBox407.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox407.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox407.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox407.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox407.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox407.Style.Color = System.Drawing.Color.Black
        Me.TextBox407.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox407.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox407.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox407.StyleName = ""
        Me.TextBox407.Value = " "
        Me.TextBox408.Name = "TextBox408"
        Me.TextBox408.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.499999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox408.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox408.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox408.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox408.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox408.Style.Color = System.Drawing.Color.Black
        Me.TextBox408.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox408.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox408.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox408.StyleName = ""
        Me.TextBox408.Value = " "
        Me.TextBox409.Name = "TextBox409"
        Me.TextBox409.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4799997806549072R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox409.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox409.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox409.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox409.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox409.Style.Color = System.Drawing.Color.Black
        Me.TextBox409.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox409.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox409.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox409.StyleName = ""
        Me.TextBox409.Value = "=Fields.Linha"
        Me.TextBox410.Name = "TextBox410"
        Me.TextBox410.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox410.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox410.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox410.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox410.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
    End Sub
End Class
End Namespace

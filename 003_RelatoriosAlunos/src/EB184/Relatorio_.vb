Namespace Relatorios.Alunos.EB184
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart10()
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
        Me.TextBox224.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox224.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox224.Value = " "
        Me.Panel25.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox225, Me.TextBox226, Me.TextBox227, Me.TextBox228, Me.TextBox229, Me.TextBox230, Me.TextBox231, Me.Panel26})
        Me.Panel25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.401735305786133R), Telerik.Reporting.Drawing.Unit.Cm(1.5295417308807373R))
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.501302719116211R), Telerik.Reporting.Drawing.Unit.Cm(1.7426961660385132R))
        Me.Panel25.StyleName = ""
        Me.TextBox225.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010039222979685292R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox225.Name = "TextBox225"
        Me.TextBox225.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox225.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox225.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox225.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox225.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox225.Style.Color = System.Drawing.Color.White
        Me.TextBox225.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox225.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox225.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox225.Value = "1ºP"
        Me.TextBox226.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.500300943851471R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox226.Name = "TextBox226"
        Me.TextBox226.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox226.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox226.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox226.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox226.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox226.Style.Color = System.Drawing.Color.White
        Me.TextBox226.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox226.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox226.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox226.Value = "2ºP"
        Me.TextBox227.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.000501275062561R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox227.Name = "TextBox227"
        Me.TextBox227.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox227.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox227.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox227.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox227.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox227.Style.Color = System.Drawing.Color.White
        Me.TextBox227.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox227.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox227.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox227.Value = "3ºP"
        Me.TextBox228.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.500701665878296R), Telerik.Reporting.Drawing.Unit.Cm(1.2003003358840942R))
        Me.TextBox228.Name = "TextBox228"
        Me.TextBox228.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox228.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox228.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox228.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox228.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox228.Style.Color = System.Drawing.Color.White
        Me.TextBox228.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox228.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox228.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox228.Value = "CE"
        Me.TextBox229.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.0009021759033203R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox229.Name = "TextBox229"
        Me.TextBox229.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox229.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox229.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox229.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox229.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox229.Style.Color = System.Drawing.Color.White
        Me.TextBox229.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox229.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox229.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox229.Value = "CI"
        Me.TextBox230.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5011024475097656R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox230.Name = "TextBox230"
        Me.TextBox230.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox230.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox230.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox230.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox230.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox230.Style.Color = System.Drawing.Color.White
        Me.TextBox230.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox230.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox230.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox230.Value = "FT"
        Me.TextBox231.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.001302480697632R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox231.Name = "TextBox231"
        Me.TextBox231.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5421955585479736R))
        Me.TextBox231.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox231.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox231.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox231.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox231.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox231.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox231.Style.Color = System.Drawing.Color.White
        Me.TextBox231.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox231.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox231.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox231.Value = "FI"
        Me.Panel26.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox232, Me.TextBox233, Me.TextBox234, Me.TextBox235, Me.TextBox236, Me.TextBox260})
        Me.Panel26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0017037073848769069R), Telerik.Reporting.Drawing.Unit.Cm(0.00030036925454623997R))
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.499699115753174R), Telerik.Reporting.Drawing.Unit.Cm(1.19979989528656R))
        Me.Panel26.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Panel26.Style.BorderColor.Default = System.Drawing.Color.White
        Me.Panel26.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel26.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.Panel26.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.4000000059604645R)
        Me.Panel26.StyleName = ""
        Me.TextBox232.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4515352249145508R), Telerik.Reporting.Drawing.Unit.Cm(0.5998002290725708R))
        Me.TextBox232.Name = "TextBox232"
        Me.TextBox232.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0491664409637451R), Telerik.Reporting.Drawing.Unit.Cm(0.5998998284339905R))
        Me.TextBox232.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox232.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox232.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox232.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox232.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox232.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox232.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox232.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox232.Style.Color = System.Drawing.Color.White
        Me.TextBox232.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox232.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox232.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox232.Value = ",Turma"
        Me.TextBox233.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.5998002290725708R))
        Me.TextBox233.Name = "TextBox233"
        Me.TextBox233.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000002026557922R), Telerik.Reporting.Drawing.Unit.Cm(0.5998998284339905R))
        Me.TextBox233.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox233.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox233.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox233.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox233.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox233.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox233.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox233.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox233.Style.Color = System.Drawing.Color.White
        Me.TextBox233.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox233.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox233.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox233.Value = "Ano"
        Me.TextBox234.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.6003003120422363R), Telerik.Reporting.Drawing.Unit.Cm(0.6797975301742554R))
        Me.TextBox234.Name = "TextBox234"
        Me.TextBox234.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7490296363830566R), Telerik.Reporting.Drawing.Unit.Cm(0.40000036358833313R))
        Me.TextBox234.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox234.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox234.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox234.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox234.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox234.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox234.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox234.Style.Color = System.Drawing.Color.White
        Me.TextBox234.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox234.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox234.Value = " "
        Me.TextBox235.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.500901937484741R), Telerik.Reporting.Drawing.Unit.Cm(0.6797972321510315R))
        Me.TextBox235.Name = "TextBox235"
        Me.TextBox235.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7973931431770325R), Telerik.Reporting.Drawing.Unit.Cm(0.40000036358833313R))
        Me.TextBox235.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox235.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox235.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox235.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox235.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox235.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox235.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox235.Style.Color = System.Drawing.Color.White
        Me.TextBox235.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox235.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox235.Value = " "
        Me.TextBox236.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0015809758333489299R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox236.Name = "TextBox236"
        Me.TextBox236.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4987200498580933R), Telerik.Reporting.Drawing.Unit.Cm(0.5995001196861267R))
        Me.TextBox236.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox236.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox236.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox236.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox236.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox236.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox236.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox236.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox236.Style.Color = System.Drawing.Color.White
        Me.TextBox236.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox236.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox236.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox236.Value = "Ano Escolar "
        Me.TextBox260.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.500501036643982R), Telerik.Reporting.Drawing.Unit.Cm(0.09984990209341049R))
        Me.TextBox260.Name = "TextBox260"
        Me.TextBox260.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7977938652038574R), Telerik.Reporting.Drawing.Unit.Cm(0.39999982714653015R))
        Me.TextBox260.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox260.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox260.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox260.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox260.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox260.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox260.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox260.Style.Color = System.Drawing.Color.White
        Me.TextBox260.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox260.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox260.Value = " "
        Me.groupFooterSection3.Height = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.groupFooterSection3.Name = "groupFooterSection3"
        Me.Secundario.Height = Telerik.Reporting.Drawing.Unit.Cm(4.5900001525878906R)
        Me.Secundario.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table4, Me.TextBox342, Me.TextBox343, Me.TextBox344, Me.TextBox345, Me.TextBox346, Me.TextBox266, Me.Panel27, Me.Panel29, Me.Panel31, Me.Panel33})
        Me.Secundario.Name = "Secundario"
        Me.Table4.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.AvaliacoesAnuais_Secundario"))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.4799988269805908R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.4999985694885254R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999998211860657R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999998211860657R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999998211860657R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999998211860657R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999998211860657R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999998211860657R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999998211860657R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999998211860657R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999998211860657R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999998211860657R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999998211860657R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999998211860657R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999998211860657R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999998211860657R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table4.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R)))
        Me.Table4.Body.SetCellContent(0, 2, Me.TextBox318)
        Me.Table4.Body.SetCellContent(0, 3, Me.TextBox319)
        Me.Table4.Body.SetCellContent(0, 4, Me.TextBox320)
        Me.Table4.Body.SetCellContent(0, 5, Me.TextBox321)
        Me.Table4.Body.SetCellContent(0, 6, Me.TextBox322)
        Me.Table4.Body.SetCellContent(0, 7, Me.TextBox323)
        Me.Table4.Body.SetCellContent(0, 8, Me.TextBox324)
        Me.Table4.Body.SetCellContent(0, 10, Me.TextBox325)
        Me.Table4.Body.SetCellContent(0, 9, Me.TextBox326)
        Me.Table4.Body.SetCellContent(0, 1, Me.TextBox327)
        Me.Table4.Body.SetCellContent(0, 0, Me.TextBox328)
        Me.Table4.Body.SetCellContent(0, 12, Me.TextBox329)
        Me.Table4.Body.SetCellContent(0, 11, Me.TextBox330)
        Me.Table4.Body.SetCellContent(0, 13, Me.TextBox331)
        Me.Table4.Body.SetCellContent(0, 15, Me.TextBox332)
        Me.Table4.Body.SetCellContent(0, 14, Me.TextBox333)
        Me.Table4.Body.SetCellContent(0, 16, Me.TextBox334)
        Me.Table4.Body.SetCellContent(0, 22, Me.TextBox335)
        Me.Table4.Body.SetCellContent(0, 21, Me.TextBox336)
        Me.Table4.Body.SetCellContent(0, 20, Me.TextBox337)
        Me.Table4.Body.SetCellContent(0, 19, Me.TextBox338)
        Me.Table4.Body.SetCellContent(0, 18, Me.TextBox339)
        Me.Table4.Body.SetCellContent(0, 17, Me.TextBox340)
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
        Me.Table4.ColumnGroups.Add(tableGroup)
        Me.Table4.ColumnGroups.Add(tableGroup1)
        Me.Table4.ColumnGroups.Add(group12)
        Me.Table4.ColumnGroups.Add(group13)
        Me.Table4.ColumnGroups.Add(group14)
        Me.Table4.ColumnGroups.Add(group15)
        Me.Table4.ColumnGroups.Add(group16)
        Me.Table4.ColumnGroups.Add(group17)
        Me.Table4.ColumnGroups.Add(group18)
        Me.Table4.ColumnGroups.Add(group19)
        Me.Table4.ColumnGroups.Add(group20)
        Me.Table4.ColumnGroups.Add(group9)
        Me.Table4.ColumnGroups.Add(group4)
        Me.Table4.ColumnGroups.Add(group5)
        Me.Table4.ColumnGroups.Add(group6)
        Me.Table4.ColumnGroups.Add(group7)
        Me.Table4.ColumnGroups.Add(group8)
        Me.Table4.ColumnGroups.Add(group10)
        Me.Table4.ColumnGroups.Add(group11)
        Me.Table4.ColumnGroups.Add(group21)
        Me.Table4.ColumnGroups.Add(group22)
        Me.Table4.ColumnGroups.Add(group23)
        Me.Table4.ColumnGroups.Add(group24)
        Me.Table4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox318, Me.TextBox319, Me.TextBox320, Me.TextBox321, Me.TextBox322, Me.TextBox323, Me.TextBox324, Me.TextBox325, Me.TextBox326, Me.TextBox327, Me.TextBox328, Me.TextBox329, Me.TextBox330, Me.TextBox331, Me.TextBox332, Me.TextBox333, Me.TextBox334, Me.TextBox335, Me.TextBox336, Me.TextBox337, Me.TextBox338, Me.TextBox339, Me.TextBox340})
        Me.Table4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4089577198028564R), Telerik.Reporting.Drawing.Unit.Cm(3.3341047763824463R))
        Me.Table4.Name = "Table4"
        detailTableGroup.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup.Name = "detailTableGroup"
        Me.Table4.RowGroups.Add(detailTableGroup)
        Me.Table4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.479997634887695R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox318.Name = "TextBox318"
        Me.TextBox318.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox318.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox318.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox318.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox318.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox318.Style.Color = System.Drawing.Color.Black
        Me.TextBox318.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox318.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox318.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox318.StyleName = ""
        Me.TextBox318.Value = " "
        Me.TextBox319.Name = "TextBox319"
        Me.TextBox319.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox319.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox319.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox319.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox319.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox319.Style.Color = System.Drawing.Color.Black
        Me.TextBox319.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox319.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox319.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox319.StyleName = ""
        Me.TextBox319.Value = " "
        Me.TextBox320.Name = "TextBox320"
        Me.TextBox320.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox320.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox320.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox320.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox320.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox320.Style.Color = System.Drawing.Color.Black
        Me.TextBox320.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox320.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox320.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox320.StyleName = ""
        Me.TextBox320.Value = " "
        Me.TextBox321.Name = "TextBox321"
        Me.TextBox321.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox321.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox321.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox321.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox321.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox321.Style.Color = System.Drawing.Color.Black
        Me.TextBox321.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox321.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox321.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox321.StyleName = ""
        Me.TextBox321.Value = " "
        Me.TextBox322.Name = "TextBox322"
        Me.TextBox322.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox322.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox322.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox322.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox322.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox322.Style.Color = System.Drawing.Color.Black
        Me.TextBox322.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox322.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox322.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox322.StyleName = ""
        Me.TextBox322.Value = " "
        Me.TextBox323.Name = "TextBox323"
        Me.TextBox323.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox323.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox323.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox323.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox323.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox323.Style.Color = System.Drawing.Color.Black
        Me.TextBox323.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox323.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox323.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox323.StyleName = ""
        Me.TextBox323.Value = " "
        Me.TextBox324.Name = "TextBox324"
        Me.TextBox324.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox324.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox324.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox324.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox324.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox324.Style.Color = System.Drawing.Color.Black
        Me.TextBox324.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox324.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox324.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox324.StyleName = ""
        Me.TextBox324.Value = " "
        Me.TextBox325.Name = "TextBox325"
        Me.TextBox325.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox325.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox325.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox325.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox325.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox325.Style.Color = System.Drawing.Color.Black
        Me.TextBox325.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox325.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox325.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox325.StyleName = ""
        Me.TextBox325.Value = " "
        Me.TextBox326.Name = "TextBox326"
        Me.TextBox326.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox326.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox326.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox326.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox326.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox326.Style.Color = System.Drawing.Color.Black
        Me.TextBox326.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox326.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox326.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox326.StyleName = ""
        Me.TextBox326.Value = " "
        Me.TextBox327.Name = "TextBox327"
        Me.TextBox327.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox327.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox327.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox327.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox327.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox327.Style.Color = System.Drawing.Color.Black
        Me.TextBox327.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox327.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox327.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox327.StyleName = ""
    End Sub
End Class
End Namespace

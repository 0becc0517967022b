Namespace Relatorios.Alunos.EB184
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart7()
        Dim group38 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group39 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group40 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group41 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group42 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group43 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group44 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group45 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group46 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group47 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group48 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group49 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group50 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group51 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group52 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group53 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group54 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group55 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group56 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group57 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group58 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group59 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group60 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group69 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        '
        'TextBox137
        '
        Me.TextBox137.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox137.Style.Color = System.Drawing.Color.White
        Me.TextBox137.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox137.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox137.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox137.Value = "Ano Escolar "
        '
        'TextBox138
        '
        Me.TextBox138.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.5005010366439819R), Telerik.Reporting.Drawing.Unit.Cm(0.099849902093410492R))
        Me.TextBox138.Name = "TextBox138"
        Me.TextBox138.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7977938652038574R), Telerik.Reporting.Drawing.Unit.Cm(0.39999982714653015R))
        Me.TextBox138.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox138.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox138.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox138.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox138.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox138.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox138.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox138.Style.Color = System.Drawing.Color.White
        Me.TextBox138.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox138.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox138.Value = " "
        '
        'Panel17
        '
        Me.Panel17.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox139, Me.TextBox140, Me.TextBox141, Me.TextBox142, Me.TextBox143, Me.TextBox144, Me.TextBox145, Me.Panel18})
        Me.Panel17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.401735305786133R), Telerik.Reporting.Drawing.Unit.Cm(1.5292531251907349R))
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.501302719116211R), Telerik.Reporting.Drawing.Unit.Cm(1.7426961660385132R))
        Me.Panel17.StyleName = ""
        '
        'TextBox139
        '
        Me.TextBox139.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010039222979685292R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox139.Name = "TextBox139"
        Me.TextBox139.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.54239583015441895R))
        Me.TextBox139.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox139.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox139.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox139.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox139.Style.Color = System.Drawing.Color.White
        Me.TextBox139.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox139.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox139.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox139.Value = "1ºP"
        '
        'TextBox140
        '
        Me.TextBox140.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.500300943851471R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox140.Name = "TextBox140"
        Me.TextBox140.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.54239583015441895R))
        Me.TextBox140.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox140.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox140.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox140.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox140.Style.Color = System.Drawing.Color.White
        Me.TextBox140.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox140.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox140.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox140.Value = "2ºP"
        '
        'TextBox141
        '
        Me.TextBox141.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.000501275062561R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox141.Name = "TextBox141"
        Me.TextBox141.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.54239583015441895R))
        Me.TextBox141.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox141.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox141.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox141.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox141.Style.Color = System.Drawing.Color.White
        Me.TextBox141.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox141.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox141.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox141.Value = "3ºP"
        '
        'TextBox142
        '
        Me.TextBox142.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.500701665878296R), Telerik.Reporting.Drawing.Unit.Cm(1.2003003358840942R))
        Me.TextBox142.Name = "TextBox142"
        Me.TextBox142.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.54239583015441895R))
        Me.TextBox142.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox142.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox142.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox142.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox142.Style.Color = System.Drawing.Color.White
        Me.TextBox142.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox142.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox142.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox142.Value = "CE"
        '
        'TextBox143
        '
        Me.TextBox143.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.0009021759033203R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox143.Name = "TextBox143"
        Me.TextBox143.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.54239583015441895R))
        Me.TextBox143.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox143.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox143.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox143.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox143.Style.Color = System.Drawing.Color.White
        Me.TextBox143.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox143.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox143.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox143.Value = "CI"
        '
        'TextBox144
        '
        Me.TextBox144.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5011024475097656R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox144.Name = "TextBox144"
        Me.TextBox144.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.54239583015441895R))
        Me.TextBox144.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox144.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox144.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox144.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox144.Style.Color = System.Drawing.Color.White
        Me.TextBox144.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox144.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox144.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox144.Value = "FT"
        '
        'TextBox145
        '
        Me.TextBox145.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.001302480697632R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox145.Name = "TextBox145"
        Me.TextBox145.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.54219555854797363R))
        Me.TextBox145.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox145.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox145.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox145.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox145.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox145.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox145.Style.Color = System.Drawing.Color.White
        Me.TextBox145.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox145.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox145.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox145.Value = "FI"
        '
        'Panel18
        '
        Me.Panel18.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox146, Me.TextBox147, Me.TextBox148, Me.TextBox149, Me.TextBox150, Me.TextBox179})
        Me.Panel18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0017037073848769069R), Telerik.Reporting.Drawing.Unit.Cm(0.00030036925454623997R))
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4996991157531738R), Telerik.Reporting.Drawing.Unit.Cm(1.19979989528656R))
        Me.Panel18.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Panel18.Style.BorderColor.Default = System.Drawing.Color.White
        Me.Panel18.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.Panel18.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel18.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.40000000596046448R)
        Me.Panel18.StyleName = ""
        '
        'TextBox146
        '
        Me.TextBox146.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4515352249145508R), Telerik.Reporting.Drawing.Unit.Cm(0.5998002290725708R))
        Me.TextBox146.Name = "TextBox146"
        Me.TextBox146.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0491664409637451R), Telerik.Reporting.Drawing.Unit.Cm(0.59989982843399048R))
        Me.TextBox146.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox146.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox146.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox146.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox146.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox146.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox146.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox146.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox146.Style.Color = System.Drawing.Color.White
        Me.TextBox146.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox146.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox146.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox146.Value = ",Turma"
        '
        'TextBox147
        '
        Me.TextBox147.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.5998002290725708R))
        Me.TextBox147.Name = "TextBox147"
        Me.TextBox147.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.60000020265579224R), Telerik.Reporting.Drawing.Unit.Cm(0.59989982843399048R))
        Me.TextBox147.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox147.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox147.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox147.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox147.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox147.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox147.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox147.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox147.Style.Color = System.Drawing.Color.White
        Me.TextBox147.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox147.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox147.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox147.Value = "Ano"
        '
        'TextBox148
        '
        Me.TextBox148.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.6003003120422363R), Telerik.Reporting.Drawing.Unit.Cm(0.67979753017425537R))
        Me.TextBox148.Name = "TextBox148"
        Me.TextBox148.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74902963638305664R), Telerik.Reporting.Drawing.Unit.Cm(0.40000036358833313R))
        Me.TextBox148.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox148.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox148.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox148.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox148.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox148.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox148.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox148.Style.Color = System.Drawing.Color.White
        Me.TextBox148.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox148.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox148.Value = " "
        '
        'TextBox149
        '
        Me.TextBox149.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.500901937484741R), Telerik.Reporting.Drawing.Unit.Cm(0.67979723215103149R))
        Me.TextBox149.Name = "TextBox149"
        Me.TextBox149.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.79739314317703247R), Telerik.Reporting.Drawing.Unit.Cm(0.40000036358833313R))
        Me.TextBox149.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox149.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox149.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox149.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox149.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox149.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox149.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox149.Style.Color = System.Drawing.Color.White
        Me.TextBox149.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox149.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox149.Value = " "
        '
        'TextBox150
        '
        Me.TextBox150.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0015809758333489299R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox150.Name = "TextBox150"
        Me.TextBox150.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4987200498580933R), Telerik.Reporting.Drawing.Unit.Cm(0.59950011968612671R))
        Me.TextBox150.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox150.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox150.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox150.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox150.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox150.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox150.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox150.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox150.Style.Color = System.Drawing.Color.White
        Me.TextBox150.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox150.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox150.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox150.Value = "Ano Escolar "
        '
        'TextBox179
        '
        Me.TextBox179.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.5005010366439819R), Telerik.Reporting.Drawing.Unit.Cm(0.099849902093410492R))
        Me.TextBox179.Name = "TextBox179"
        Me.TextBox179.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7977938652038574R), Telerik.Reporting.Drawing.Unit.Cm(0.39999982714653015R))
        Me.TextBox179.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox179.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox179.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox179.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox179.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox179.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox179.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox179.Style.Color = System.Drawing.Color.White
        Me.TextBox179.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox179.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox179.Value = " "
        '
        'groupFooterSection2
        '
        Me.groupFooterSection2.Height = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.groupFooterSection2.Name = "groupFooterSection2"
        '
        'TerceiroCiclo
        '
        Me.TerceiroCiclo.Height = Telerik.Reporting.Drawing.Unit.Cm(4.5900001525878906R)
        Me.TerceiroCiclo.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table3, Me.TextBox261, Me.TextBox262, Me.TextBox263, Me.TextBox264, Me.TextBox265, Me.TextBox185, Me.Panel19, Me.Panel21, Me.Panel23, Me.Panel25})
        Me.TerceiroCiclo.Name = "TerceiroCiclo"
        '
        'Table3
        '
        Me.Table3.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.AvaliacoesAnuais_TerceiroCiclo"))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.47999906539917R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.4999983310699463R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999998211860657R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999998211860657R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999998211860657R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999998211860657R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999998211860657R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999998211860657R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999998211860657R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999998211860657R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999998211860657R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999998211860657R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999998211860657R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999998211860657R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999998211860657R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999998211860657R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R)))
        Me.Table3.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R)))
        Me.Table3.Body.SetCellContent(0, 2, Me.TextBox237)
        Me.Table3.Body.SetCellContent(0, 3, Me.TextBox238)
        Me.Table3.Body.SetCellContent(0, 4, Me.TextBox239)
        Me.Table3.Body.SetCellContent(0, 5, Me.TextBox240)
        Me.Table3.Body.SetCellContent(0, 6, Me.TextBox241)
        Me.Table3.Body.SetCellContent(0, 7, Me.TextBox242)
        Me.Table3.Body.SetCellContent(0, 8, Me.TextBox243)
        Me.Table3.Body.SetCellContent(0, 10, Me.TextBox244)
        Me.Table3.Body.SetCellContent(0, 9, Me.TextBox245)
        Me.Table3.Body.SetCellContent(0, 1, Me.TextBox246)
        Me.Table3.Body.SetCellContent(0, 0, Me.TextBox247)
        Me.Table3.Body.SetCellContent(0, 12, Me.TextBox248)
        Me.Table3.Body.SetCellContent(0, 11, Me.TextBox249)
        Me.Table3.Body.SetCellContent(0, 13, Me.TextBox250)
        Me.Table3.Body.SetCellContent(0, 15, Me.TextBox251)
        Me.Table3.Body.SetCellContent(0, 14, Me.TextBox252)
        Me.Table3.Body.SetCellContent(0, 16, Me.TextBox253)
        Me.Table3.Body.SetCellContent(0, 22, Me.TextBox254)
        Me.Table3.Body.SetCellContent(0, 21, Me.TextBox255)
        Me.Table3.Body.SetCellContent(0, 20, Me.TextBox256)
        Me.Table3.Body.SetCellContent(0, 19, Me.TextBox257)
        Me.Table3.Body.SetCellContent(0, 18, Me.TextBox258)
        Me.Table3.Body.SetCellContent(0, 17, Me.TextBox259)
        group38.Name = "tableGroup"
        group39.Name = "tableGroup1"
        group40.Name = "group12"
        group41.Name = "group13"
        group42.Name = "group14"
        group43.Name = "group15"
        group44.Name = "group16"
        group45.Name = "group17"
        group46.Name = "group18"
        group47.Name = "group19"
        group48.Name = "group20"
        group49.Name = "group9"
        group50.Name = "group4"
        group51.Name = "group5"
        group52.Name = "group6"
        group53.Name = "group7"
        group54.Name = "group8"
        group55.Name = "group10"
        group56.Name = "group11"
        group57.Name = "group21"
        group58.Name = "group22"
        group59.Name = "group23"
        group60.Name = "group24"
        Me.Table3.ColumnGroups.Add(group38)
        Me.Table3.ColumnGroups.Add(group39)
        Me.Table3.ColumnGroups.Add(group40)
        Me.Table3.ColumnGroups.Add(group41)
        Me.Table3.ColumnGroups.Add(group42)
        Me.Table3.ColumnGroups.Add(group43)
        Me.Table3.ColumnGroups.Add(group44)
        Me.Table3.ColumnGroups.Add(group45)
        Me.Table3.ColumnGroups.Add(group46)
        Me.Table3.ColumnGroups.Add(group47)
        Me.Table3.ColumnGroups.Add(group48)
        Me.Table3.ColumnGroups.Add(group49)
        Me.Table3.ColumnGroups.Add(group50)
        Me.Table3.ColumnGroups.Add(group51)
        Me.Table3.ColumnGroups.Add(group52)
        Me.Table3.ColumnGroups.Add(group53)
        Me.Table3.ColumnGroups.Add(group54)
        Me.Table3.ColumnGroups.Add(group55)
        Me.Table3.ColumnGroups.Add(group56)
        Me.Table3.ColumnGroups.Add(group57)
        Me.Table3.ColumnGroups.Add(group58)
        Me.Table3.ColumnGroups.Add(group59)
        Me.Table3.ColumnGroups.Add(group60)
        Me.Table3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox237, Me.TextBox238, Me.TextBox239, Me.TextBox240, Me.TextBox241, Me.TextBox242, Me.TextBox243, Me.TextBox244, Me.TextBox245, Me.TextBox246, Me.TextBox247, Me.TextBox248, Me.TextBox249, Me.TextBox250, Me.TextBox251, Me.TextBox252, Me.TextBox253, Me.TextBox254, Me.TextBox255, Me.TextBox256, Me.TextBox257, Me.TextBox258, Me.TextBox259})
        Me.Table3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4089577198028564R), Telerik.Reporting.Drawing.Unit.Cm(3.3241052627563477R))
        Me.Table3.Name = "Table3"
        group69.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        group69.Name = "detailTableGroup"
        Me.Table3.RowGroups.Add(group69)
        Me.Table3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.479997634887695R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        '
        'TextBox237
        '
        Me.TextBox237.Name = "TextBox237"
        Me.TextBox237.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox237.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox237.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox237.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox237.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox237.Style.Color = System.Drawing.Color.Black
        Me.TextBox237.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox237.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox237.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox237.StyleName = ""
        Me.TextBox237.Value = " "
        '
        'TextBox238
        '
        Me.TextBox238.Name = "TextBox238"
        Me.TextBox238.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox238.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox238.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox238.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox238.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox238.Style.Color = System.Drawing.Color.Black
        Me.TextBox238.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox238.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox238.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox238.StyleName = ""
        Me.TextBox238.Value = " "
        '
        'TextBox239
        '
        Me.TextBox239.Name = "TextBox239"
        Me.TextBox239.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox239.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox239.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox239.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox239.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox239.Style.Color = System.Drawing.Color.Black
        Me.TextBox239.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox239.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox239.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox239.StyleName = ""
        Me.TextBox239.Value = " "
        '
        'TextBox240
        '
        Me.TextBox240.Name = "TextBox240"
        Me.TextBox240.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox240.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox240.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox240.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox240.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox240.Style.Color = System.Drawing.Color.Black
        Me.TextBox240.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox240.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox240.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox240.StyleName = ""
        Me.TextBox240.Value = " "
        '
        'TextBox241
        '
        Me.TextBox241.Name = "TextBox241"
        Me.TextBox241.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox241.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox241.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox241.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox241.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox241.Style.Color = System.Drawing.Color.Black
        Me.TextBox241.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox241.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox241.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox241.StyleName = ""
        Me.TextBox241.Value = " "
        '
        'TextBox242
        '
        Me.TextBox242.Name = "TextBox242"
        Me.TextBox242.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox242.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox242.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox242.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox242.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox242.Style.Color = System.Drawing.Color.Black
        Me.TextBox242.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox242.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox242.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox242.StyleName = ""
        Me.TextBox242.Value = " "
        '
        'TextBox243
        '
        Me.TextBox243.Name = "TextBox243"
        Me.TextBox243.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox243.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox243.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox243.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox243.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox243.Style.Color = System.Drawing.Color.Black
        Me.TextBox243.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox243.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox243.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox243.StyleName = ""
        Me.TextBox243.Value = " "
        '
        'TextBox244
        '
        Me.TextBox244.Name = "TextBox244"
        Me.TextBox244.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox244.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox244.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox244.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox244.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox244.Style.Color = System.Drawing.Color.Black
        Me.TextBox244.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox244.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox244.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox244.StyleName = ""
        Me.TextBox244.Value = " "
        '
        'TextBox245
        '
        Me.TextBox245.Name = "TextBox245"
        Me.TextBox245.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
    End Sub
End Class
End Namespace

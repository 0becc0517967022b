Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos.A01_PautaProposta
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart3()

        Dim group2 As New Telerik.Reporting.TableGroup()
        Dim group3 As New Telerik.Reporting.TableGroup()
        Dim group4 As New Telerik.Reporting.TableGroup()
        Dim group5 As New Telerik.Reporting.TableGroup()
        Dim group6 As New Telerik.Reporting.TableGroup()
        Dim group7 As New Telerik.Reporting.TableGroup()
        Dim group8 As New Telerik.Reporting.TableGroup()
        Dim group9 As New Telerik.Reporting.TableGroup()
        Dim group10 As New Telerik.Reporting.TableGroup()
        Dim group11 As New Telerik.Reporting.TableGroup()
        Dim group12 As New Telerik.Reporting.TableGroup()
        Dim group13 As New Telerik.Reporting.TableGroup()
        Dim group14 As New Telerik.Reporting.TableGroup()
        Dim group15 As New Telerik.Reporting.TableGroup()
        Dim group16 As New Telerik.Reporting.TableGroup()
        Dim group17 As New Telerik.Reporting.TableGroup()
        Dim group18 As New Telerik.Reporting.TableGroup()
        Dim group19 As New Telerik.Reporting.TableGroup()
        Dim group20 As New Telerik.Reporting.TableGroup()
        Dim group21 As New Telerik.Reporting.TableGroup()
        Dim group22 As New Telerik.Reporting.TableGroup()
        Dim group23 As New Telerik.Reporting.TableGroup()
        Dim group24 As New Telerik.Reporting.TableGroup()
        Dim group25 As New Telerik.Reporting.TableGroup()
        Dim group26 As New Telerik.Reporting.TableGroup()
        Dim group27 As New Telerik.Reporting.TableGroup()
        Dim group28 As New Telerik.Reporting.TableGroup()
        Dim group29 As New Telerik.Reporting.TableGroup()
        Dim group30 As New Telerik.Reporting.TableGroup()
        Dim group31 As New Telerik.Reporting.TableGroup()
        Dim group32 As New Telerik.Reporting.TableGroup()
        Dim group33 As New Telerik.Reporting.TableGroup()
        Dim group34 As New Telerik.Reporting.TableGroup()
        Dim group35 As New Telerik.Reporting.TableGroup()
        Dim group36 As New Telerik.Reporting.TableGroup()
        Dim group37 As New Telerik.Reporting.TableGroup()
        Dim group38 As New Telerik.Reporting.TableGroup()
        Dim group39 As New Telerik.Reporting.TableGroup()
        Dim group40 As New Telerik.Reporting.TableGroup()
        Dim group41 As New Telerik.Reporting.TableGroup()
        Dim group42 As New Telerik.Reporting.TableGroup()
        Dim group43 As New Telerik.Reporting.TableGroup()
        Dim group44 As New Telerik.Reporting.TableGroup()
        Dim group45 As New Telerik.Reporting.TableGroup()
        Dim group46 As New Telerik.Reporting.TableGroup()

        'TextBox159
        Me.TextBox159.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(0.550000011920929R), Unit.Cm(0.5000000596046448R))
        Me.TextBox159.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox159.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox159.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox159.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox159.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox159.Style.Color = System.Drawing.Color.Navy
        Me.TextBox159.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox159.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox159.Value = "FI"
        'TextBox160
        Me.TextBox160.Name = "TextBox160"
        Me.TextBox160.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(0.550000011920929R), Unit.Cm(0.5000000596046448R))
        Me.TextBox160.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox160.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox160.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox160.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox160.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox160.Style.Color = System.Drawing.Color.Navy
        Me.TextBox160.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox160.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox160.Value = "CF"
        'TextBox162
        Me.TextBox162.Name = "TextBox162"
        Me.TextBox162.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(1.6500000953674316R), Unit.Cm(0.4999999403953552R))
        Me.TextBox162.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox162.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox162.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox162.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox162.Style.Color = System.Drawing.Color.Navy
        Me.TextBox162.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox162.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox162.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox162.Value = "= Fields.Disc18"
        'TextBox163
        Me.TextBox163.Name = "TextBox163"
        Me.TextBox163.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(0.550000011920929R), Unit.Cm(0.5000000596046448R))
        Me.TextBox163.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox163.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox163.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox163.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox163.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox163.Style.Color = System.Drawing.Color.Navy
        Me.TextBox163.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox163.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox163.Value = "FJ"
        'TextBox164
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox164.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(0.550000011920929R), Unit.Cm(0.5000000596046448R))
        Me.TextBox164.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox164.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox164.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox164.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox164.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox164.Style.Color = System.Drawing.Color.Navy
        Me.TextBox164.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox164.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox164.Value = "FI"
        'TextBox165
        Me.TextBox165.Name = "TextBox165"
        Me.TextBox165.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(0.550000011920929R), Unit.Cm(0.5000000596046448R))
        Me.TextBox165.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox165.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox165.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox165.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox165.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox165.Style.Color = System.Drawing.Color.Navy
        Me.TextBox165.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox165.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox165.Value = "CF"
        'TextBox166
        Me.TextBox166.Name = "TextBox166"
        Me.TextBox166.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(1.6500000953674316R), Unit.Cm(0.4999999403953552R))
        Me.TextBox166.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox166.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox166.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox166.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox166.Style.Color = System.Drawing.Color.Navy
        Me.TextBox166.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox166.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox166.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox166.Value = "= Fields.Disc19"
        'TextBox167
        Me.TextBox167.Name = "TextBox167"
        Me.TextBox167.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(0.550000011920929R), Unit.Cm(0.5000000596046448R))
        Me.TextBox167.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox167.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox167.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox167.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox167.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox167.Style.Color = System.Drawing.Color.Navy
        Me.TextBox167.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox167.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox167.Value = "FJ"
        'TextBox169
        Me.TextBox169.Name = "TextBox169"
        Me.TextBox169.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(0.550000011920929R), Unit.Cm(0.5000000596046448R))
        Me.TextBox169.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox169.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox169.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox169.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox169.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox169.Style.Color = System.Drawing.Color.Navy
        Me.TextBox169.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox169.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox169.Value = "FI"
        'TextBox170
        Me.TextBox170.Name = "TextBox170"
        Me.TextBox170.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(0.550000011920929R), Unit.Cm(0.5000000596046448R))
        Me.TextBox170.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox170.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox170.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox170.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox170.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox170.Style.Color = System.Drawing.Color.Navy
        Me.TextBox170.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox170.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox170.Value = "CF"
        'TextBox172
        Me.TextBox172.Name = "TextBox172"
        Me.TextBox172.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(1.6500000953674316R), Unit.Cm(0.4999999403953552R))
        Me.TextBox172.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox172.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox172.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox172.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox172.Style.Color = System.Drawing.Color.Navy
        Me.TextBox172.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox172.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox172.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox172.Value = "= Fields.Disc20"
        'TextBox173
        Me.TextBox173.Name = "TextBox173"
        Me.TextBox173.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(2.132291793823242R), Unit.Cm(1.0R))
        Me.TextBox173.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox173.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox173.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox173.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox173.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox173.Style.Color = System.Drawing.Color.Navy
        Me.TextBox173.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox173.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox173.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox173.Value = "Averbamentos"
        'TextBox175
        Me.TextBox175.Name = "TextBox175"
        Me.TextBox175.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(1.0500000715255737R), Unit.Cm(1.0R))
        Me.TextBox175.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox175.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox175.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox175.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox175.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox175.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox175.Style.Color = System.Drawing.Color.Navy
        Me.TextBox175.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox175.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox175.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox175.Value = "Nº" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Proc."
        'TextBox177
        Me.TextBox177.Name = "TextBox177"
        Me.TextBox177.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(12.0R), Unit.Cm(0.4000000059604645R))
        Me.TextBox177.Style.Color = System.Drawing.Color.Gray
        Me.TextBox177.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox177.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox177.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox177.Value = "Alunos - {Count(Fields.Nome)}       AM - Anulou Matricula; TR - Transferido; EF " & _
            "- Excluído por Faltas"
        'groupFooterSection
        Me.groupFooterSection.Height = Unit.Cm(0.0R)
        Me.groupFooterSection.Name = "groupFooterSection"
        'groupHeaderSection
        Me.groupHeaderSection.Height = Unit.Cm(1.5R)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2, Me.TextBox178, Me.TextBox180, Me.TextBox181, Me.TextBox182, Me.TextBox183})
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.groupHeaderSection.PrintOnEveryPage = True
        'TextBox2
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(24.200298309326172R), Unit.Cm(0.7938501238822937R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(3.49980092048645R), Unit.Cm(0.5000001788139343R))
        Me.TextBox2.Value = "_____/_____/_____"
        'TextBox178
        Me.TextBox178.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(22.000301361083984R), Unit.Cm(0.7835637927055359R))
        Me.TextBox178.Name = "TextBox178"
        Me.TextBox178.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(2.1997995376586914R), Unit.Cm(0.5000001788139343R))
        Me.TextBox178.Value = "Afixado em:"
        'TextBox180
        Me.TextBox180.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(5.9001007080078125R), Unit.Cm(0.7835637927055359R))
        Me.TextBox180.Name = "TextBox180"
        Me.TextBox180.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(15.799800872802734R), Unit.Cm(0.5000001788139343R))
        Me.TextBox180.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox180.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox180.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox180.Style.Color = System.Drawing.Color.Black
        Me.TextBox180.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox180.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox180.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox180.Value = "= Fields.NomeEscola"
        'TextBox181
        Me.TextBox181.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(0.0R), Unit.Cm(0.7835637927055359R))
        Me.TextBox181.Name = "TextBox181"
        Me.TextBox181.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(5.899899959564209R), Unit.Cm(0.5000001788139343R))
        Me.TextBox181.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox181.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox181.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox181.Style.Color = System.Drawing.Color.Navy
        Me.TextBox181.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox181.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox181.Value = "{Fields.AnoLetivo} - {Fields.Periodo} / {Fields.AnoLetivo} - {Fields.Turma}"
        'TextBox182
        Me.TextBox182.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(0.0R), Unit.Cm(0.00010012308484874666R))
        Me.TextBox182.Name = "TextBox182"
        Me.TextBox182.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(20.118934631347656R), Unit.Cm(0.6000005006790161R))
        Me.TextBox182.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox182.Style.Color = System.Drawing.Color.White
        Me.TextBox182.Style.Font.Bold = True
        Me.TextBox182.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox182.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox182.Value = "Vai caducar em 99 dias"
        'TextBox183
        Me.TextBox183.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(20.11913299560547R), Unit.Cm(0.00010066138202091679R))
        Me.TextBox183.Name = "TextBox183"
        Me.TextBox183.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(7.539610385894775R), Unit.Cm(0.599999725818634R))
        Me.TextBox183.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox183.Style.Color = System.Drawing.Color.White
        Me.TextBox183.Style.Font.Bold = True
        Me.TextBox183.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(15.0R)
        Me.TextBox183.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox183.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox183.Value = "Pauta de Propostas de Avaliação"
        'GroupFooterSection1
        Me.GroupFooterSection1.Height = Unit.Cm(0.0R)
        Me.GroupFooterSection1.Name = "GroupFooterSection1"
        'GroupHeaderSection1
        Me.GroupHeaderSection1.Height = Unit.Cm(1.799999475479126R)
        Me.GroupHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1, Me.Table3})
        Me.GroupHeaderSection1.Name = "GroupHeaderSection1"
        'Table1
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.Faltas"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(0.9999988079071045R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(6.999991416931152R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(0.5499994158744812R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(0.5499994158744812R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(0.5499997138977051R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(0.5499997138977051R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(0.5499997138977051R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(0.5499997138977051R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(0.5499997138977051R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(0.5499997138977051R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(0.5499997138977051R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(0.5499997138977051R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(0.5499994158744812R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(0.5499997138977051R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(0.5499997138977051R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(0.5499997138977051R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(0.5499997138977051R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(0.5499997138977051R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(0.5499997138977051R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(0.5500000715255737R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(0.5500000715255737R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(0.5500000715255737R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(0.5500000715255737R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(0.5500000715255737R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(0.5500000715255737R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(0.5500000715255737R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(0.5500000715255737R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(0.5500000715255737R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(0.5500000715255737R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(0.5500000715255737R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(0.5500000715255737R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(0.5500000715255737R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(2.132291793823242R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(1.0529168844223022R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Unit.Cm(0.40000003576278687R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox174)
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox12)
        Me.Table1.Body.SetCellContent(0, 2, Me.TextBox13)
        Me.Table1.Body.SetCellContent(0, 3, Me.TextBox43)
        Me.Table1.Body.SetCellContent(0, 4, Me.TextBox56)
        Me.Table1.Body.SetCellContent(0, 5, Me.TextBox59)
        Me.Table1.Body.SetCellContent(0, 6, Me.TextBox58)
        Me.Table1.Body.SetCellContent(0, 7, Me.TextBox57)
        Me.Table1.Body.SetCellContent(0, 8, Me.TextBox65)
        Me.Table1.Body.SetCellContent(0, 9, Me.TextBox64)
        Me.Table1.Body.SetCellContent(0, 10, Me.TextBox63)
        Me.Table1.Body.SetCellContent(0, 11, Me.TextBox60)
        Me.Table1.Body.SetCellContent(0, 12, Me.TextBox61)
        Me.Table1.Body.SetCellContent(0, 13, Me.TextBox62)
        Me.Table1.Body.SetCellContent(0, 14, Me.TextBox77)
        Me.Table1.Body.SetCellContent(0, 15, Me.TextBox76)
        Me.Table1.Body.SetCellContent(0, 16, Me.TextBox75)
        Me.Table1.Body.SetCellContent(0, 17, Me.TextBox72)
        Me.Table1.Body.SetCellContent(0, 18, Me.TextBox73)
        Me.Table1.Body.SetCellContent(0, 19, Me.TextBox74)
        Me.Table1.Body.SetCellContent(0, 20, Me.TextBox66)
        Me.Table1.Body.SetCellContent(0, 21, Me.TextBox67)
        Me.Table1.Body.SetCellContent(0, 22, Me.TextBox68)
        Me.Table1.Body.SetCellContent(0, 23, Me.TextBox71)
        Me.Table1.Body.SetCellContent(0, 24, Me.TextBox70)
        Me.Table1.Body.SetCellContent(0, 25, Me.TextBox69)
        Me.Table1.Body.SetCellContent(0, 26, Me.TextBox83)
        Me.Table1.Body.SetCellContent(0, 27, Me.TextBox82)
        Me.Table1.Body.SetCellContent(0, 28, Me.TextBox81)
        Me.Table1.Body.SetCellContent(0, 29, Me.TextBox78)
        Me.Table1.Body.SetCellContent(0, 30, Me.TextBox79)
        Me.Table1.Body.SetCellContent(0, 31, Me.TextBox80)
        Me.Table1.Body.SetCellContent(0, 32, Me.TextBox54)
        Me.Table1.Body.SetCellContent(0, 33, Me.TextBox53)
        group2.ReportItem = Me.TextBox98
        group3.ReportItem = Me.TextBox99
        group14.Name = "Group14"
        group14.ReportItem = Me.TextBox108
        group15.Name = "Group15"
        group15.ReportItem = Me.TextBox100
        group16.Name = "Group16"
        group16.ReportItem = Me.TextBox104
        group13.ChildGroups.Add(group14)
        group13.ChildGroups.Add(group15)
        group13.ChildGroups.Add(group16)
        group13.ReportItem = Me.TextBox106
        group17.Name = "Group2"
        group17.ReportItem = Me.TextBox14
        group18.Name = "Group4"
        group18.ReportItem = Me.TextBox23
        group19.Name = "Group6"
        group19.ReportItem = Me.TextBox32
        group12.ChildGroups.Add(group17)
        group12.ChildGroups.Add(group18)
        group12.ChildGroups.Add(group19)
        group12.Name = "Group1"
        group12.ReportItem = Me.TextBox126
        group20.Name = "Group8"
        group20.ReportItem = Me.TextBox15
        group21.Name = "Group5"
        group21.ReportItem = Me.TextBox24
        group22.Name = "Group10"
        group22.ReportItem = Me.TextBox33
        group11.ChildGroups.Add(group20)
        group11.ChildGroups.Add(group21)
        group11.ChildGroups.Add(group22)
        group11.Name = "Group7"
        group11.ReportItem = Me.TextBox109
        group23.Name = "Group9"
        group23.ReportItem = Me.TextBox16
        group24.Name = "Group12"
        group24.ReportItem = Me.TextBox25
        group25.Name = "Group17"
        group25.ReportItem = Me.TextBox34
        group10.ChildGroups.Add(group23)
        group10.ChildGroups.Add(group24)
        group10.ChildGroups.Add(group25)
        group10.Name = "Group3"
        group10.ReportItem = Me.TextBox118
        group26.Name = "Group13"
        group26.ReportItem = Me.TextBox17
        group27.Name = "Group19"
        group27.ReportItem = Me.TextBox26
        group28.Name = "Group21"
        group28.ReportItem = Me.TextBox35
        group9.ChildGroups.Add(group26)
        group9.ChildGroups.Add(group27)
        group9.ChildGroups.Add(group28)
        group9.Name = "Group11"
        group9.ReportItem = Me.TextBox133
        group29.Name = "Group20"
        group29.ReportItem = Me.TextBox18
        group30.Name = "Group23"
        group30.ReportItem = Me.TextBox27
        group31.Name = "Group25"
        group31.ReportItem = Me.TextBox36
        group8.ChildGroups.Add(group29)
        group8.ChildGroups.Add(group30)
        group8.ChildGroups.Add(group31)
        group8.Name = "Group18"
        group8.ReportItem = Me.TextBox140
        group32.Name = "Group24"
        group32.ReportItem = Me.TextBox19
        group33.Name = "Group27"
        group33.ReportItem = Me.TextBox28
        group34.Name = "Group29"
        group34.ReportItem = Me.TextBox37
        group7.ChildGroups.Add(group32)
        group7.ChildGroups.Add(group33)
        group7.ChildGroups.Add(group34)
        group7.Name = "Group22"
        group7.ReportItem = Me.TextBox147
        group35.Name = "Group28"
        group35.ReportItem = Me.TextBox20
        group36.Name = "Group31"
        group36.ReportItem = Me.TextBox29
        group37.Name = "Group33"
        group37.ReportItem = Me.TextBox38
        group6.ChildGroups.Add(group35)
        group6.ChildGroups.Add(group36)
        group6.ChildGroups.Add(group37)
        group6.Name = "Group26"
        group6.ReportItem = Me.TextBox154
        group38.Name = "Group32"
        group38.ReportItem = Me.TextBox21
        group39.Name = "Group35"
        group39.ReportItem = Me.TextBox30
        group40.Name = "Group37"
        group40.ReportItem = Me.TextBox39
        group5.ChildGroups.Add(group38)
        group5.ChildGroups.Add(group39)
        group5.ChildGroups.Add(group40)
        group5.Name = "Group30"
        group5.ReportItem = Me.TextBox161
        group41.Name = "Group36"
        group41.ReportItem = Me.TextBox22
        group42.Name = "Group39"
        group42.ReportItem = Me.TextBox31
        group43.Name = "Group41"
        group43.ReportItem = Me.TextBox40
        group4.ChildGroups.Add(group41)
        group4.ChildGroups.Add(group42)
        group4.ChildGroups.Add(group43)
        group4.Name = "Group34"
        group4.ReportItem = Me.TextBox168
        group44.Name = "Group42"
        group44.ReportItem = Me.TextBox112
        group45.Name = "Group44"
        group45.ReportItem = Me.TextBox171
        Me.Table1.ColumnGroups.Add(group2)
        Me.Table1.ColumnGroups.Add(group3)
        Me.Table1.ColumnGroups.Add(group13)
        Me.Table1.ColumnGroups.Add(group12)
        Me.Table1.ColumnGroups.Add(group11)
        Me.Table1.ColumnGroups.Add(group10)
        Me.Table1.ColumnGroups.Add(group9)
        Me.Table1.ColumnGroups.Add(group8)
        Me.Table1.ColumnGroups.Add(group7)
        Me.Table1.ColumnGroups.Add(group6)
        Me.Table1.ColumnGroups.Add(group5)
        Me.Table1.ColumnGroups.Add(group4)
        Me.Table1.ColumnGroups.Add(group44)
        Me.Table1.ColumnGroups.Add(group45)
        Me.Table1.ColumnHeadersPrintOnEveryPage = True
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox174, Me.TextBox12, Me.TextBox13, Me.TextBox43, Me.TextBox56, Me.TextBox59, Me.TextBox58, Me.TextBox57, Me.TextBox65, Me.TextBox64, Me.TextBox63, Me.TextBox60, Me.TextBox61, Me.TextBox62, Me.TextBox77, Me.TextBox76, Me.TextBox75, Me.TextBox72, Me.TextBox73, Me.TextBox74, Me.TextBox66, Me.TextBox67, Me.TextBox68, Me.TextBox71, Me.TextBox70, Me.TextBox69, Me.TextBox83, Me.TextBox82, Me.TextBox81, Me.TextBox78, Me.TextBox79, Me.TextBox80, Me.TextBox54, Me.TextBox53, Me.TextBox98, Me.TextBox99, Me.TextBox106, Me.TextBox108, Me.TextBox100, Me.TextBox104, Me.TextBox126, Me.TextBox14, Me.TextBox23, Me.TextBox32, Me.TextBox109, Me.TextBox15, Me.TextBox24, Me.TextBox33, Me.TextBox118, Me.TextBox16, Me.TextBox25, Me.TextBox34, Me.TextBox133, Me.TextBox17, Me.TextBox26, Me.TextBox35, Me.TextBox140, Me.TextBox18, Me.TextBox27, Me.TextBox36, Me.TextBox147, Me.TextBox19, Me.TextBox28, Me.TextBox37, Me.TextBox154, Me.TextBox20, Me.TextBox29, Me.TextBox38, Me.TextBox161, Me.TextBox21, Me.TextBox30, Me.TextBox39, Me.TextBox168, Me.TextBox22, Me.TextBox31, Me.TextBox40, Me.TextBox112, Me.TextBox171})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(0.0R), Unit.Cm(-4.037221117414447E-07R))
        Me.Table1.Name = "Table1"
        group46.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        group46.Name = "DetailGroup"
        Me.Table1.RowGroups.Add(group46)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(27.68520164489746R), Unit.Cm(1.4000000953674316R))
        Me.Table1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Table1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.Table1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
    End Sub
End Class
End Namespace

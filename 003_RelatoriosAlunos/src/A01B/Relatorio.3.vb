Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos.A01B
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart3()
        '
        'TextBox150
        '
        Me.TextBox150.Style.BorderWidth.Bottom = Unit.Point(2.0R)
        Me.TextBox150.Style.Color = System.Drawing.Color.Navy
        Me.TextBox150.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox150.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox150.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox150.Value = "1º"
        '
        'TextBox151
        '
        Me.TextBox151.Name = "TextBox151"
        Me.TextBox151.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(0.55000001192092896R), Unit.Cm(0.50000005960464478R))
        Me.TextBox151.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox151.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox151.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox151.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox151.Style.BorderWidth.Bottom = Unit.Point(2.0R)
        Me.TextBox151.Style.Color = System.Drawing.Color.Navy
        Me.TextBox151.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox151.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox151.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox151.Value = "2º"
        '
        'TextBox152
        '
        Me.TextBox152.Name = "TextBox152"
        Me.TextBox152.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(0.55000001192092896R), Unit.Cm(0.50000005960464478R))
        Me.TextBox152.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox152.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox152.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox152.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox152.Style.BorderWidth.Bottom = Unit.Point(2.0R)
        Me.TextBox152.Style.Color = System.Drawing.Color.Navy
        Me.TextBox152.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox152.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox152.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox152.Value = "3º"
        '
        'TextBox153
        '
        Me.TextBox153.Name = "TextBox153"
        Me.TextBox153.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(1.6499999761581421R), Unit.Cm(0.49999994039535522R))
        Me.TextBox153.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox153.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox153.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox153.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox153.Style.Color = System.Drawing.Color.Navy
        Me.TextBox153.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox153.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox153.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox153.Value = "= Fields.Disc17"
        '
        'TextBox155
        '
        Me.TextBox155.Name = "TextBox155"
        Me.TextBox155.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(0.55000001192092896R), Unit.Cm(0.50000005960464478R))
        Me.TextBox155.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox155.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox155.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox155.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox155.Style.BorderWidth.Bottom = Unit.Point(2.0R)
        Me.TextBox155.Style.Color = System.Drawing.Color.Navy
        Me.TextBox155.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox155.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox155.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox155.Value = "1º"
        '
        'TextBox156
        '
        Me.TextBox156.Name = "TextBox156"
        Me.TextBox156.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(0.55000001192092896R), Unit.Cm(0.50000005960464478R))
        Me.TextBox156.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox156.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox156.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox156.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox156.Style.BorderWidth.Bottom = Unit.Point(2.0R)
        Me.TextBox156.Style.Color = System.Drawing.Color.Navy
        Me.TextBox156.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox156.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox156.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox156.Value = "2º"
        '
        'TextBox157
        '
        Me.TextBox157.Name = "TextBox157"
        Me.TextBox157.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(0.55000001192092896R), Unit.Cm(0.50000005960464478R))
        Me.TextBox157.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox157.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox157.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox157.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox157.Style.BorderWidth.Bottom = Unit.Point(2.0R)
        Me.TextBox157.Style.Color = System.Drawing.Color.Navy
        Me.TextBox157.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox157.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox157.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox157.Value = "3º"
        '
        'TextBox158
        '
        Me.TextBox158.Name = "TextBox158"
        Me.TextBox158.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(1.6500000953674316R), Unit.Cm(0.49999994039535522R))
        Me.TextBox158.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox158.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox158.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox158.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox158.Style.Color = System.Drawing.Color.Navy
        Me.TextBox158.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox158.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox158.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox158.Value = "= Fields.Disc18"
        '
        'TextBox159
        '
        Me.TextBox159.Name = "TextBox159"
        Me.TextBox159.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(0.55000001192092896R), Unit.Cm(0.50000005960464478R))
        Me.TextBox159.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox159.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox159.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox159.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox159.Style.BorderWidth.Bottom = Unit.Point(2.0R)
        Me.TextBox159.Style.Color = System.Drawing.Color.Navy
        Me.TextBox159.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox159.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox159.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox159.Value = "1º"
        '
        'TextBox160
        '
        Me.TextBox160.Name = "TextBox160"
        Me.TextBox160.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(0.55000001192092896R), Unit.Cm(0.50000005960464478R))
        Me.TextBox160.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox160.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox160.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox160.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox160.Style.BorderWidth.Bottom = Unit.Point(2.0R)
        Me.TextBox160.Style.Color = System.Drawing.Color.Navy
        Me.TextBox160.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox160.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox160.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox160.Value = "2º"
        '
        'TextBox162
        '
        Me.TextBox162.Name = "TextBox162"
        Me.TextBox162.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(0.55000001192092896R), Unit.Cm(0.50000005960464478R))
        Me.TextBox162.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox162.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox162.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox162.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox162.Style.BorderWidth.Bottom = Unit.Point(2.0R)
        Me.TextBox162.Style.Color = System.Drawing.Color.Navy
        Me.TextBox162.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox162.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox162.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox162.Value = "3º"
        '
        'TextBox163
        '
        Me.TextBox163.Name = "TextBox163"
        Me.TextBox163.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(1.6500000953674316R), Unit.Cm(0.49999994039535522R))
        Me.TextBox163.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox163.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox163.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox163.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox163.Style.Color = System.Drawing.Color.Navy
        Me.TextBox163.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox163.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox163.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox163.Value = "= Fields.Disc19"
        '
        'TextBox164
        '
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox164.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(0.55000001192092896R), Unit.Cm(0.50000005960464478R))
        Me.TextBox164.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox164.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox164.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox164.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox164.Style.BorderWidth.Bottom = Unit.Point(2.0R)
        Me.TextBox164.Style.Color = System.Drawing.Color.Navy
        Me.TextBox164.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox164.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox164.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox164.Value = "1º"
        '
        'TextBox165
        '
        Me.TextBox165.Name = "TextBox165"
        Me.TextBox165.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(0.55000001192092896R), Unit.Cm(0.50000005960464478R))
        Me.TextBox165.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox165.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox165.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox165.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox165.Style.BorderWidth.Bottom = Unit.Point(2.0R)
        Me.TextBox165.Style.Color = System.Drawing.Color.Navy
        Me.TextBox165.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox165.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox165.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox165.Value = "2º"
        '
        'TextBox166
        '
        Me.TextBox166.Name = "TextBox166"
        Me.TextBox166.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(0.55000001192092896R), Unit.Cm(0.50000005960464478R))
        Me.TextBox166.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox166.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox166.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox166.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox166.Style.BorderWidth.Bottom = Unit.Point(2.0R)
        Me.TextBox166.Style.Color = System.Drawing.Color.Navy
        Me.TextBox166.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox166.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox166.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox166.Value = "3º"
        '
        'TextBox167
        '
        Me.TextBox167.Name = "TextBox167"
        Me.TextBox167.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(1.6500000953674316R), Unit.Cm(0.49999994039535522R))
        Me.TextBox167.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox167.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox167.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox167.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox167.Style.Color = System.Drawing.Color.Navy
        Me.TextBox167.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox167.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox167.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox167.Value = "= Fields.Disc20"
        '
        'TextBox169
        '
        Me.TextBox169.Name = "TextBox169"
        Me.TextBox169.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(2.1322917938232422R), Unit.Cm(1.0R))
        Me.TextBox169.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox169.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox169.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox169.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox169.Style.BorderWidth.Bottom = Unit.Point(2.0R)
        Me.TextBox169.Style.Color = System.Drawing.Color.Navy
        Me.TextBox169.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox169.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox169.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox169.Value = "Averbamentos"
        '
        'TextBox170
        '
        Me.TextBox170.Name = "TextBox170"
        Me.TextBox170.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(1.0000001192092896R), Unit.Cm(1.0R))
        Me.TextBox170.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox170.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox170.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox170.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox170.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox170.Style.BorderWidth.Bottom = Unit.Point(2.0R)
        Me.TextBox170.Style.Color = System.Drawing.Color.Navy
        Me.TextBox170.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox170.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox170.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox170.Value = "Nº" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Proc."
        '
        'TextBox173
        '
        Me.TextBox173.Name = "TextBox173"
        Me.TextBox173.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(12.0R), Unit.Cm(0.5R))
        Me.TextBox173.Style.Color = System.Drawing.Color.Gray
        Me.TextBox173.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox173.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox173.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox173.Value = "Alunos - {Count(Fields.Nome)}       AM - Anulou Matricula; TR - Transferido; EF - " &
    "Excluído por Faltas"
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Unit.Cm(0R)
        Me.groupFooterSection.Name = "groupFooterSection"
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Unit.Cm(2.5R)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtNomeCurso, Me.TextBox1, Me.txtNomeEscolaDoAgrupamento, Me.TextBox7, Me.txt_anoturmaAnoletivo, Me.TextBox6})
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.groupHeaderSection.PrintOnEveryPage = True
        '
        'txtNomeCurso
        '
        Me.txtNomeCurso.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(0R), Unit.Cm(0.4999997615814209R))
        Me.txtNomeCurso.Name = "txtNomeCurso"
        Me.txtNomeCurso.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(12.976251602172852R), Unit.Cm(0.60000050067901611R))
        Me.txtNomeCurso.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.txtNomeCurso.Style.Color = System.Drawing.Color.White
        Me.txtNomeCurso.Style.Font.Bold = True
        Me.txtNomeCurso.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeCurso.Value = " "
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(12.97645092010498R), Unit.Cm(0.4999997615814209R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(14.723349571228027R), Unit.Cm(0.59999972581863403R))
        Me.TextBox1.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox1.Style.Color = System.Drawing.Color.White
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.Padding.Right = Unit.Point(15.0R)
        Me.TextBox1.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "Pauta de Propostas de Avaliação"
        '
        'txtNomeEscolaDoAgrupamento
        '
        Me.txtNomeEscolaDoAgrupamento.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(5.9000997543334961R), Unit.Cm(1.3000001907348633R))
        Me.txtNomeEscolaDoAgrupamento.Name = "txtNomeEscolaDoAgrupamento"
        Me.txtNomeEscolaDoAgrupamento.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(15.77345085144043R), Unit.Cm(0.50000017881393433R))
        Me.txtNomeEscolaDoAgrupamento.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtNomeEscolaDoAgrupamento.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.txtNomeEscolaDoAgrupamento.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNomeEscolaDoAgrupamento.Style.Color = System.Drawing.Color.Black
        Me.txtNomeEscolaDoAgrupamento.Style.Font.Size = Unit.Point(9.0R)
        Me.txtNomeEscolaDoAgrupamento.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEscolaDoAgrupamento.Value = ""
        '
        'TextBox7
        '
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(24.186874389648438R), Unit.Cm(1.3102861642837524R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(3.4958426952362061R), Unit.Cm(0.50000017881393433R))
        Me.TextBox7.Value = "_____/_____/_____"
        '
        'txt_anoturmaAnoletivo
        '
        Me.txt_anoturmaAnoletivo.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(0R), Unit.Cm(1.3000001907348633R))
        Me.txt_anoturmaAnoletivo.Name = "txt_anoturmaAnoletivo"
        Me.txt_anoturmaAnoletivo.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(5.899899959564209R), Unit.Cm(0.50000017881393433R))
        Me.txt_anoturmaAnoletivo.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txt_anoturmaAnoletivo.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.txt_anoturmaAnoletivo.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_anoturmaAnoletivo.Style.Color = System.Drawing.Color.Navy
        Me.txt_anoturmaAnoletivo.Style.Font.Size = Unit.Point(9.0R)
        Me.txt_anoturmaAnoletivo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_anoturmaAnoletivo.Value = ""
        '
        'TextBox6
        '
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(21.986873626708984R), Unit.Cm(1.3102861642837524R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(2.1997995376586914R), Unit.Cm(0.50000017881393433R))
        Me.TextBox6.Value = "Afixado em:"
        '
        'GroupFooterSection1
        '
        Me.GroupFooterSection1.Height = Unit.Cm(0R)
        Me.GroupFooterSection1.Name = "GroupFooterSection1"
        '
        'GroupHeaderSection1
        '
        Me.GroupHeaderSection1.Height = Unit.Cm(1.9000000953674316R)
        Me.GroupHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1, Me.Table3})
        Me.GroupHeaderSection1.Name = "GroupHeaderSection1"
        Me.GroupHeaderSection1.PageBreak = Telerik.Reporting.PageBreak.After
        '
        'Table1
        '
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.Faltas"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(0.99999892711639404R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(6.999995231628418R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(0.5499994158744812R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(0.5499994158744812R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(0.5499997735023499R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(0.5499997735023499R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(0.5499997735023499R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(0.5499997735023499R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(0.5499997735023499R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(0.5499997735023499R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(0.5499997735023499R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(0.5499997735023499R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(0.5499994158744812R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(0.5499997735023499R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(0.5499997735023499R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(0.5499997735023499R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(0.5499997735023499R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(0.5499997735023499R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(0.5499997735023499R)))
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
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(2.1322922706604004R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(1.0000001192092896R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Unit.Cm(0.40000003576278687R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox174)
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox12)
        Me.Table1.Body.SetCellContent(0, 32, Me.TextBox39)
        Me.Table1.Body.SetCellContent(0, 33, Me.TextBox40)
        Me.Table1.Body.SetCellContent(0, 2, Me.TextBox117)
        Me.Table1.Body.SetCellContent(0, 3, Me.TextBox83)
        Me.Table1.Body.SetCellContent(0, 4, Me.TextBox82)
        Me.Table1.Body.SetCellContent(0, 5, Me.TextBox79)
        Me.Table1.Body.SetCellContent(0, 6, Me.TextBox80)
        Me.Table1.Body.SetCellContent(0, 7, Me.TextBox81)
        Me.Table1.Body.SetCellContent(0, 8, Me.TextBox73)
        Me.Table1.Body.SetCellContent(0, 9, Me.TextBox74)
        Me.Table1.Body.SetCellContent(0, 10, Me.TextBox75)
        Me.Table1.Body.SetCellContent(0, 11, Me.TextBox78)
        Me.Table1.Body.SetCellContent(0, 12, Me.TextBox77)
        Me.Table1.Body.SetCellContent(0, 13, Me.TextBox76)
        Me.Table1.Body.SetCellContent(0, 14, Me.TextBox61)
        Me.Table1.Body.SetCellContent(0, 15, Me.TextBox62)
        Me.Table1.Body.SetCellContent(0, 16, Me.TextBox63)
        Me.Table1.Body.SetCellContent(0, 17, Me.TextBox66)
        Me.Table1.Body.SetCellContent(0, 18, Me.TextBox65)
        Me.Table1.Body.SetCellContent(0, 19, Me.TextBox64)
        Me.Table1.Body.SetCellContent(0, 20, Me.TextBox72)
        Me.Table1.Body.SetCellContent(0, 21, Me.TextBox71)
        Me.Table1.Body.SetCellContent(0, 22, Me.TextBox70)
        Me.Table1.Body.SetCellContent(0, 23, Me.TextBox67)
        Me.Table1.Body.SetCellContent(0, 24, Me.TextBox68)
        Me.Table1.Body.SetCellContent(0, 25, Me.TextBox69)
        Me.Table1.Body.SetCellContent(0, 26, Me.TextBox55)
        Me.Table1.Body.SetCellContent(0, 27, Me.TextBox56)
        Me.Table1.Body.SetCellContent(0, 28, Me.TextBox57)
        Me.Table1.Body.SetCellContent(0, 29, Me.TextBox60)
        Me.Table1.Body.SetCellContent(0, 30, Me.TextBox59)
        Me.Table1.Body.SetCellContent(0, 31, Me.TextBox58)
    End Sub
End Class
End Namespace

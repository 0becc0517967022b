Partial Public Class P116
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart3()
        Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup31 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup32 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup33 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup34 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup35 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup36 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup37 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup38 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup39 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup40 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup41 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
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
        ' '
        ' txtDisc10
        ' '
        Me.txtDisc10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc10.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc10.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDisc10.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc10.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc10.Style.Font.Name = "Berlin Sans FB"
        Me.txtDisc10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc10.Value = "= Fields.NomeDisciplina10"
        ' '
        ' Panel11
        ' '
        Me.Panel11.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox89, Me.TextBox113, Me.TextBox114, Me.TextBox115, Me.txtDisc11})
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0000004768371582R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.Panel11.StyleName = ""
        ' '
        ' TextBox89
        ' '
        Me.TextBox89.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50000071525573731R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox89.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox89.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox89.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox89.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox89.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox89.Style.Color = System.Drawing.Color.Navy
        Me.TextBox89.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox89.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox89.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox89.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox89.Value = "T.L"
        ' '
        ' TextBox113
        ' '
        Me.TextBox113.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50000071525573731R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox113.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox113.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox113.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox113.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox113.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox113.Style.Color = System.Drawing.Color.Navy
        Me.TextBox113.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox113.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox113.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox113.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox113.Value = "T.F"
        ' '
        ' TextBox114
        ' '
        Me.TextBox114.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50000071525573731R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox114.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox114.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox114.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox114.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox114.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox114.Style.Color = System.Drawing.Color.Navy
        Me.TextBox114.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox114.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox114.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox114.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox114.Value = "T.R"
        ' '
        ' TextBox115
        ' '
        Me.TextBox115.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.5002012252807617R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49969980120658875R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox115.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox115.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox115.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox115.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox115.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox115.Style.Color = System.Drawing.Color.Navy
        Me.TextBox115.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox115.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox115.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox115.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox115.Value = "%F"
        ' '
        ' txtDisc11
        ' '
        Me.txtDisc11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.txtDisc11.Name = "txtDisc11"
        Me.txtDisc11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9998009204864502R), Telerik.Reporting.Drawing.Unit.Cm(0.4996996223926544R))
        Me.txtDisc11.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc11.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc11.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc11.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDisc11.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc11.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc11.Style.Font.Name = "Berlin Sans FB"
        Me.txtDisc11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc11.Value = "= Fields.NomeDisciplina11"
        ' '
        ' txtNomeEscola
        ' '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.7000001668930054R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.694160461425781R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997615814209R))
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEscola.Value = ""
        ' '
        ' txtNomeCursoAnoInicioFim
        ' '
        Me.txtNomeCursoAnoInicioFim.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.2999999523162842R))
        Me.txtNomeCursoAnoInicioFim.Name = "txtNomeCursoAnoInicioFim"
        Me.txtNomeCursoAnoInicioFim.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.694160461425781R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997615814209R))
        Me.txtNomeCursoAnoInicioFim.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeCursoAnoInicioFim.Style.Font.Bold = False
        Me.txtNomeCursoAnoInicioFim.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtNomeCursoAnoInicioFim.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeCursoAnoInicioFim.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeCursoAnoInicioFim.Value = ""
        ' '
        ' pbLogoEsquerda
        ' '
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2001001238822937R), Telerik.Reporting.Drawing.Unit.Cm(0.00000020186105587072234R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8000003099441528R), Telerik.Reporting.Drawing.Unit.Cm(1.6999999284744263R))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        ' '
        ' pbLogoSoMinEducacao
        ' '
        Me.pbLogoSoMinEducacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.694683074951172R), Telerik.Reporting.Drawing.Unit.Cm(0.39687520265579224R))
        Me.pbLogoSoMinEducacao.Name = "pbLogoSoMinEducacao"
        Me.pbLogoSoMinEducacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.8999999165534973R))
        Me.pbLogoSoMinEducacao.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        ' '
        ' pbLogoSoMinTrabalho
        ' '
        Me.pbLogoSoMinTrabalho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.694683074951172R), Telerik.Reporting.Drawing.Unit.Cm(0.39687520265579224R))
        Me.pbLogoSoMinTrabalho.Name = "pbLogoSoMinTrabalho"
        Me.pbLogoSoMinTrabalho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.8999999165534973R))
        Me.pbLogoSoMinTrabalho.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        ' '
        ' pbLogoMinTrabalho
        ' '
        Me.pbLogoMinTrabalho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.895516395568848R), Telerik.Reporting.Drawing.Unit.Cm(0.39687520265579224R))
        Me.pbLogoMinTrabalho.Name = "pbLogoMinTrabalho"
        Me.pbLogoMinTrabalho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.8999999165534973R))
        Me.pbLogoMinTrabalho.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        ' '
        ' pbLogoMinEducacao
        ' '
        Me.pbLogoMinEducacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.731974601745605R), Telerik.Reporting.Drawing.Unit.Cm(0.39687520265579224R))
        Me.pbLogoMinEducacao.Name = "pbLogoMinEducacao"
        Me.pbLogoMinEducacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.8999999165534973R))
        Me.pbLogoMinEducacao.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        ' '
        ' pbLogoDireita
        ' '
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.70009994506836R), Telerik.Reporting.Drawing.Unit.Cm(0.00000020186105587072234R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8000003099441528R), Telerik.Reporting.Drawing.Unit.Cm(1.6999999284744263R))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        ' '
        ' TextBox3
        ' '
        Me.TextBox3.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.TextBox3.CanGrow = False
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.0R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.700000762939453R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.TextBox3.Style.BorderColor.Bottom = System.Drawing.Color.Navy
        Me.TextBox3.Style.BorderColor.Top = System.Drawing.Color.Green
        Me.TextBox3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox3.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox3.Value = " "
        ' '
        ' TextBox38
        ' '
        Me.TextBox38.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.TextBox38.CanGrow = False
        Me.TextBox38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.1852083206176758R))
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.700000762939453R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.TextBox38.Style.BorderColor.Bottom = System.Drawing.Color.Navy
        Me.TextBox38.Style.BorderColor.Top = System.Drawing.Color.Navy
        Me.TextBox38.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox38.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox38.Value = " "
        ' '
        ' detail
        ' '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(4.2499990463256836R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.Table1, Me.TextBox97})
        Me.detail.Name = "detail"
        Me.detail.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.detail.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        ' '
        ' TextBox2
        ' '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.4999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.30000025033950806R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20.699798583984375R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox2.Style.Color = System.Drawing.Color.Gray
        Me.TextBox2.Style.Font.Bold = True
        Me.TextBox2.Style.Font.Name = "Tahoma"
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "Mapa de Execução de Curso por Aluno"
        ' '
        ' TextBox4
        ' '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.100000262260437R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.694162368774414R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox4.Style.Color = System.Drawing.Color.Black
        Me.TextBox4.Style.Font.Bold = False
        Me.TextBox4.Style.Font.Italic = True
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "= Fields.DataDeXaY"
        ' '
        ' TextBox5
        ' '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.19999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.29999998211860657R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2999989986419678R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox5.Style.Color = System.Drawing.Color.Black
        Me.TextBox5.Style.Font.Bold = False
        Me.TextBox5.Style.Font.Italic = False
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "Turma:"
        ' '
        ' TextBox6
        ' '
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.50019645690918R), Telerik.Reporting.Drawing.Unit.Cm(0.29999998211860657R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.193966865539551R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox6.Style.Color = System.Drawing.Color.Navy
        Me.TextBox6.Style.Font.Bold = False
        Me.TextBox6.Style.Font.Italic = False
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "= Fields.NomeTurma"
        ' '
        ' Table1
        ' '
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.ListaExecucoesTurma"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(9.525003433227539R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(47.333351135253906R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000033378601074R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000033378601074R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000033378601074R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000033378601074R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000033378601074R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000033378601074R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000033378601074R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000033378601074R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000033378601074R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000033378601074R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000033378601074R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000033378601074R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000033378601074R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000033378601074R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000033378601074R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000033378601074R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000033378601074R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000033378601074R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000033378601074R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000033378601074R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000033378601074R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000033378601074R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000033378601074R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000033378601074R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000033378601074R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000033378601074R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000033378601074R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000033378601074R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000033378601074R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000033378601074R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000033378601074R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000033378601074R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000033378601074R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000033378601074R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000033378601074R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000033378601074R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000033378601074R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000033378601074R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000033378601074R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000033378601074R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000033378601074R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000033378601074R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000033378601074R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999995231628418R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox8)
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox10)
        Me.Table1.Body.SetCellContent(0, 2, Me.TextBox12)
        Me.Table1.Body.SetCellContent(0, 3, Me.TextBox14)
        Me.Table1.Body.SetCellContent(0, 4, Me.TextBox16)
        Me.Table1.Body.SetCellContent(0, 5, Me.TextBox18)
        Me.Table1.Body.SetCellContent(0, 7, Me.TextBox22)
        Me.Table1.Body.SetCellContent(0, 8, Me.TextBox24)
        Me.Table1.Body.SetCellContent(0, 9, Me.TextBox26)
        Me.Table1.Body.SetCellContent(0, 10, Me.TextBox28)
        Me.Table1.Body.SetCellContent(0, 11, Me.TextBox30)
        Me.Table1.Body.SetCellContent(0, 12, Me.TextBox32)
        Me.Table1.Body.SetCellContent(0, 13, Me.TextBox34)
        Me.Table1.Body.SetCellContent(0, 14, Me.TextBox36)
        Me.Table1.Body.SetCellContent(0, 15, Me.TextBox44)
        Me.Table1.Body.SetCellContent(0, 16, Me.TextBox46)
        Me.Table1.Body.SetCellContent(0, 17, Me.TextBox48)
        Me.Table1.Body.SetCellContent(0, 18, Me.TextBox50)
        Me.Table1.Body.SetCellContent(0, 19, Me.TextBox52)
        Me.Table1.Body.SetCellContent(0, 20, Me.TextBox54)
        Me.Table1.Body.SetCellContent(0, 21, Me.TextBox56)
        Me.Table1.Body.SetCellContent(0, 22, Me.TextBox58)
        Me.Table1.Body.SetCellContent(0, 23, Me.TextBox60)
        Me.Table1.Body.SetCellContent(0, 24, Me.TextBox62)
        Me.Table1.Body.SetCellContent(0, 25, Me.TextBox64)
        Me.Table1.Body.SetCellContent(0, 26, Me.TextBox66)
        Me.Table1.Body.SetCellContent(0, 30, Me.TextBox74)
        Me.Table1.Body.SetCellContent(0, 34, Me.TextBox82)
        Me.Table1.Body.SetCellContent(0, 38, Me.TextBox90)
        Me.Table1.Body.SetCellContent(0, 42, Me.TextBox98)
        Me.Table1.Body.SetCellContent(0, 6, Me.TextBox117)
        Me.Table1.Body.SetCellContent(0, 27, Me.TextBox20)
        Me.Table1.Body.SetCellContent(0, 31, Me.TextBox68)
        Me.Table1.Body.SetCellContent(0, 35, Me.TextBox76)
        Me.Table1.Body.SetCellContent(0, 39, Me.TextBox84)
        Me.Table1.Body.SetCellContent(0, 43, Me.TextBox92)
        Me.Table1.Body.SetCellContent(0, 28, Me.TextBox100)
        Me.Table1.Body.SetCellContent(0, 32, Me.TextBox70)
        Me.Table1.Body.SetCellContent(0, 36, Me.TextBox78)
        Me.Table1.Body.SetCellContent(0, 40, Me.TextBox86)
        Me.Table1.Body.SetCellContent(0, 44, Me.TextBox94)
        Me.Table1.Body.SetCellContent(0, 29, Me.TextBox102)
        Me.Table1.Body.SetCellContent(0, 33, Me.TextBox72)
        Me.Table1.Body.SetCellContent(0, 37, Me.TextBox80)
        Me.Table1.Body.SetCellContent(0, 41, Me.TextBox88)
        Me.Table1.Body.SetCellContent(0, 45, Me.TextBox96)
        tableGroup1.Name = "tableGroup"
        tableGroup1.ReportItem = Me.TextBox7
        tableGroup2.Name = "tableGroup1"
        tableGroup2.ReportItem = Me.TextBox9
        tableGroup4.Name = "group42"
        tableGroup5.Name = "group"
        tableGroup6.Name = "group1"
        tableGroup7.Name = "group2"
        tableGroup3.ChildGroups.Add(tableGroup4)
        tableGroup3.ChildGroups.Add(tableGroup5)
        tableGroup3.ChildGroups.Add(tableGroup6)
        tableGroup3.ChildGroups.Add(tableGroup7)
        tableGroup3.Name = "tableGroup2"
        tableGroup3.ReportItem = Me.Panel1
        tableGroup9.Name = "group43"
        tableGroup10.Name = "group4"
        tableGroup11.Name = "group5"
        tableGroup12.Name = "group6"
        tableGroup8.ChildGroups.Add(tableGroup9)
        tableGroup8.ChildGroups.Add(tableGroup10)
        tableGroup8.ChildGroups.Add(tableGroup11)
        tableGroup8.ChildGroups.Add(tableGroup12)
        tableGroup8.Name = "group3"
        tableGroup8.ReportItem = Me.Panel2
        tableGroup14.Name = "group44"
        tableGroup15.Name = "group8"
        tableGroup16.Name = "group9"
        tableGroup17.Name = "group10"
        tableGroup13.ChildGroups.Add(tableGroup14)
        tableGroup13.ChildGroups.Add(tableGroup15)
        tableGroup13.ChildGroups.Add(tableGroup16)
        tableGroup13.ChildGroups.Add(tableGroup17)
        tableGroup13.Name = "group7"
        tableGroup13.ReportItem = Me.Panel3
        tableGroup19.Name = "group45"
        tableGroup20.Name = "group12"
        tableGroup21.Name = "group13"
        tableGroup22.Name = "group14"
        tableGroup18.ChildGroups.Add(tableGroup19)
        tableGroup18.ChildGroups.Add(tableGroup20)
        tableGroup18.ChildGroups.Add(tableGroup21)
        tableGroup18.ChildGroups.Add(tableGroup22)
        tableGroup18.Name = "group11"
        tableGroup18.ReportItem = Me.Panel4
        tableGroup24.Name = "group46"
        tableGroup25.Name = "group16"
        tableGroup26.Name = "group17"
        tableGroup27.Name = "group18"
        tableGroup23.ChildGroups.Add(tableGroup24)
        tableGroup23.ChildGroups.Add(tableGroup25)
        tableGroup23.ChildGroups.Add(tableGroup26)
        tableGroup23.ChildGroups.Add(tableGroup27)
        tableGroup23.Name = "group15"
        tableGroup23.ReportItem = Me.Panel5
        tableGroup29.Name = "group47"
        tableGroup30.Name = "group20"
        tableGroup31.Name = "group21"
        tableGroup32.Name = "group22"
        tableGroup28.ChildGroups.Add(tableGroup29)
        tableGroup28.ChildGroups.Add(tableGroup30)
        tableGroup28.ChildGroups.Add(tableGroup31)
        tableGroup28.ChildGroups.Add(tableGroup32)
        tableGroup28.Name = "group19"
        tableGroup28.ReportItem = Me.Panel6
        tableGroup34.Name = "group48"
        tableGroup35.Name = "group24"
        tableGroup36.Name = "group25"
        tableGroup37.Name = "group26"
        tableGroup33.ChildGroups.Add(tableGroup34)
        tableGroup33.ChildGroups.Add(tableGroup35)
        tableGroup33.ChildGroups.Add(tableGroup36)
        tableGroup33.ChildGroups.Add(tableGroup37)
        tableGroup33.Name = "group23"
        tableGroup33.ReportItem = Me.Panel7
        tableGroup39.Name = "group49"
        tableGroup40.Name = "group28"
        tableGroup41.Name = "group29"
        tableGroup42.Name = "group30"
        tableGroup38.ChildGroups.Add(tableGroup39)
        tableGroup38.ChildGroups.Add(tableGroup40)
        tableGroup38.ChildGroups.Add(tableGroup41)
        tableGroup38.ChildGroups.Add(tableGroup42)
        tableGroup38.Name = "group27"
        tableGroup38.ReportItem = Me.Panel8
        tableGroup44.Name = "group50"
        tableGroup45.Name = "group32"
        tableGroup46.Name = "group33"
        tableGroup47.Name = "group34"
        tableGroup43.ChildGroups.Add(tableGroup44)
        tableGroup43.ChildGroups.Add(tableGroup45)
        tableGroup43.ChildGroups.Add(tableGroup46)
        tableGroup43.ChildGroups.Add(tableGroup47)
        tableGroup43.Name = "group31"
        tableGroup43.ReportItem = Me.Panel9
        tableGroup49.Name = "group51"
        tableGroup50.Name = "group36"
        tableGroup51.Name = "group37"
        tableGroup52.Name = "group38"
        tableGroup48.ChildGroups.Add(tableGroup49)
        tableGroup48.ChildGroups.Add(tableGroup50)
        tableGroup48.ChildGroups.Add(tableGroup51)
        tableGroup48.ChildGroups.Add(tableGroup52)
        tableGroup48.Name = "group35"
        tableGroup48.ReportItem = Me.Panel10
        tableGroup54.Name = "group53"
        tableGroup55.Name = "group40"
        tableGroup56.Name = "group41"
        tableGroup57.Name = "group52"
        tableGroup53.ChildGroups.Add(tableGroup54)
        tableGroup53.ChildGroups.Add(tableGroup55)
        tableGroup53.ChildGroups.Add(tableGroup56)
        tableGroup53.ChildGroups.Add(tableGroup57)
        tableGroup53.Name = "group39"
        tableGroup53.ReportItem = Me.Panel11
        Me.Table1.ColumnGroups.Add(tableGroup1)
        Me.Table1.ColumnGroups.Add(tableGroup2)
        Me.Table1.ColumnGroups.Add(tableGroup3)
        Me.Table1.ColumnGroups.Add(tableGroup8)
        Me.Table1.ColumnGroups.Add(tableGroup13)
        Me.Table1.ColumnGroups.Add(tableGroup18)
        Me.Table1.ColumnGroups.Add(tableGroup23)
        Me.Table1.ColumnGroups.Add(tableGroup28)
        Me.Table1.ColumnGroups.Add(tableGroup33)
        Me.Table1.ColumnGroups.Add(tableGroup38)
        Me.Table1.ColumnGroups.Add(tableGroup43)
        Me.Table1.ColumnGroups.Add(tableGroup48)
        Me.Table1.ColumnGroups.Add(tableGroup53)
        Me.Table1.ColumnHeadersPrintOnEveryPage = True
    End Sub
End Class

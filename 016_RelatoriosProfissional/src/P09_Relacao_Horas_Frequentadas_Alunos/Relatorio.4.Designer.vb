Namespace P09_Relacao_Horas_Frequentadas_Alunos
Partial Class Relatorio
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart5()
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
        Dim TableGroup41 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup42 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup43 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup44 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup45 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup46 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup47 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup48 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup49 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup50 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim DetailGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        '
        'Shape1
        '
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.699800491333008R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape1.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Shape1.Style.BorderColor.[Default] = System.Drawing.Color.Blue
        Me.Shape1.Style.Color = System.Drawing.Color.Green
        Me.Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.9874999523162842R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.699800491333008R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEscola.Value = ""
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3968749940395355R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(1.4500000476837158R))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.55875015258789R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(1.4500000476837158R))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'txtCursoAnoIF
        '
        Me.txtCursoAnoIF.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.490208387374878R))
        Me.txtCursoAnoIF.Name = "txtCursoAnoIF"
        Me.txtCursoAnoIF.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.699800491333008R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtCursoAnoIF.Style.Color = System.Drawing.Color.Navy
        Me.txtCursoAnoIF.Style.Font.Bold = False
        Me.txtCursoAnoIF.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtCursoAnoIF.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCursoAnoIF.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCursoAnoIF.Value = ""
        '
        'pbLogoMinTrabalho
        '
        Me.pbLogoMinTrabalho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.212916374206543R), Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R))
        Me.pbLogoMinTrabalho.Name = "pbLogoMinTrabalho"
        Me.pbLogoMinTrabalho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.619999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.6299999952316284R))
        Me.pbLogoMinTrabalho.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoSoMinEducacao
        '
        Me.pbLogoSoMinEducacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.117916107177734R), Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R))
        Me.pbLogoSoMinEducacao.Name = "pbLogoSoMinEducacao"
        Me.pbLogoSoMinEducacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.619999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.6299999952316284R))
        Me.pbLogoSoMinEducacao.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoSoMinTrabalho
        '
        Me.pbLogoSoMinTrabalho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.117916107177734R), Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R))
        Me.pbLogoSoMinTrabalho.Name = "pbLogoSoMinTrabalho"
        Me.pbLogoSoMinTrabalho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.619999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.6299999952316284R))
        Me.pbLogoSoMinTrabalho.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoMinEducacao
        '
        Me.pbLogoMinEducacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.864166259765625R), Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R))
        Me.pbLogoMinEducacao.Name = "pbLogoMinEducacao"
        Me.pbLogoMinEducacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.619999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.6299999952316284R))
        Me.pbLogoMinEducacao.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'txtNomeTurma
        '
        Me.txtNomeTurma.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.600400924682617R), Telerik.Reporting.Drawing.Unit.Cm(3.4000000953674316R))
        Me.txtNomeTurma.Name = "txtNomeTurma"
        Me.txtNomeTurma.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.099599599838257R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R))
        Me.txtNomeTurma.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeTurma.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtNomeTurma.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNomeTurma.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeTurma.Value = ""
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.300201416015625R), Telerik.Reporting.Drawing.Unit.Cm(3.4000000953674316R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2999975681304932R), Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R))
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "Turma:"
        '
        'txtAnoLetivo
        '
        Me.txtAnoLetivo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(3.3999998569488525R))
        Me.txtAnoLetivo.Name = "txtAnoLetivo"
        Me.txtAnoLetivo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.799999952316284R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.txtAnoLetivo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtAnoLetivo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAnoLetivo.Value = ""
        '
        'txtDataXaY
        '
        Me.txtDataXaY.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(4.000200271606445R))
        Me.txtDataXaY.Name = "txtDataXaY"
        Me.txtDataXaY.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(277.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.txtDataXaY.Style.Font.Italic = True
        Me.txtDataXaY.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtDataXaY.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDataXaY.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDataXaY.Value = ""
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(1.6160510778427124R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1})
        Me.detail.Name = "detail"
        Me.detail.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.detail.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'Table1
        '
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.ListaDados"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0000014305114746R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(4.914997577667236R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5599998831748962R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.770000159740448R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5599998831748962R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7700002193450928R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5599998831748962R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.770000159740448R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5599998831748962R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.770000159740448R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5599998831748962R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.770000159740448R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5599998831748962R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.770000159740448R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5599998831748962R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7700001001358032R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.559999942779541R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7700001001358032R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.559999942779541R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7700001001358032R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.559999942779541R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7700001001358032R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5600001811981201R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7700001001358032R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5600001811981201R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7700001001358032R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5600001811981201R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7700001001358032R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5600001811981201R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7699999809265137R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5600001811981201R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7699999809265137R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8735424876213074R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.926459550857544R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox7)
        Me.Table1.Body.SetCellContent(0, 2, Me.TextBox9)
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox10)
        Me.Table1.Body.SetCellContent(0, 4, Me.TextBox8)
        Me.Table1.Body.SetCellContent(0, 6, Me.TextBox18)
        Me.Table1.Body.SetCellContent(0, 8, Me.TextBox24)
        Me.Table1.Body.SetCellContent(0, 10, Me.TextBox25)
        Me.Table1.Body.SetCellContent(0, 12, Me.TextBox32)
        Me.Table1.Body.SetCellContent(0, 14, Me.TextBox37)
        Me.Table1.Body.SetCellContent(0, 16, Me.TextBox42)
        Me.Table1.Body.SetCellContent(0, 18, Me.TextBox47)
        Me.Table1.Body.SetCellContent(0, 20, Me.TextBox52)
        Me.Table1.Body.SetCellContent(0, 22, Me.TextBox57)
        Me.Table1.Body.SetCellContent(0, 24, Me.TextBox62)
        Me.Table1.Body.SetCellContent(0, 26, Me.TextBox67)
        Me.Table1.Body.SetCellContent(0, 28, Me.TextBox72)
        Me.Table1.Body.SetCellContent(0, 30, Me.TextBox77)
        Me.Table1.Body.SetCellContent(0, 32, Me.TextBox82)
        Me.Table1.Body.SetCellContent(0, 3, Me.TextBox87)
        Me.Table1.Body.SetCellContent(0, 5, Me.TextBox15)
        Me.Table1.Body.SetCellContent(0, 7, Me.TextBox21)
        Me.Table1.Body.SetCellContent(0, 9, Me.TextBox27)
        Me.Table1.Body.SetCellContent(0, 11, Me.TextBox30)
        Me.Table1.Body.SetCellContent(0, 13, Me.TextBox35)
        Me.Table1.Body.SetCellContent(0, 15, Me.TextBox40)
        Me.Table1.Body.SetCellContent(0, 17, Me.TextBox45)
        Me.Table1.Body.SetCellContent(0, 19, Me.TextBox50)
        Me.Table1.Body.SetCellContent(0, 21, Me.TextBox55)
        Me.Table1.Body.SetCellContent(0, 23, Me.TextBox60)
        Me.Table1.Body.SetCellContent(0, 25, Me.TextBox65)
        Me.Table1.Body.SetCellContent(0, 27, Me.TextBox64)
        Me.Table1.Body.SetCellContent(0, 29, Me.TextBox75)
        Me.Table1.Body.SetCellContent(0, 31, Me.TextBox80)
        Me.Table1.Body.SetCellContent(0, 33, Me.TextBox85)
        TableGroup1.ReportItem = Me.TextBox11
        TableGroup2.ReportItem = Me.TextBox172
        TableGroup4.Name = "Group3"
        TableGroup4.ReportItem = Me.TextBox6
        TableGroup5.Name = "Group5"
        TableGroup5.ReportItem = Me.TextBox14
        TableGroup3.ChildGroups.Add(TableGroup4)
        TableGroup3.ChildGroups.Add(TableGroup5)
        TableGroup3.ReportItem = Me.txtDisc1
        TableGroup7.Name = "Group7"
        TableGroup7.ReportItem = Me.TextBox4
        TableGroup8.Name = "Group9"
        TableGroup8.ReportItem = Me.TextBox20
        TableGroup6.ChildGroups.Add(TableGroup7)
        TableGroup6.ChildGroups.Add(TableGroup8)
        TableGroup6.Name = "Group6"
        TableGroup6.ReportItem = Me.txtDisc2
        TableGroup10.Name = "Group11"
        TableGroup10.ReportItem = Me.TextBox5
        TableGroup11.Name = "Group13"
        TableGroup11.ReportItem = Me.TextBox81
        TableGroup9.ChildGroups.Add(TableGroup10)
        TableGroup9.ChildGroups.Add(TableGroup11)
        TableGroup9.Name = "Group10"
        TableGroup9.ReportItem = Me.txtDisc3
        TableGroup13.Name = "Group8"
        TableGroup13.ReportItem = Me.TextBox17
        TableGroup14.Name = "Group14"
        TableGroup14.ReportItem = Me.TextBox26
        TableGroup12.ChildGroups.Add(TableGroup13)
        TableGroup12.ChildGroups.Add(TableGroup14)
        TableGroup12.Name = "Group4"
        TableGroup12.ReportItem = Me.txtDisc4
        TableGroup16.Name = "Group15"
        TableGroup16.ReportItem = Me.TextBox19
        TableGroup17.Name = "Group17"
        TableGroup17.ReportItem = Me.TextBox29
        TableGroup15.ChildGroups.Add(TableGroup16)
        TableGroup15.ChildGroups.Add(TableGroup17)
        TableGroup15.Name = "Group12"
        TableGroup15.ReportItem = Me.txtDisc5
        TableGroup19.Name = "Group18"
        TableGroup19.ReportItem = Me.TextBox23
        TableGroup20.Name = "Group20"
        TableGroup20.ReportItem = Me.TextBox34
        TableGroup18.ChildGroups.Add(TableGroup19)
        TableGroup18.ChildGroups.Add(TableGroup20)
        TableGroup18.Name = "Group16"
        TableGroup18.ReportItem = Me.txtDisc6
        TableGroup22.Name = "Group21"
        TableGroup22.ReportItem = Me.TextBox31
        TableGroup23.Name = "Group23"
        TableGroup23.ReportItem = Me.TextBox39
        TableGroup21.ChildGroups.Add(TableGroup22)
        TableGroup21.ChildGroups.Add(TableGroup23)
        TableGroup21.Name = "Group19"
        TableGroup21.ReportItem = Me.txtDisc7
        TableGroup25.Name = "Group24"
        TableGroup25.ReportItem = Me.TextBox36
        TableGroup26.Name = "Group26"
        TableGroup26.ReportItem = Me.TextBox44
        TableGroup24.ChildGroups.Add(TableGroup25)
        TableGroup24.ChildGroups.Add(TableGroup26)
        TableGroup24.Name = "Group22"
        TableGroup24.ReportItem = Me.txtDisc8
        TableGroup28.Name = "Group27"
        TableGroup28.ReportItem = Me.TextBox41
        TableGroup29.Name = "Group29"
        TableGroup29.ReportItem = Me.TextBox49
        TableGroup27.ChildGroups.Add(TableGroup28)
        TableGroup27.ChildGroups.Add(TableGroup29)
        TableGroup27.Name = "Group25"
        TableGroup27.ReportItem = Me.txtDisc9
        TableGroup31.Name = "Group30"
        TableGroup31.ReportItem = Me.TextBox46
        TableGroup32.Name = "Group32"
        TableGroup32.ReportItem = Me.TextBox54
        TableGroup30.ChildGroups.Add(TableGroup31)
        TableGroup30.ChildGroups.Add(TableGroup32)
        TableGroup30.Name = "Group28"
        TableGroup30.ReportItem = Me.txtDisc10
        TableGroup34.Name = "Group33"
        TableGroup34.ReportItem = Me.TextBox51
        TableGroup35.Name = "Group35"
        TableGroup35.ReportItem = Me.TextBox59
        TableGroup33.ChildGroups.Add(TableGroup34)
        TableGroup33.ChildGroups.Add(TableGroup35)
        TableGroup33.Name = "Group31"
        TableGroup33.ReportItem = Me.txtDisc11
        TableGroup37.Name = "Group36"
        TableGroup37.ReportItem = Me.TextBox56
        TableGroup38.Name = "Group38"
        TableGroup38.ReportItem = Me.TextBox70
        TableGroup36.ChildGroups.Add(TableGroup37)
        TableGroup36.ChildGroups.Add(TableGroup38)
        TableGroup36.Name = "Group34"
        TableGroup36.ReportItem = Me.txtDisc12
        TableGroup40.Name = "Group39"
        TableGroup40.ReportItem = Me.TextBox61
        TableGroup41.Name = "Group41"
        TableGroup41.ReportItem = Me.TextBox69
        TableGroup39.ChildGroups.Add(TableGroup40)
        TableGroup39.ChildGroups.Add(TableGroup41)
        TableGroup39.Name = "Group37"
        TableGroup39.ReportItem = Me.txtDisc13
        TableGroup43.Name = "Group42"
        TableGroup43.ReportItem = Me.TextBox66
        TableGroup44.Name = "Group44"
        TableGroup44.ReportItem = Me.TextBox74
        TableGroup42.ChildGroups.Add(TableGroup43)
        TableGroup42.ChildGroups.Add(TableGroup44)
        TableGroup42.Name = "Group40"
        TableGroup42.ReportItem = Me.txtDisc14
        TableGroup46.Name = "Group45"
        TableGroup46.ReportItem = Me.TextBox71
        TableGroup47.Name = "Group47"
        TableGroup47.ReportItem = Me.TextBox79
        TableGroup45.ChildGroups.Add(TableGroup46)
        TableGroup45.ChildGroups.Add(TableGroup47)
        TableGroup45.Name = "Group43"
        TableGroup45.ReportItem = Me.txtDisc15
        TableGroup49.Name = "Group48"
        TableGroup49.ReportItem = Me.TextBox76
        TableGroup50.Name = "Group50"
        TableGroup50.ReportItem = Me.TextBox84
        TableGroup48.ChildGroups.Add(TableGroup49)
        TableGroup48.ChildGroups.Add(TableGroup50)
        TableGroup48.Name = "Group46"
        TableGroup48.ReportItem = Me.TextBox78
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
        Me.Table1.ColumnGroups.Add(TableGroup39)
        Me.Table1.ColumnGroups.Add(TableGroup42)
        Me.Table1.ColumnGroups.Add(TableGroup45)
        Me.Table1.ColumnGroups.Add(TableGroup48)
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox7, Me.TextBox9, Me.TextBox10, Me.TextBox8, Me.TextBox18, Me.TextBox24, Me.TextBox25, Me.TextBox32, Me.TextBox37, Me.TextBox42, Me.TextBox47, Me.TextBox52, Me.TextBox57, Me.TextBox62, Me.TextBox67, Me.TextBox72, Me.TextBox77, Me.TextBox82, Me.TextBox87, Me.TextBox15, Me.TextBox21, Me.TextBox27, Me.TextBox30, Me.TextBox35, Me.TextBox40, Me.TextBox45, Me.TextBox50, Me.TextBox55, Me.TextBox60, Me.TextBox65, Me.TextBox64, Me.TextBox75, Me.TextBox80, Me.TextBox85, Me.TextBox11, Me.TextBox172, Me.txtDisc1, Me.TextBox6, Me.TextBox14, Me.txtDisc2, Me.TextBox4, Me.TextBox20, Me.txtDisc3, Me.TextBox5, Me.TextBox81, Me.txtDisc4, Me.TextBox17, Me.TextBox26, Me.txtDisc5, Me.TextBox19, Me.TextBox29, Me.txtDisc6, Me.TextBox23, Me.TextBox34, Me.txtDisc7, Me.TextBox31, Me.TextBox39, Me.txtDisc8, Me.TextBox36, Me.TextBox44, Me.txtDisc9, Me.TextBox41, Me.TextBox49, Me.txtDisc10, Me.TextBox46, Me.TextBox54, Me.txtDisc11, Me.TextBox51, Me.TextBox59, Me.txtDisc12, Me.TextBox56, Me.TextBox70, Me.txtDisc13, Me.TextBox61, Me.TextBox69, Me.txtDisc14, Me.TextBox66, Me.TextBox74, Me.txtDisc15, Me.TextBox71, Me.TextBox79, Me.TextBox78, Me.TextBox76, Me.TextBox84})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Table1.Name = "Table1"
        DetailGroup.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        DetailGroup.Name = "DetailGroup"
        Me.Table1.RowGroups.Add(DetailGroup)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.665002822875977R), Telerik.Reporting.Drawing.Unit.Cm(1.5999996662139893R))
    End Sub
End Class
End Namespace

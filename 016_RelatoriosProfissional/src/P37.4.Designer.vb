Partial Class P37
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart4()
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
        Dim TableGroup51 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup52 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup53 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup54 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup55 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup56 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup57 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup58 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup59 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup60 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup61 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup62 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup63 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup64 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup65 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup66 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup67 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup68 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEscola.Value = ""
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3968749940395355R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(1.4500000476837158R))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'txtNomeCursoAnoInicioFim
        '
        Me.txtNomeCursoAnoInicioFim.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.490208148956299R))
        Me.txtNomeCursoAnoInicioFim.Name = "txtNomeCursoAnoInicioFim"
        Me.txtNomeCursoAnoInicioFim.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(39.999900817871094R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtNomeCursoAnoInicioFim.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeCursoAnoInicioFim.Style.Font.Bold = False
        Me.txtNomeCursoAnoInicioFim.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.txtNomeCursoAnoInicioFim.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeCursoAnoInicioFim.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeCursoAnoInicioFim.Value = ""
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.2839584350585938R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(40R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.Shape2.Style.BorderColor.[Default] = System.Drawing.Color.Blue
        Me.Shape2.Style.Color = System.Drawing.Color.Navy
        Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1R)
        '
        'txtTitulo
        '
        Me.txtTitulo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.000199794769287R), Telerik.Reporting.Drawing.Unit.Cm(3.8000001907348633R))
        Me.txtTitulo.Name = "txtTitulo"
        Me.txtTitulo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(25.987730026245117R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R))
        Me.txtTitulo.Style.Color = System.Drawing.Color.Gray
        Me.txtTitulo.Style.Font.Bold = True
        Me.txtTitulo.Style.Font.Name = "Tahoma"
        Me.txtTitulo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.txtTitulo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitulo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitulo.TextWrap = True
        Me.txtTitulo.Value = ""
        '
        'txtAnoLetivo
        '
        Me.txtAnoLetivo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.8000001907348633R))
        Me.txtAnoLetivo.Name = "txtAnoLetivo"
        Me.txtAnoLetivo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R))
        Me.txtAnoLetivo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.txtAnoLetivo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAnoLetivo.Value = ""
        '
        'pbLogoMinEducacao
        '
        Me.pbLogoMinEducacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.02895736694336R), Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R))
        Me.pbLogoMinEducacao.Name = "pbLogoMinEducacao"
        Me.pbLogoMinEducacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.619999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.6299999952316284R))
        Me.pbLogoMinEducacao.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoSoMinTrabalho
        '
        Me.pbLogoSoMinTrabalho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.309165954589844R), Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R))
        Me.pbLogoSoMinTrabalho.Name = "pbLogoSoMinTrabalho"
        Me.pbLogoSoMinTrabalho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.619999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.6299999952316284R))
        Me.pbLogoSoMinTrabalho.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoSoMinEducacao
        '
        Me.pbLogoSoMinEducacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.309165954589844R), Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R))
        Me.pbLogoSoMinEducacao.Name = "pbLogoSoMinEducacao"
        Me.pbLogoSoMinEducacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.619999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.6299999952316284R))
        Me.pbLogoSoMinEducacao.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoMinTrabalho
        '
        Me.pbLogoMinTrabalho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.35124969482422R), Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R))
        Me.pbLogoMinTrabalho.Name = "pbLogoMinTrabalho"
        Me.pbLogoMinTrabalho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.619999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.6299999952316284R))
        Me.pbLogoMinTrabalho.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'txtNomeTurma
        '
        Me.txtNomeTurma.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(32.98813247680664R), Telerik.Reporting.Drawing.Unit.Cm(3.8000001907348633R))
        Me.txtNomeTurma.Name = "txtNomeTurma"
        Me.txtNomeTurma.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7R), Telerik.Reporting.Drawing.Unit.Cm(0.600000262260437R))
        Me.txtNomeTurma.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.txtNomeTurma.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtNomeTurma.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeTurma.Value = ""
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(2.452578067779541R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1})
        Me.detail.Name = "detail"
        Me.detail.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.detail.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'Table1
        '
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.ListaDados"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(5.130000114440918R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5999999046325684R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5999999046325684R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5999999046325684R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5999999046325684R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5999999046325684R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5999999046325684R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5999999046325684R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5999999046325684R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5999999046325684R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5999999046325684R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.858888030052185R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.6116593480110168R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox2)
        Me.Table1.Body.SetCellContent(0, 2, Me.TextBox6)
        Me.Table1.Body.SetCellContent(0, 56, Me.TextBox139)
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox9)
        Me.Table1.Body.SetCellContent(0, 6, Me.TextBox393)
        Me.Table1.Body.SetCellContent(0, 11, Me.TextBox18)
        Me.Table1.Body.SetCellContent(0, 16, Me.TextBox30)
        Me.Table1.Body.SetCellContent(0, 21, Me.TextBox31)
        Me.Table1.Body.SetCellContent(0, 26, Me.TextBox40)
        Me.Table1.Body.SetCellContent(0, 31, Me.TextBox49)
        Me.Table1.Body.SetCellContent(0, 36, Me.TextBox58)
        Me.Table1.Body.SetCellContent(0, 41, Me.TextBox67)
        Me.Table1.Body.SetCellContent(0, 46, Me.TextBox76)
        Me.Table1.Body.SetCellContent(0, 7, Me.TextBox130)
        Me.Table1.Body.SetCellContent(0, 12, Me.TextBox21)
        Me.Table1.Body.SetCellContent(0, 17, Me.TextBox13)
        Me.Table1.Body.SetCellContent(0, 22, Me.TextBox36)
        Me.Table1.Body.SetCellContent(0, 27, Me.TextBox45)
        Me.Table1.Body.SetCellContent(0, 32, Me.TextBox54)
        Me.Table1.Body.SetCellContent(0, 37, Me.TextBox63)
        Me.Table1.Body.SetCellContent(0, 42, Me.TextBox72)
        Me.Table1.Body.SetCellContent(0, 47, Me.TextBox81)
        Me.Table1.Body.SetCellContent(0, 3, Me.TextBox135)
        Me.Table1.Body.SetCellContent(0, 8, Me.TextBox12)
        Me.Table1.Body.SetCellContent(0, 13, Me.TextBox24)
        Me.Table1.Body.SetCellContent(0, 23, Me.TextBox25)
        Me.Table1.Body.SetCellContent(0, 28, Me.TextBox48)
        Me.Table1.Body.SetCellContent(0, 33, Me.TextBox57)
        Me.Table1.Body.SetCellContent(0, 38, Me.TextBox66)
        Me.Table1.Body.SetCellContent(0, 43, Me.TextBox75)
        Me.Table1.Body.SetCellContent(0, 48, Me.TextBox84)
        Me.Table1.Body.SetCellContent(0, 18, Me.TextBox138)
        Me.Table1.Body.SetCellContent(0, 5, Me.TextBox39)
        Me.Table1.Body.SetCellContent(0, 10, Me.TextBox60)
        Me.Table1.Body.SetCellContent(0, 15, Me.TextBox15)
        Me.Table1.Body.SetCellContent(0, 20, Me.TextBox27)
        Me.Table1.Body.SetCellContent(0, 25, Me.TextBox33)
        Me.Table1.Body.SetCellContent(0, 30, Me.TextBox42)
        Me.Table1.Body.SetCellContent(0, 35, Me.TextBox51)
        Me.Table1.Body.SetCellContent(0, 40, Me.TextBox69)
        Me.Table1.Body.SetCellContent(0, 45, Me.TextBox78)
        Me.Table1.Body.SetCellContent(0, 50, Me.TextBox87)
        Me.Table1.Body.SetCellContent(0, 51, Me.TextBox273)
        Me.Table1.Body.SetCellContent(0, 52, Me.TextBox274)
        Me.Table1.Body.SetCellContent(0, 53, Me.TextBox275)
        Me.Table1.Body.SetCellContent(0, 55, Me.TextBox307)
        Me.Table1.Body.SetCellContent(1, 56, Me.TextBox385)
        Me.Table1.Body.SetCellContent(1, 0, Me.TextBox386)
        Me.Table1.Body.SetCellContent(1, 1, Me.TextBox384)
        Me.Table1.Body.SetCellContent(1, 2, Me.TextBox128)
        Me.Table1.Body.SetCellContent(1, 3, Me.TextBox129)
        Me.Table1.Body.SetCellContent(1, 5, Me.TextBox131)
        Me.Table1.Body.SetCellContent(1, 6, Me.TextBox132)
        Me.Table1.Body.SetCellContent(1, 7, Me.TextBox314)
        Me.Table1.Body.SetCellContent(1, 8, Me.TextBox315)
        Me.Table1.Body.SetCellContent(1, 10, Me.TextBox316)
        Me.Table1.Body.SetCellContent(1, 11, Me.TextBox317)
        Me.Table1.Body.SetCellContent(1, 12, Me.TextBox319)
        Me.Table1.Body.SetCellContent(1, 13, Me.TextBox320)
        Me.Table1.Body.SetCellContent(1, 15, Me.TextBox321)
        Me.Table1.Body.SetCellContent(1, 16, Me.TextBox322)
        Me.Table1.Body.SetCellContent(1, 17, Me.TextBox324)
        Me.Table1.Body.SetCellContent(1, 18, Me.TextBox325)
        Me.Table1.Body.SetCellContent(1, 20, Me.TextBox326)
        Me.Table1.Body.SetCellContent(1, 21, Me.TextBox327)
        Me.Table1.Body.SetCellContent(1, 22, Me.TextBox329)
        Me.Table1.Body.SetCellContent(1, 23, Me.TextBox330)
        Me.Table1.Body.SetCellContent(1, 25, Me.TextBox331)
        Me.Table1.Body.SetCellContent(1, 26, Me.TextBox332)
        Me.Table1.Body.SetCellContent(1, 27, Me.TextBox334)
        Me.Table1.Body.SetCellContent(1, 28, Me.TextBox335)
        Me.Table1.Body.SetCellContent(1, 30, Me.TextBox336)
        Me.Table1.Body.SetCellContent(1, 31, Me.TextBox337)
        Me.Table1.Body.SetCellContent(1, 32, Me.TextBox339)
        Me.Table1.Body.SetCellContent(1, 33, Me.TextBox340)
        Me.Table1.Body.SetCellContent(1, 35, Me.TextBox341)
        Me.Table1.Body.SetCellContent(1, 36, Me.TextBox342)
        Me.Table1.Body.SetCellContent(1, 37, Me.TextBox344)
        Me.Table1.Body.SetCellContent(1, 38, Me.TextBox345)
        Me.Table1.Body.SetCellContent(1, 40, Me.TextBox346)
        Me.Table1.Body.SetCellContent(1, 41, Me.TextBox347)
        Me.Table1.Body.SetCellContent(1, 42, Me.TextBox349)
        Me.Table1.Body.SetCellContent(1, 43, Me.TextBox350)
        Me.Table1.Body.SetCellContent(1, 45, Me.TextBox351)
        Me.Table1.Body.SetCellContent(1, 46, Me.TextBox352)
        Me.Table1.Body.SetCellContent(1, 47, Me.TextBox354)
        Me.Table1.Body.SetCellContent(1, 48, Me.TextBox355)
        Me.Table1.Body.SetCellContent(1, 50, Me.TextBox356)
        Me.Table1.Body.SetCellContent(1, 51, Me.TextBox377)
        Me.Table1.Body.SetCellContent(1, 52, Me.TextBox380)
        Me.Table1.Body.SetCellContent(1, 53, Me.TextBox381)
        Me.Table1.Body.SetCellContent(1, 55, Me.TextBox382)
        Me.Table1.Body.SetCellContent(0, 4, Me.TextBox125)
        Me.Table1.Body.SetCellContent(0, 9, Me.TextBox276)
        Me.Table1.Body.SetCellContent(0, 14, Me.TextBox280)
        Me.Table1.Body.SetCellContent(0, 19, Me.TextBox291)
        Me.Table1.Body.SetCellContent(0, 24, Me.TextBox292)
        Me.Table1.Body.SetCellContent(0, 29, Me.TextBox277)
        Me.Table1.Body.SetCellContent(0, 34, Me.TextBox281)
        Me.Table1.Body.SetCellContent(0, 39, Me.TextBox293)
        Me.Table1.Body.SetCellContent(0, 44, Me.TextBox294)
        Me.Table1.Body.SetCellContent(0, 49, Me.TextBox295)
        Me.Table1.Body.SetCellContent(1, 4, Me.TextBox126)
        Me.Table1.Body.SetCellContent(1, 9, Me.TextBox299)
        Me.Table1.Body.SetCellContent(1, 14, Me.TextBox300)
        Me.Table1.Body.SetCellContent(1, 19, Me.TextBox301)
        Me.Table1.Body.SetCellContent(1, 24, Me.TextBox302)
        Me.Table1.Body.SetCellContent(1, 29, Me.TextBox303)
        Me.Table1.Body.SetCellContent(1, 34, Me.TextBox304)
        Me.Table1.Body.SetCellContent(1, 39, Me.TextBox305)
        Me.Table1.Body.SetCellContent(1, 44, Me.TextBox306)
        Me.Table1.Body.SetCellContent(1, 49, Me.TextBox308)
        Me.Table1.Body.SetCellContent(0, 54, Me.TextBox328)
        Me.Table1.Body.SetCellContent(1, 54, Me.TextBox318)
        TableGroup1.Name = "tableGroup"
        TableGroup1.ReportItem = Me.TextBox7
        TableGroup3.Name = "group1"
        TableGroup3.ReportItem = Me.TextBox3
        TableGroup4.Name = "group2"
        TableGroup4.ReportItem = Me.TextBox118
        TableGroup5.Name = "group4"
        TableGroup5.ReportItem = Me.TextBox127
        TableGroup6.Name = "group74"
        TableGroup6.ReportItem = Me.TextBox283
        TableGroup7.Name = "group6"
        TableGroup7.ReportItem = Me.TextBox134
        TableGroup2.ChildGroups.Add(TableGroup3)
        TableGroup2.ChildGroups.Add(TableGroup4)
        TableGroup2.ChildGroups.Add(TableGroup5)
        TableGroup2.ChildGroups.Add(TableGroup6)
        TableGroup2.ChildGroups.Add(TableGroup7)
        TableGroup2.Name = "tableGroup1"
        TableGroup2.ReportItem = Me.txtDisc1
        TableGroup9.Name = "group8"
        TableGroup9.ReportItem = Me.TextBox1
        TableGroup10.Name = "group10"
        TableGroup10.ReportItem = Me.TextBox5
        TableGroup11.Name = "group12"
        TableGroup11.ReportItem = Me.TextBox11
        TableGroup12.Name = "group76"
        TableGroup12.ReportItem = Me.TextBox278
        TableGroup13.Name = "group14"
        TableGroup13.ReportItem = Me.TextBox14
        TableGroup8.ChildGroups.Add(TableGroup9)
        TableGroup8.ChildGroups.Add(TableGroup10)
        TableGroup8.ChildGroups.Add(TableGroup11)
        TableGroup8.ChildGroups.Add(TableGroup12)
        TableGroup8.ChildGroups.Add(TableGroup13)
        TableGroup8.Name = "group7"
        TableGroup8.ReportItem = Me.txtDisc2
        TableGroup15.Name = "group16"
        TableGroup15.ReportItem = Me.TextBox8
        TableGroup16.Name = "group5"
        TableGroup16.ReportItem = Me.TextBox20
        TableGroup17.Name = "group11"
        TableGroup17.ReportItem = Me.TextBox23
        TableGroup18.Name = "group78"
        TableGroup18.ReportItem = Me.TextBox189
        TableGroup19.Name = "group17"
        TableGroup19.ReportItem = Me.TextBox26
        TableGroup14.ChildGroups.Add(TableGroup15)
        TableGroup14.ChildGroups.Add(TableGroup16)
        TableGroup14.ChildGroups.Add(TableGroup17)
        TableGroup14.ChildGroups.Add(TableGroup18)
        TableGroup14.ChildGroups.Add(TableGroup19)
        TableGroup14.Name = "group15"
        TableGroup14.ReportItem = Me.txtDisc3
        TableGroup21.Name = "group9"
        TableGroup21.ReportItem = Me.TextBox17
        TableGroup22.Name = "group18"
        TableGroup22.ReportItem = Me.TextBox10
        TableGroup23.Name = "group20"
        TableGroup23.ReportItem = Me.TextBox22
        TableGroup24.Name = "group79"
        TableGroup24.ReportItem = Me.TextBox282
        TableGroup25.Name = "group22"
        TableGroup25.ReportItem = Me.TextBox32
        TableGroup20.ChildGroups.Add(TableGroup21)
        TableGroup20.ChildGroups.Add(TableGroup22)
        TableGroup20.ChildGroups.Add(TableGroup23)
        TableGroup20.ChildGroups.Add(TableGroup24)
        TableGroup20.ChildGroups.Add(TableGroup25)
        TableGroup20.Name = "group3"
        TableGroup20.ReportItem = Me.txtDisc4
        TableGroup27.Name = "group19"
        TableGroup27.ReportItem = Me.TextBox19
        TableGroup28.Name = "group23"
        TableGroup28.ReportItem = Me.TextBox35
        TableGroup29.Name = "group25"
        TableGroup29.ReportItem = Me.TextBox38
        TableGroup30.Name = "group"
        TableGroup30.ReportItem = Me.TextBox284
        TableGroup31.Name = "group27"
        TableGroup31.ReportItem = Me.TextBox41
        TableGroup26.ChildGroups.Add(TableGroup27)
        TableGroup26.ChildGroups.Add(TableGroup28)
        TableGroup26.ChildGroups.Add(TableGroup29)
        TableGroup26.ChildGroups.Add(TableGroup30)
        TableGroup26.ChildGroups.Add(TableGroup31)
        TableGroup26.Name = "group13"
        TableGroup26.ReportItem = Me.txtDisc5
        TableGroup33.Name = "group24"
        TableGroup33.ReportItem = Me.TextBox29
        TableGroup34.Name = "group28"
        TableGroup34.ReportItem = Me.TextBox44
        TableGroup35.Name = "group30"
        TableGroup35.ReportItem = Me.TextBox47
        TableGroup36.Name = "group80"
        TableGroup36.ReportItem = Me.TextBox197
        TableGroup37.Name = "group32"
        TableGroup37.ReportItem = Me.TextBox50
        TableGroup32.ChildGroups.Add(TableGroup33)
        TableGroup32.ChildGroups.Add(TableGroup34)
        TableGroup32.ChildGroups.Add(TableGroup35)
        TableGroup32.ChildGroups.Add(TableGroup36)
        TableGroup32.ChildGroups.Add(TableGroup37)
        TableGroup32.Name = "group21"
        TableGroup32.ReportItem = Me.txtDisc6
        TableGroup39.Name = "group29"
        TableGroup39.ReportItem = Me.TextBox37
        TableGroup40.Name = "group33"
        TableGroup40.ReportItem = Me.TextBox53
        TableGroup41.Name = "group35"
        TableGroup41.ReportItem = Me.TextBox56
        TableGroup42.Name = "group81"
        TableGroup42.ReportItem = Me.TextBox279
        TableGroup43.Name = "group37"
        TableGroup43.ReportItem = Me.TextBox59
        TableGroup38.ChildGroups.Add(TableGroup39)
        TableGroup38.ChildGroups.Add(TableGroup40)
        TableGroup38.ChildGroups.Add(TableGroup41)
        TableGroup38.ChildGroups.Add(TableGroup42)
        TableGroup38.ChildGroups.Add(TableGroup43)
        TableGroup38.Name = "group26"
        TableGroup38.ReportItem = Me.txtDisc7
        TableGroup45.Name = "group34"
        TableGroup45.ReportItem = Me.TextBox46
        TableGroup46.Name = "group38"
        TableGroup46.ReportItem = Me.TextBox62
        TableGroup47.Name = "group40"
        TableGroup47.ReportItem = Me.TextBox65
        TableGroup48.Name = "group82"
        TableGroup48.ReportItem = Me.TextBox285
        TableGroup49.Name = "group42"
        TableGroup49.ReportItem = Me.TextBox68
        TableGroup44.ChildGroups.Add(TableGroup45)
        TableGroup44.ChildGroups.Add(TableGroup46)
        TableGroup44.ChildGroups.Add(TableGroup47)
        TableGroup44.ChildGroups.Add(TableGroup48)
        TableGroup44.ChildGroups.Add(TableGroup49)
        TableGroup44.Name = "group31"
        TableGroup44.ReportItem = Me.txtDisc8
        TableGroup51.Name = "group39"
        TableGroup51.ReportItem = Me.TextBox55
        TableGroup52.Name = "group43"
        TableGroup52.ReportItem = Me.TextBox71
        TableGroup53.Name = "group45"
        TableGroup53.ReportItem = Me.TextBox74
        TableGroup54.Name = "group83"
        TableGroup54.ReportItem = Me.TextBox286
        TableGroup55.Name = "group47"
        TableGroup55.ReportItem = Me.TextBox77
        TableGroup50.ChildGroups.Add(TableGroup51)
        TableGroup50.ChildGroups.Add(TableGroup52)
        TableGroup50.ChildGroups.Add(TableGroup53)
        TableGroup50.ChildGroups.Add(TableGroup54)
        TableGroup50.ChildGroups.Add(TableGroup55)
        TableGroup50.Name = "group36"
        TableGroup50.ReportItem = Me.txtDisc9
        TableGroup57.Name = "group44"
        TableGroup57.ReportItem = Me.TextBox64
        TableGroup58.Name = "group48"
        TableGroup58.ReportItem = Me.TextBox80
        TableGroup59.Name = "group50"
        TableGroup59.ReportItem = Me.TextBox83
        TableGroup60.Name = "group84"
        TableGroup60.ReportItem = Me.TextBox287
        TableGroup61.Name = "group52"
        TableGroup61.ReportItem = Me.TextBox86
        TableGroup56.ChildGroups.Add(TableGroup57)
        TableGroup56.ChildGroups.Add(TableGroup58)
        TableGroup56.ChildGroups.Add(TableGroup59)
        TableGroup56.ChildGroups.Add(TableGroup60)
        TableGroup56.ChildGroups.Add(TableGroup61)
        TableGroup56.Name = "group41"
        TableGroup56.ReportItem = Me.txtDisc10
        TableGroup63.Name = "group160"
        TableGroup63.ReportItem = Me.TextBox141
        TableGroup64.Name = "group162"
        TableGroup64.ReportItem = Me.TextBox269
        TableGroup65.Name = "group164"
        TableGroup65.ReportItem = Me.TextBox270
        TableGroup66.Name = "group90"
        TableGroup66.ReportItem = Me.TextBox313
        TableGroup67.Name = "group166"
        TableGroup67.ReportItem = Me.TextBox271
        TableGroup62.ChildGroups.Add(TableGroup63)
        TableGroup62.ChildGroups.Add(TableGroup64)
        TableGroup62.ChildGroups.Add(TableGroup65)
        TableGroup62.ChildGroups.Add(TableGroup66)
        TableGroup62.ChildGroups.Add(TableGroup67)
        TableGroup62.Name = "group159"
        TableGroup62.ReportItem = Me.TextBox272
        TableGroup68.Name = "group71"
        TableGroup68.ReportItem = Me.TextBox133
        Me.Table1.ColumnGroups.Add(TableGroup1)
        Me.Table1.ColumnGroups.Add(TableGroup2)
        Me.Table1.ColumnGroups.Add(TableGroup8)
        Me.Table1.ColumnGroups.Add(TableGroup14)
        Me.Table1.ColumnGroups.Add(TableGroup20)
        Me.Table1.ColumnGroups.Add(TableGroup26)
        Me.Table1.ColumnGroups.Add(TableGroup32)
        Me.Table1.ColumnGroups.Add(TableGroup38)
        Me.Table1.ColumnGroups.Add(TableGroup44)
        Me.Table1.ColumnGroups.Add(TableGroup50)
        Me.Table1.ColumnGroups.Add(TableGroup56)
        Me.Table1.ColumnGroups.Add(TableGroup62)
        Me.Table1.ColumnGroups.Add(TableGroup68)
        Me.Table1.ColumnHeadersPrintOnEveryPage = True
    End Sub

End Class

Namespace Relatorios.Alunos
Partial Class EB152_ComAverbamento
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart5()
        Dim formattingRule13 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule14 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule15 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule16 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule17 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule18 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule21 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule3 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule4 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule5 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule6 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule7 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule8 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule9 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule11 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule12 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Me.txtNota30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(27.15040397644043R), Telerik.Reporting.Drawing.Unit.Cm(1.0003010034561157R))
        Me.txtNota30.Name = "txtNota30"
        Me.txtNota30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7499995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtNota30.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtNota30.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtNota30.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNota30.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota30.Style.Color = System.Drawing.Color.Black
        Me.txtNota30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNota30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota30.Value = ""
        Me.txtNota29.CanGrow = False
        Me.txtNota29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(26.400598526000977R), Telerik.Reporting.Drawing.Unit.Cm(1.0003010034561157R))
        Me.txtNota29.Name = "txtNota29"
        Me.txtNota29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.749599039554596R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtNota29.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtNota29.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtNota29.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNota29.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota29.Style.Color = System.Drawing.Color.Black
        Me.txtNota29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNota29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota29.Value = ""
        Me.txtNota25.CanGrow = False
        Me.txtNota25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.400999069213867R), Telerik.Reporting.Drawing.Unit.Cm(1.0003010034561157R))
        Me.txtNota25.Name = "txtNota25"
        Me.txtNota25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7496059536933899R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtNota25.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtNota25.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtNota25.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNota25.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota25.Style.Color = System.Drawing.Color.Black
        Me.txtNota25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNota25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota25.Value = ""
        Me.txtNota26.CanGrow = False
        Me.txtNota26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.150794982910156R), Telerik.Reporting.Drawing.Unit.Cm(1.0003010034561157R))
        Me.txtNota26.Name = "txtNota26"
        Me.txtNota26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7496059536933899R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtNota26.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtNota26.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtNota26.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNota26.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota26.Style.Color = System.Drawing.Color.Black
        Me.txtNota26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNota26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota26.Value = ""
        Me.txtNota24.CanGrow = False
        Me.txtNota24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.650800704956055R), Telerik.Reporting.Drawing.Unit.Cm(1.0003010034561157R))
        Me.txtNota24.Name = "txtNota24"
        Me.txtNota24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7496038675308228R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtNota24.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtNota24.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtNota24.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNota24.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota24.Style.Color = System.Drawing.Color.Black
        Me.txtNota24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNota24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota24.Value = ""
        Me.HtmlTextBoxNotasFaltas.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.000300645828247R))
        Me.HtmlTextBoxNotasFaltas.Name = "HtmlTextBoxNotasFaltas"
        Me.HtmlTextBoxNotasFaltas.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.700000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4996989667415619R))
        Me.HtmlTextBoxNotasFaltas.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.HtmlTextBoxNotasFaltas.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.HtmlTextBoxNotasFaltas.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.HtmlTextBoxNotasFaltas.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.HtmlTextBoxNotasFaltas.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.HtmlTextBoxNotasFaltas.Value = "Nota | <span style=""color: #ff0000"">Faltas</span>"
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(5.0R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTituloReport, Me.txtNomeEscola, Me.pbLogoCentral, Me.pbLogoDireita, Me.pbLogoEsquerda, Me.Shape2, Me.Shape1, Me.txtAnoLetivoPeriodo, Me.txtEscola, Me.TextBox6, Me.TextBox14, Me.TextBox13, Me.txtTurma})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        Me.txtTituloReport.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.300201416015625R), Telerik.Reporting.Drawing.Unit.Cm(3.200000047683716R))
        Me.txtTituloReport.Name = "txtTituloReport"
        Me.txtTituloReport.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(31.399700164794922R), Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R))
        Me.txtTituloReport.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.txtTituloReport.Style.Color = System.Drawing.Color.White
        Me.txtTituloReport.Style.Font.Bold = True
        Me.txtTituloReport.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTituloReport.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTituloReport.Value = "PAUTA DE AVALIAÇÃO PERIÓDICA"
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.1000001430511475R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(39.69990158081055R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEscola.Value = ""
        Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.299999237060547R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(1.5199999809265137R))
        Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(35.20000076293945R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.059999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.5199999809265137R))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.5199999809265137R))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(2.8000001907348633R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(39.69573974609375R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.Shape2.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape2.Style.Color = System.Drawing.Color.Silver
        Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(2.6677086353302R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(39.69573974609375R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape1.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Shape1.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape1.Style.Color = System.Drawing.Color.Navy
        Me.Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        Me.txtAnoLetivoPeriodo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(3.200000047683716R))
        Me.txtAnoLetivoPeriodo.Name = "txtAnoLetivoPeriodo"
        Me.txtAnoLetivoPeriodo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.30000114440918R), Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161R))
        Me.txtAnoLetivoPeriodo.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.txtAnoLetivoPeriodo.Style.Color = System.Drawing.Color.White
        Me.txtAnoLetivoPeriodo.Style.Font.Bold = True
        Me.txtAnoLetivoPeriodo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAnoLetivoPeriodo.Value = ""
        Me.txtEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.100200653076172R), Telerik.Reporting.Drawing.Unit.Cm(4.199999809265137R))
        Me.txtEscola.Name = "txtEscola"
        Me.txtEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20.199798583984375R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtEscola.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtEscola.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtEscola.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtEscola.Style.Color = System.Drawing.Color.Black
        Me.txtEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEscola.Value = ""
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.0R), Telerik.Reporting.Drawing.Unit.Cm(4.199999809265137R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox6.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox6.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox6.Style.Color = System.Drawing.Color.White
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "Escola"
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(33.700401306152344R), Telerik.Reporting.Drawing.Unit.Cm(4.2102861404418945R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1997995376586914R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox14.Value = "Afixada em:"
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(35.90039825439453R), Telerik.Reporting.Drawing.Unit.Cm(4.2102861404418945R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.495842695236206R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox13.Value = "_____/_____/_____"
        Me.txtTurma.CanGrow = False
        Me.txtTurma.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(4.199999809265137R))
        Me.txtTurma.Name = "txtTurma"
        Me.txtTurma.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.149599552154541R), Telerik.Reporting.Drawing.Unit.Cm(0.5102865695953369R))
        Me.txtTurma.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtTurma.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTurma.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTurma.Style.Color = System.Drawing.Color.Navy
        Me.txtTurma.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtTurma.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTurma.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTurma.Value = "..."
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5058332085609436R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox195, Me.TextBox199, Me.TextBox151, Me.TextBox152, Me.TextBox153, Me.TextBox154, Me.TextBox155, Me.TextBox156, Me.TextBox157, Me.TextBox158, Me.TextBox159, Me.TextBox160, Me.TextBox161, Me.TextBox162, Me.TextBox163, Me.TextBox164, Me.TextBox165, Me.TextBox166, Me.TextBox167, Me.TextBox168, Me.TextBox169, Me.TextBox170, Me.TextBox171, Me.TextBox172, Me.TextBox173, Me.TextBox174, Me.TextBox175, Me.TextBox176, Me.TextBox177, Me.TextBox178, Me.TextBox179, Me.TextBox180, Me.TextBox181, Me.TextBox182, Me.TextBox183, Me.TextBox184, Me.TextBox185, Me.TextBox186, Me.TextBox187, Me.TextBox188, Me.TextBox189, Me.TextBox190, Me.TextBox191})
        Me.detail.Name = "detail"
        Me.TextBox195.CanGrow = False
        formattingRule21.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule21.StopIfTrue = True
        formattingRule21.Style.Color = System.Drawing.Color.Navy
        formattingRule21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        formattingRule21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox195.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule21})
        Me.TextBox195.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox195.Name = "TextBox195"
        Me.TextBox195.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2999999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox195.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox195.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox195.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox195.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox195.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox195.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox195.Value = "= Fields.Data.NumProcesso"
        Me.TextBox199.CanGrow = False
        formattingRule9.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule9.StopIfTrue = True
        formattingRule9.Style.Color = System.Drawing.Color.Navy
        formattingRule9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        formattingRule9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox199.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule9})
        Me.TextBox199.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.300299882888794R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox199.Name = "TextBox199"
        Me.TextBox199.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.399700164794922R), Telerik.Reporting.Drawing.Unit.Cm(0.49990004301071167R))
        Me.TextBox199.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox199.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox199.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox199.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox199.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox199.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox199.Value = "= Fields.Data.Nome"
        Me.TextBox151.CanGrow = False
        formattingRule1.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule1.Style.Color = System.Drawing.Color.Navy
        formattingRule1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        formattingRule2.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota21 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule2.Style.Color = System.Drawing.Color.Red
        formattingRule2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox151.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1, formattingRule2})
        Me.TextBox151.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.40478515625R), Telerik.Reporting.Drawing.Unit.Cm(0.005832977127283812R))
        Me.TextBox151.Name = "TextBox151"
        Me.TextBox151.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7450284361839294R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox151.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox151.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox151.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox151.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox151.Style.Color = System.Drawing.Color.Black
        Me.TextBox151.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox151.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox151.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox151.Value = "= Fields.Data.Campo21"
        Me.TextBox152.CanGrow = False
        formattingRule3.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule3.Style.Color = System.Drawing.Color.Navy
        formattingRule3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        formattingRule4.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota23 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule4.Style.Color = System.Drawing.Color.Red
        formattingRule4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox152.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule3, formattingRule4})
        Me.TextBox152.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.900598526000977R), Telerik.Reporting.Drawing.Unit.Cm(0.005832977127283812R))
        Me.TextBox152.Name = "TextBox152"
        Me.TextBox152.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7529430389404297R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox152.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox152.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox152.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox152.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox152.Style.Color = System.Drawing.Color.Black
        Me.TextBox152.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox152.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox152.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox152.Value = "= Fields.Data.Campo23"
        Me.TextBox153.CanGrow = False
        formattingRule11.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule11.Style.Color = System.Drawing.Color.Navy
        formattingRule11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        formattingRule12.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota22 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule12.Style.Color = System.Drawing.Color.Red
        formattingRule12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox153.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule11, formattingRule12})
        Me.TextBox153.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.150402069091797R), Telerik.Reporting.Drawing.Unit.Cm(0.005832977127283812R))
        Me.TextBox153.Name = "TextBox153"
        Me.TextBox153.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7499991059303284R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox153.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox153.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox153.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox153.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox153.Style.Color = System.Drawing.Color.Black
        Me.TextBox153.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox153.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox153.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox153.Value = "= Fields.Data.Campo22"
        Me.TextBox154.CanGrow = False
        formattingRule13.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule13.Style.Color = System.Drawing.Color.Navy
        formattingRule13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        formattingRule14.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota26 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule14.Style.Color = System.Drawing.Color.Red
        formattingRule14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox154.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule13, formattingRule14})
        Me.TextBox154.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.150794982910156R), Telerik.Reporting.Drawing.Unit.Cm(0.005832977127283812R))
        Me.TextBox154.Name = "TextBox154"
        Me.TextBox154.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7496050596237183R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox154.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox154.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox154.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox154.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox154.Style.Color = System.Drawing.Color.Black
        Me.TextBox154.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox154.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox154.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox154.Value = "= Fields.Data.Campo26"
        Me.TextBox155.CanGrow = False
        formattingRule5.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule5.Style.Color = System.Drawing.Color.Navy
        formattingRule5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        formattingRule6.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota27 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule6.Style.Color = System.Drawing.Color.Red
        formattingRule6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox155.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5, formattingRule6})
        Me.TextBox155.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.903093338012695R), Telerik.Reporting.Drawing.Unit.Cm(0.005832977127283812R))
        Me.TextBox155.Name = "TextBox155"
        Me.TextBox155.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7471079230308533R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox155.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox155.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox155.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox155.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox155.Style.Color = System.Drawing.Color.Black
        Me.TextBox155.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox155.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox155.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox155.Value = "= Fields.Data.Campo27"
        Me.TextBox156.CanGrow = False
        formattingRule7.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule7.Style.Color = System.Drawing.Color.Navy
        formattingRule7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        formattingRule8.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota25 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule8.Style.Color = System.Drawing.Color.Red
        formattingRule8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox156.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule7, formattingRule8})
        Me.TextBox156.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.4009952545166R), Telerik.Reporting.Drawing.Unit.Cm(0.005832977127283812R))
        Me.TextBox156.Name = "TextBox156"
        Me.TextBox156.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7496050596237183R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox156.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox156.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox156.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox156.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox156.Style.Color = System.Drawing.Color.Black
        Me.TextBox156.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox156.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox156.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox156.Value = "= Fields.Data.Campo25"
        Me.TextBox157.CanGrow = False
        formattingRule15.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule15.Style.Color = System.Drawing.Color.Navy
        formattingRule15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        formattingRule16.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota24 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule16.Style.Color = System.Drawing.Color.Red
        formattingRule16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox157.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule15, formattingRule16})
        Me.TextBox157.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.65374183654785R), Telerik.Reporting.Drawing.Unit.Cm(0.005832977127283812R))
        Me.TextBox157.Name = "TextBox157"
        Me.TextBox157.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7466579079627991R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox157.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox157.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox157.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox157.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox157.Style.Color = System.Drawing.Color.Black
        Me.TextBox157.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox157.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox157.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox157.Value = "= Fields.Data.Campo24"
        Me.TextBox158.CanGrow = False
        formattingRule17.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule17.Style.Color = System.Drawing.Color.Navy
        formattingRule17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        formattingRule18.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota28 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule18.Style.Color = System.Drawing.Color.Red
        formattingRule18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox158.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule17, formattingRule18})
        Me.TextBox158.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.650402069091797R), Telerik.Reporting.Drawing.Unit.Cm(0.005832977127283812R))
        Me.TextBox158.Name = "TextBox158"
        Me.TextBox158.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7500007152557373R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))

    End Sub

End Class
End Namespace

Namespace Relatorios.Alunos
    Partial Class EB152
        Inherits Telerik.Reporting.Report

        ''' <summary>
        ''' Required method for telerik Reporting designer support - 
        ''' do not change using code editor.
        ''' </summary>
        Private Sub InitializeComponentPart5()
            Dim FormattingRule53 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
            Dim FormattingRule54 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
            Dim FormattingRule55 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
            Dim FormattingRule56 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
            Dim FormattingRule57 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
            Dim FormattingRule58 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
            Dim FormattingRule59 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
            Dim FormattingRule60 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
            '
            'txtNota44
            '
            Me.txtNota44.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.txtNota44.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtNota44.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtNota44.Value = ""
            '
            'txtNota41
            '
            Me.txtNota41.CanGrow = False
            Me.txtNota41.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(35.9000015258789R), Telerik.Reporting.Drawing.Unit.Cm(1.00030100345611R))
            Me.txtNota41.Name = "txtNota41"
            Me.txtNota41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.749999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.500000178813934R))
            Me.txtNota41.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.txtNota41.Style.BorderColor.Default = System.Drawing.Color.LightGray
            Me.txtNota41.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtNota41.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.txtNota41.Style.Color = System.Drawing.Color.Black
            Me.txtNota41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.txtNota41.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtNota41.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtNota41.Value = ""
            '
            'txtNota32
            '
            Me.txtNota32.CanGrow = False
            Me.txtNota32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(29.1012554168701R), Telerik.Reporting.Drawing.Unit.Cm(1.00030100345611R))
            Me.txtNota32.Name = "txtNota32"
            Me.txtNota32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.748948752880096R), Telerik.Reporting.Drawing.Unit.Cm(0.500000178813934R))
            Me.txtNota32.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.txtNota32.Style.BorderColor.Default = System.Drawing.Color.LightGray
            Me.txtNota32.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtNota32.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.txtNota32.Style.Color = System.Drawing.Color.Black
            Me.txtNota32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.txtNota32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtNota32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtNota32.Value = ""
            '
            'txtNota33
            '
            Me.txtNota33.CanGrow = False
            Me.txtNota33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(29.8510551452637R), Telerik.Reporting.Drawing.Unit.Cm(1.00030100345611R))
            Me.txtNota33.Name = "txtNota33"
            Me.txtNota33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.748948752880096R), Telerik.Reporting.Drawing.Unit.Cm(0.500000178813934R))
            Me.txtNota33.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.txtNota33.Style.BorderColor.Default = System.Drawing.Color.LightGray
            Me.txtNota33.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtNota33.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.txtNota33.Style.Color = System.Drawing.Color.Black
            Me.txtNota33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.txtNota33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtNota33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtNota33.Value = ""
            '
            'txtNota35
            '
            Me.txtNota35.CanGrow = False
            Me.txtNota35.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(31.3546009063721R), Telerik.Reporting.Drawing.Unit.Cm(1.00030100345611R))
            Me.txtNota35.Name = "txtNota35"
            Me.txtNota35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7452033162117R), Telerik.Reporting.Drawing.Unit.Cm(0.500000178813934R))
            Me.txtNota35.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.txtNota35.Style.BorderColor.Default = System.Drawing.Color.LightGray
            Me.txtNota35.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtNota35.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.txtNota35.Style.Color = System.Drawing.Color.Black
            Me.txtNota35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.txtNota35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtNota35.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtNota35.Value = ""
            '
            'txtNota34
            '
            Me.txtNota34.CanGrow = False
            Me.txtNota34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(30.6000003814697R), Telerik.Reporting.Drawing.Unit.Cm(1.00030100345611R))
            Me.txtNota34.Name = "txtNota34"
            Me.txtNota34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.754398465156555R), Telerik.Reporting.Drawing.Unit.Cm(0.500000178813934R))
            Me.txtNota34.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.txtNota34.Style.BorderColor.Default = System.Drawing.Color.LightGray
            Me.txtNota34.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtNota34.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.txtNota34.Style.Color = System.Drawing.Color.Black
            Me.txtNota34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.txtNota34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtNota34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtNota34.Value = ""
            '
            'txtNota36
            '
            Me.txtNota36.CanGrow = False
            Me.txtNota36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(32.1000022888184R), Telerik.Reporting.Drawing.Unit.Cm(1.00030100345611R))
            Me.txtNota36.Name = "txtNota36"
            Me.txtNota36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.749599039554596R), Telerik.Reporting.Drawing.Unit.Cm(0.500000178813934R))
            Me.txtNota36.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.txtNota36.Style.BorderColor.Default = System.Drawing.Color.LightGray
            Me.txtNota36.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtNota36.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.txtNota36.Style.Color = System.Drawing.Color.Black
            Me.txtNota36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.txtNota36.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtNota36.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtNota36.Value = ""
            '
            'txtNota31
            '
            Me.txtNota31.CanGrow = False
            Me.txtNota31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(28.3510570526123R), Telerik.Reporting.Drawing.Unit.Cm(1.00030100345611R))
            Me.txtNota31.Name = "txtNota31"
            Me.txtNota31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.748948752880096R), Telerik.Reporting.Drawing.Unit.Cm(0.500000178813934R))
            Me.txtNota31.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.txtNota31.Style.BorderColor.Default = System.Drawing.Color.LightGray
            Me.txtNota31.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtNota31.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.txtNota31.Style.Color = System.Drawing.Color.Black
            Me.txtNota31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.txtNota31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtNota31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtNota31.Value = ""
            '
            'txtNota27
            '
            Me.txtNota27.CanGrow = False
            Me.txtNota27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.3498001098633R), Telerik.Reporting.Drawing.Unit.Cm(1.00030100345611R))
            Me.txtNota27.Name = "txtNota27"
            Me.txtNota27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.750001132488251R), Telerik.Reporting.Drawing.Unit.Cm(0.500000178813934R))
            Me.txtNota27.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.txtNota27.Style.BorderColor.Default = System.Drawing.Color.LightGray
            Me.txtNota27.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtNota27.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.txtNota27.Style.Color = System.Drawing.Color.Black
            Me.txtNota27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.txtNota27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtNota27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtNota27.Value = ""
            '
            'txtNota28
            '
            Me.txtNota28.CanGrow = False
            Me.txtNota28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(26.1012554168701R), Telerik.Reporting.Drawing.Unit.Cm(1.00030100345611R))
            Me.txtNota28.Name = "txtNota28"
            Me.txtNota28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.748948752880096R), Telerik.Reporting.Drawing.Unit.Cm(0.500000178813934R))
            Me.txtNota28.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.txtNota28.Style.BorderColor.Default = System.Drawing.Color.LightGray
            Me.txtNota28.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtNota28.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.txtNota28.Style.Color = System.Drawing.Color.Black
            Me.txtNota28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.txtNota28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtNota28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtNota28.Value = ""
            '
            'txtNota30
            '
            Me.txtNota30.CanGrow = False
            Me.txtNota30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(27.6012573242188R), Telerik.Reporting.Drawing.Unit.Cm(1.00030100345611R))
            Me.txtNota30.Name = "txtNota30"
            Me.txtNota30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.748948752880096R), Telerik.Reporting.Drawing.Unit.Cm(0.500000178813934R))
            Me.txtNota30.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.txtNota30.Style.BorderColor.Default = System.Drawing.Color.LightGray
            Me.txtNota30.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtNota30.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.txtNota30.Style.Color = System.Drawing.Color.Black
            Me.txtNota30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.txtNota30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtNota30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtNota30.Value = ""
            '
            'txtNota29
            '
            Me.txtNota29.CanGrow = False
            Me.txtNota29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(26.8510513305664R), Telerik.Reporting.Drawing.Unit.Cm(1.00030100345611R))
            Me.txtNota29.Name = "txtNota29"
            Me.txtNota29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.748948752880096R), Telerik.Reporting.Drawing.Unit.Cm(0.500000178813934R))
            Me.txtNota29.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.txtNota29.Style.BorderColor.Default = System.Drawing.Color.LightGray
            Me.txtNota29.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtNota29.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.txtNota29.Style.Color = System.Drawing.Color.Black
            Me.txtNota29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.txtNota29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtNota29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtNota29.Value = ""
            '
            'txtNota25
            '
            Me.txtNota25.CanGrow = False
            Me.txtNota25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.8502025604248R), Telerik.Reporting.Drawing.Unit.Cm(1.00030100345611R))
            Me.txtNota25.Name = "txtNota25"
            Me.txtNota25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.749600648880005R), Telerik.Reporting.Drawing.Unit.Cm(0.500000178813934R))
            Me.txtNota25.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.txtNota25.Style.BorderColor.Default = System.Drawing.Color.LightGray
            Me.txtNota25.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtNota25.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.txtNota25.Style.Color = System.Drawing.Color.Black
            Me.txtNota25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.txtNota25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtNota25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtNota25.Value = ""
            '
            'txtNota26
            '
            Me.txtNota26.CanGrow = False
            Me.txtNota26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.5999984741211R), Telerik.Reporting.Drawing.Unit.Cm(1.00030100345611R))
            Me.txtNota26.Name = "txtNota26"
            Me.txtNota26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.749597430229187R), Telerik.Reporting.Drawing.Unit.Cm(0.500000178813934R))
            Me.txtNota26.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.txtNota26.Style.BorderColor.Default = System.Drawing.Color.LightGray
            Me.txtNota26.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtNota26.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.txtNota26.Style.Color = System.Drawing.Color.Black
            Me.txtNota26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.txtNota26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtNota26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtNota26.Value = ""
            '
            'txtNota24
            '
            Me.txtNota24.CanGrow = False
            Me.txtNota24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.100004196167R), Telerik.Reporting.Drawing.Unit.Cm(1.00030100345611R))
            Me.txtNota24.Name = "txtNota24"
            Me.txtNota24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.749997913837433R), Telerik.Reporting.Drawing.Unit.Cm(0.500000178813934R))
            Me.txtNota24.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.txtNota24.Style.BorderColor.Default = System.Drawing.Color.LightGray
            Me.txtNota24.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtNota24.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.txtNota24.Style.Color = System.Drawing.Color.Black
            Me.txtNota24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.txtNota24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtNota24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtNota24.Value = ""
            '
            'HtmlTextBoxNotasFaltas
            '
            Me.HtmlTextBoxNotasFaltas.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.00060188770294R))
            Me.HtmlTextBoxNotasFaltas.Name = "HtmlTextBoxNotasFaltas"
            Me.HtmlTextBoxNotasFaltas.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.14959907531738R), Telerik.Reporting.Drawing.Unit.Cm(0.499698966741562R))
            Me.HtmlTextBoxNotasFaltas.Style.BorderColor.Default = System.Drawing.Color.LightGray
            Me.HtmlTextBoxNotasFaltas.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.HtmlTextBoxNotasFaltas.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
            Me.HtmlTextBoxNotasFaltas.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.HtmlTextBoxNotasFaltas.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.HtmlTextBoxNotasFaltas.Value = "Nota | <span style=""color: #ff0000"">Faltas</span>"
            '
            'pageHeaderSection1
            '
            Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(5.0R)
            Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTituloReport, Me.txtNomeEscola, Me.pbLogoCentral, Me.pbLogoDireita, Me.pbLogoEsquerda, Me.Shape2, Me.Shape1, Me.txtAnoLetivoPeriodo, Me.txtEscola, Me.TextBox6, Me.TextBox14, Me.TextBox13, Me.txtTurma})
            Me.pageHeaderSection1.Name = "pageHeaderSection1"
            '
            'txtTituloReport
            '
            Me.txtTituloReport.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.2002010345459R), Telerik.Reporting.Drawing.Unit.Cm(3.20000004768372R))
            Me.txtTituloReport.Name = "txtTituloReport"
            Me.txtTituloReport.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(24.4997005462646R), Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R))
            Me.txtTituloReport.Style.BackgroundColor = System.Drawing.Color.Navy
            Me.txtTituloReport.Style.Color = System.Drawing.Color.White
            Me.txtTituloReport.Style.Font.Bold = True
            Me.txtTituloReport.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.txtTituloReport.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtTituloReport.Value = "PAUTA DE AVALIAÇÃO PERIÓDICA"
            '
            'txtNomeEscola
            '
            Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.10000014305115R))
            Me.txtNomeEscola.Name = "txtNomeEscola"
            Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(39.6999015808105R), Telerik.Reporting.Drawing.Unit.Cm(0.500000178813934R))
            Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
            Me.txtNomeEscola.Style.Font.Bold = True
            Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
            Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtNomeEscola.Value = ""
            '
            'pbLogoCentral
            '
            Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.2999992370605R), Telerik.Reporting.Drawing.Unit.Cm(0.400000005960464R))
            Me.pbLogoCentral.Name = "pbLogoCentral"
            Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.73000001907349R), Telerik.Reporting.Drawing.Unit.Cm(1.51999998092651R))
            Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
            '
            'pbLogoDireita
            '
            Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(35.2000007629395R), Telerik.Reporting.Drawing.Unit.Cm(0.400000005960464R))
            Me.pbLogoDireita.Name = "pbLogoDireita"
            Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.05999994277954R), Telerik.Reporting.Drawing.Unit.Cm(1.51999998092651R))
            Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
            '
            'pbLogoEsquerda
            '
            Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.400000005960464R), Telerik.Reporting.Drawing.Unit.Cm(0.400000005960464R))
            Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
            Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.80999994277954R), Telerik.Reporting.Drawing.Unit.Cm(1.51999998092651R))
            Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
            '
            'Shape2
            '
            Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.000100123084848747R), Telerik.Reporting.Drawing.Unit.Cm(2.80000019073486R))
            Me.Shape2.Name = "Shape2"
            Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
            Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(39.6957397460938R), Telerik.Reporting.Drawing.Unit.Cm(0.132291659712791R))
            Me.Shape2.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.Shape2.Style.BorderColor.Default = System.Drawing.Color.Blue
            Me.Shape2.Style.Color = System.Drawing.Color.Silver
            Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            '
            'Shape1
            '
            Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.000100123084848747R), Telerik.Reporting.Drawing.Unit.Cm(2.6677086353302R))
            Me.Shape1.Name = "Shape1"
            Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
            Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(39.6957397460938R), Telerik.Reporting.Drawing.Unit.Cm(0.132291659712791R))
            Me.Shape1.Style.BackgroundColor = System.Drawing.Color.Navy
            Me.Shape1.Style.BorderColor.Default = System.Drawing.Color.Blue
            Me.Shape1.Style.Color = System.Drawing.Color.Navy
            Me.Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.5R)
            '
            'txtAnoLetivoPeriodo
            '
            Me.txtAnoLetivoPeriodo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(3.20000004768372R))
            Me.txtAnoLetivoPeriodo.Name = "txtAnoLetivoPeriodo"
            Me.txtAnoLetivoPeriodo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(15.2000007629395R), Telerik.Reporting.Drawing.Unit.Cm(0.600000500679016R))
            Me.txtAnoLetivoPeriodo.Style.BackgroundColor = System.Drawing.Color.Navy
            Me.txtAnoLetivoPeriodo.Style.Color = System.Drawing.Color.White
            Me.txtAnoLetivoPeriodo.Style.Font.Bold = True
            Me.txtAnoLetivoPeriodo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtAnoLetivoPeriodo.Value = ""
            '
            'txtEscola
            '
            Me.txtEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.1002006530762R), Telerik.Reporting.Drawing.Unit.Cm(4.19999980926514R))
            Me.txtEscola.Name = "txtEscola"
            Me.txtEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20.1997985839844R), Telerik.Reporting.Drawing.Unit.Cm(0.500000178813934R))
            Me.txtEscola.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.txtEscola.Style.BorderColor.Default = System.Drawing.Color.LightGray
            Me.txtEscola.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtEscola.Style.Color = System.Drawing.Color.Black
            Me.txtEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
            Me.txtEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtEscola.Value = ""
            '
            'TextBox6
            '
            Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.0R), Telerik.Reporting.Drawing.Unit.Cm(4.19999980926514R))
            Me.TextBox6.Name = "TextBox6"
            Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.10000014305115R), Telerik.Reporting.Drawing.Unit.Cm(0.500000178813934R))
            Me.TextBox6.Style.BackgroundColor = System.Drawing.Color.Navy
            Me.TextBox6.Style.BorderColor.Default = System.Drawing.Color.LightGray
            Me.TextBox6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox6.Style.Color = System.Drawing.Color.White
            Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
            Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox6.Value = "Escola"
            '
            'TextBox14
            '
            Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(33.7004013061523R), Telerik.Reporting.Drawing.Unit.Cm(4.21028614044189R))
            Me.TextBox14.Name = "TextBox14"
            Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.19979953765869R), Telerik.Reporting.Drawing.Unit.Cm(0.500000178813934R))
            Me.TextBox14.Value = "Afixado em:"
            '
            'TextBox13
            '
            Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(35.9003982543945R), Telerik.Reporting.Drawing.Unit.Cm(4.21028614044189R))
            Me.TextBox13.Name = "TextBox13"
            Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.49584269523621R), Telerik.Reporting.Drawing.Unit.Cm(0.500000178813934R))
            Me.TextBox13.Value = "_____/_____/_____"
            '
            'txtTurma
            '
            Me.txtTurma.CanGrow = False
            Me.txtTurma.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(4.19999980926514R))
            Me.txtTurma.Name = "txtTurma"
            Me.txtTurma.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.14959955215454R), Telerik.Reporting.Drawing.Unit.Cm(0.510286569595337R))
            Me.txtTurma.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.txtTurma.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.txtTurma.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtTurma.Style.Color = System.Drawing.Color.Navy
            Me.txtTurma.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
            Me.txtTurma.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtTurma.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtTurma.Value = "..."
            '
            'detail
            '
            Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.505833208560944R)
            Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox195, Me.TextBox199, Me.TextBox149, Me.TextBox150, Me.TextBox151, Me.TextBox152, Me.TextBox153, Me.TextBox154, Me.TextBox155, Me.TextBox156, Me.TextBox157, Me.TextBox158, Me.TextBox159, Me.TextBox160, Me.TextBox161, Me.TextBox162, Me.TextBox163, Me.TextBox164, Me.TextBox165, Me.TextBox166, Me.TextBox167, Me.TextBox168, Me.TextBox169, Me.TextBox170, Me.TextBox171, Me.TextBox172, Me.TextBox173, Me.TextBox174, Me.TextBox175, Me.TextBox176, Me.TextBox177, Me.TextBox178, Me.TextBox179, Me.TextBox180, Me.TextBox181, Me.TextBox182, Me.TextBox183, Me.TextBox184, Me.TextBox185, Me.TextBox186, Me.TextBox187, Me.TextBox188, Me.TextBox189, Me.TextBox190, Me.TextBox191})
            Me.detail.Name = "detail"
            '
            'TextBox195
            '
            Me.TextBox195.CanGrow = False
            FormattingRule53.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
            FormattingRule53.StopIfTrue = True
            FormattingRule53.Style.Color = System.Drawing.Color.Navy
            FormattingRule53.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            FormattingRule53.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox195.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule53})
            Me.TextBox195.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.000100123084848747R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
            Me.TextBox195.Name = "TextBox195"
            Me.TextBox195.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.29999995231628R), Telerik.Reporting.Drawing.Unit.Cm(0.49990004301071R))
            Me.TextBox195.Style.BorderColor.Default = System.Drawing.Color.LightGray
            Me.TextBox195.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox195.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox195.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox195.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox195.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox195.Value = "= Fields.Data.NumProcesso"
            '
            'TextBox199
            '
            Me.TextBox199.CanGrow = False
            FormattingRule54.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
            FormattingRule54.StopIfTrue = True
            FormattingRule54.Style.Color = System.Drawing.Color.Navy
            FormattingRule54.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            FormattingRule54.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox199.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule54})
            Me.TextBox199.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.30030000209808R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
            Me.TextBox199.Name = "TextBox199"
            Me.TextBox199.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.84929943084717R), Telerik.Reporting.Drawing.Unit.Cm(0.49990004301071R))
            Me.TextBox199.Style.BorderColor.Default = System.Drawing.Color.LightGray
            Me.TextBox199.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox199.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox199.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox199.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
            Me.TextBox199.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox199.Value = "= Fields.Data.Nome"
            '
            'TextBox149
            '
            Me.TextBox149.CanGrow = False
            FormattingRule55.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
            FormattingRule55.Style.Color = System.Drawing.Color.Navy
            FormattingRule55.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            FormattingRule55.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            FormattingRule55.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            FormattingRule56.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota45 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
            FormattingRule56.Style.Color = System.Drawing.Color.Red
            FormattingRule56.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            FormattingRule56.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            FormattingRule56.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox149.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule55, FormattingRule56})
            Me.TextBox149.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(38.9004020690918R), Telerik.Reporting.Drawing.Unit.Cm(0.00583297712728381R))
            Me.TextBox149.Name = "TextBox149"
            Me.TextBox149.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.749996304512024R), Telerik.Reporting.Drawing.Unit.Cm(0.500000178813934R))
            Me.TextBox149.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.TextBox149.Style.BorderColor.Default = System.Drawing.Color.LightGray
            Me.TextBox149.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox149.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox149.Style.Color = System.Drawing.Color.Black
            Me.TextBox149.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox149.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox149.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox149.Value = "= Fields.Data.Campo45"
            '
            'TextBox150
            '
            Me.TextBox150.CanGrow = False
            FormattingRule57.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
            FormattingRule57.Style.Color = System.Drawing.Color.Navy
            FormattingRule57.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            FormattingRule57.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            FormattingRule57.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            FormattingRule58.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota44 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
            FormattingRule58.Style.Color = System.Drawing.Color.Red
            FormattingRule58.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            FormattingRule58.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            FormattingRule58.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox150.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule57, FormattingRule58})
            Me.TextBox150.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(38.150203704834R), Telerik.Reporting.Drawing.Unit.Cm(0.00583297712728381R))
            Me.TextBox150.Name = "TextBox150"
            Me.TextBox150.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.749999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.500000178813934R))
            Me.TextBox150.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.TextBox150.Style.BorderColor.Default = System.Drawing.Color.LightGray
            Me.TextBox150.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox150.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox150.Style.Color = System.Drawing.Color.Black
            Me.TextBox150.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox150.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox150.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox150.Value = "= Fields.Data.Campo44"
            '
            'TextBox151
            '
            Me.TextBox151.CanGrow = False
            FormattingRule59.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
            FormattingRule59.Style.Color = System.Drawing.Color.Navy
            FormattingRule59.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            FormattingRule59.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            FormattingRule59.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            FormattingRule60.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota21 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
            FormattingRule60.Style.Color = System.Drawing.Color.Red
            FormattingRule60.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            FormattingRule60.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            FormattingRule60.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox151.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule59, FormattingRule60})
            Me.TextBox151.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.8543834686279R), Telerik.Reporting.Drawing.Unit.Cm(0.00583297712728381R))
            Me.TextBox151.Name = "TextBox151"
            Me.TextBox151.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.743960499763489R), Telerik.Reporting.Drawing.Unit.Cm(0.500000178813934R))
            Me.TextBox151.Style.BackgroundColor = System.Drawing.Color.Transparent
        End Sub
    End Class
End Namespace

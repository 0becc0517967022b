Namespace Relatorios.Alunos
Partial Class SubEducacaoMoralReligiosa
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponent()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Dim detail As Telerik.Reporting.DetailSection = New Telerik.Reporting.DetailSection()
        Dim TextBox58 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox54 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox49 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox48 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox115 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox42 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox43 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox60 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox1 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox2 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'detail
        '
        detail.Height = Telerik.Reporting.Drawing.Unit.Inch(0.31496062874794006R)
        detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {TextBox58, TextBox54, TextBox49, TextBox48, TextBox115, TextBox42, TextBox43, TextBox60, TextBox1, TextBox2})
        detail.Name = "detail"
        '
        'TextBox58
        '
        TextBox58.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.3502001762390137R), Telerik.Reporting.Drawing.Unit.Cm(0.20000003278255463R))
        TextBox58.Name = "TextBox58"
        TextBox58.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.450000524520874R))
        TextBox58.Style.Color = System.Drawing.Color.Navy
        TextBox58.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox58.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox58.Value = "Católica"
        '
        'TextBox54
        '
        TextBox54.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.7502002716064453R), Telerik.Reporting.Drawing.Unit.Cm(0.20000003278255463R))
        TextBox54.Name = "TextBox54"
        TextBox54.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.299999952316284R), Telerik.Reporting.Drawing.Unit.Cm(0.450000524520874R))
        TextBox54.Style.Color = System.Drawing.Color.Navy
        TextBox54.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox54.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox54.Value = "Outra confissão:"
        '
        'TextBox49
        '
        TextBox49.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.5191650390625R), Telerik.Reporting.Drawing.Unit.Cm(0.20000003278255463R))
        TextBox49.Name = "TextBox49"
        TextBox49.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7806360721588135R), Telerik.Reporting.Drawing.Unit.Cm(0.450000524520874R))
        TextBox49.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox49.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        TextBox49.Style.Color = System.Drawing.Color.Navy
        TextBox49.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox49.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox49.Value = "Ass.:"
        '
        'TextBox48
        '
        TextBox48.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.2000005692243576R))
        TextBox48.Name = "TextBox48"
        TextBox48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.69989919662475586R), Telerik.Reporting.Drawing.Unit.Cm(0.45000079274177551R))
        TextBox48.Style.BorderColor.Bottom = System.Drawing.Color.Black
        TextBox48.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox48.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        TextBox48.Value = " "
        '
        'TextBox115
        '
        TextBox115.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.NomeOutraConfissao"))
        TextBox115.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.0503997802734375R), Telerik.Reporting.Drawing.Unit.Cm(0.20000003278255463R))
        TextBox115.Name = "TextBox115"
        TextBox115.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.49979805946350098R), Telerik.Reporting.Drawing.Unit.Cm(0.450000524520874R))
        TextBox115.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox115.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        TextBox115.Style.Color = System.Drawing.Color.Black
        TextBox115.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox115.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox115.Value = ""
        '
        'TextBox42
        '
        TextBox42.Bindings.Add(New Telerik.Reporting.Binding("Value", "= IIf(Fields.EMRC = True, ""X"", """")"))
        TextBox42.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.9000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.20000000298023224R))
        TextBox42.Name = "TextBox42"
        TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.45000049471855164R))
        TextBox42.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox42.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox42.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        TextBox42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox42.Value = ""
        '
        'TextBox43
        '
        TextBox43.Bindings.Add(New Telerik.Reporting.Binding("Value", "= IIf(Fields.OutraConfissao = True, ""X"", """")"))
        TextBox43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.3000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.20000003278255463R))
        TextBox43.Name = "TextBox43"
        TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.450000524520874R))
        TextBox43.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox43.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox43.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        TextBox43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox43.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox43.Value = ""
        '
        'TextBox60
        '
        TextBox60.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.20000006258487701R))
        TextBox60.Name = "TextBox60"
        TextBox60.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.7998998165130615R), Telerik.Reporting.Drawing.Unit.Cm(0.450000524520874R))
        TextBox60.Style.Color = System.Drawing.Color.Navy
        TextBox60.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox60.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        TextBox60.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox60.Value = "Educação Moral e Religiosa"
        '
        'TextBox1
        '
        TextBox1.Bindings.Add(New Telerik.Reporting.Binding("Value", "= IIf(Fields.NaoTemEduMoralERelegiosa = True, ""X"", """")"))
        TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.0R), Telerik.Reporting.Drawing.Unit.Cm(0.2000005692243576R))
        TextBox1.Name = "TextBox1"
        TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        TextBox1.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox1.Value = ""
        '
        'TextBox2
        '
        TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.450199127197266R), Telerik.Reporting.Drawing.Unit.Cm(0.20000003278255463R))
        TextBox2.Name = "TextBox2"
        TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.69999921321868896R), Telerik.Reporting.Drawing.Unit.Cm(0.450000524520874R))
        TextBox2.Style.Color = System.Drawing.Color.Navy
        TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox2.Value = "Não"
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(SubEducacaoMoralReligiosa.Formula)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'SubEducacaoMoralReligiosa
        '
        Me.DataSource = Me.ObjectDataSource1
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {detail})
        Me.Name = "SubDisciplinaFrequenciaFacultativa"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
End Class
End Namespace

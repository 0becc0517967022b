Imports System.ComponentModel
Imports System.Drawing
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core
Imports MilaLia.Reporting
Imports Relatorios.Alunos.SubEducacaoMoralReligiosa

Namespace Relatorios.Alunos
''' <summary>
''' Tick boxes show "X" only when their flag is True.
''' </summary>
Public Class SubEducacaoMoralReligiosa_NoHeader
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponent()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Dim DetailSection1 As Telerik.Reporting.DetailSection = New Telerik.Reporting.DetailSection()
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
        Dim TextBox3 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'DetailSection1
        '
        DetailSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.39370080828666687R)
        DetailSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {TextBox58, TextBox54, TextBox49, TextBox48, TextBox115, TextBox42, TextBox43, TextBox60, TextBox1, TextBox2, TextBox3})
        DetailSection1.Name = "detail"
        '
        'TextBox58
        '
        TextBox58.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.099999904632568R), Telerik.Reporting.Drawing.Unit.Cm(0.20000006258487701R))
        TextBox58.Name = "TextBox58"
        TextBox58.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.450000524520874R))
        TextBox58.Style.Color = System.Drawing.Color.Navy
        TextBox58.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        TextBox58.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox58.Value = "Católica"
        '
        'TextBox54
        '
        TextBox54.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.1823013871908188R))
        TextBox54.Name = "TextBox54"
        TextBox54.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.200000047683716R), Telerik.Reporting.Drawing.Unit.Cm(0.450000524520874R))
        TextBox54.Style.Color = System.Drawing.Color.Navy
        TextBox54.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        TextBox54.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox54.Value = "Outra confissão:"
        '
        'TextBox49
        '
        TextBox49.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.5191650390625R), Telerik.Reporting.Drawing.Unit.Cm(0.17775171995162964R))
        TextBox49.Name = "TextBox49"
        TextBox49.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7806360721588135R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        TextBox49.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox49.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        TextBox49.Style.Color = System.Drawing.Color.Navy
        TextBox49.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        TextBox49.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox49.Value = "Ass.:"
        '
        'TextBox48
        '
        TextBox48.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.17775171995162964R))
        TextBox48.Name = "TextBox48"
        TextBox48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.699899196624756R), Telerik.Reporting.Drawing.Unit.Cm(0.4500007927417755R))
        TextBox48.Style.BorderColor.Bottom = System.Drawing.Color.Black
        TextBox48.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox48.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        TextBox48.Value = " "
        '
        'TextBox115
        '
        TextBox115.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.NomeOutraConfissao"))
        TextBox115.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.400199890136719R), Telerik.Reporting.Drawing.Unit.Cm(0.17178604006767273R))
        TextBox115.Name = "TextBox115"
        TextBox115.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.499798059463501R), Telerik.Reporting.Drawing.Unit.Cm(0.4502018392086029R))
        TextBox115.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox115.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        TextBox115.Style.Color = System.Drawing.Color.Black
        TextBox115.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        TextBox115.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox115.Value = ""
        '
        'TextBox42
        '
        TextBox42.Bindings.Add(New Telerik.Reporting.Binding("Value", "= IIf(Fields.EMRC = True, ""X"", """")"))
        TextBox42.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.649799823760986R), Telerik.Reporting.Drawing.Unit.Cm(0.20586512982845306R))
        TextBox42.Name = "TextBox42"
        TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.4499994218349457R))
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
        TextBox43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.749800682067871R), Telerik.Reporting.Drawing.Unit.Cm(0.18230149149894714R))
        TextBox43.Name = "TextBox43"
        TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        TextBox43.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox43.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox43.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        TextBox43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox43.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox43.Value = ""
        '
        'TextBox60
        '
        TextBox60.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.17505036294460297R))
        TextBox60.Name = "TextBox60"
        TextBox60.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.7998998165130615R), Telerik.Reporting.Drawing.Unit.Cm(0.450000524520874R))
        TextBox60.Style.Color = System.Drawing.Color.Navy
        TextBox60.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        TextBox60.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        TextBox60.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox60.Value = "Educação Moral e Religiosa"
        '
        'TextBox1
        '
        TextBox1.Bindings.Add(New Telerik.Reporting.Binding("Value", "= IIf(Fields.NaoTemEduMoralERelegiosa = True, ""X"", """")"))
        TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.100000381469727R), Telerik.Reporting.Drawing.Unit.Cm(0.17775171995162964R))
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
        TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.550199508666992R), Telerik.Reporting.Drawing.Unit.Cm(0.17775171995162964R))
        TextBox2.Name = "TextBox2"
        TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.699999213218689R), Telerik.Reporting.Drawing.Unit.Cm(0.450000524520874R))
        TextBox2.Style.Color = System.Drawing.Color.Navy
        TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox2.Value = "Não"
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(Relatorios.Alunos.SubEducacaoMoralReligiosa.Formula)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'TextBox3
        '
        TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.6252507567405701R))
        TextBox3.Name = "TextBox3"
        TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.7998998165130615R), Telerik.Reporting.Drawing.Unit.Cm(0.30547839403152466R))
        TextBox3.Style.Color = System.Drawing.Color.Navy
        TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox3.Value = "(disciplina facultativa)"
        '
        'SubDisciplinaFrequenciaFacultativa
        '
        Me.DataSource = Me.ObjectDataSource1
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {DetailSection1})
        Me.Name = "SubDisciplinaFrequenciaFacultativa"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    ''' <summary>
    ''' Typed to Formula so that bindings such as Fields.EMRC and Fields.NomeOutraConfissao resolve;
    ''' it stays the report's DataSource until SetFormula replaces it.
    ''' </summary>
    Private WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource

    ''' <summary>
    ''' Builds the one-row layout bound to the type-based source.
    ''' </summary>
    Friend Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Calling this again replaces the earlier Formula.
    ''' </summary>
    Friend Sub SetFormula(ByVal data As Formula)
        ' Replaces the design-time ObjectDataSource with this Formula instance.
        Me.DataSource = data
    End Sub
End Class
End Namespace

Namespace Relatorios.Alunos
''' <summary>
''' Every text is fixed; the line repeats per data row.
''' </summary>
Public Class SubAECs
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' Bound to the type SubEducacaoMoralReligiosa.Formula and used as the report's DataSource, so
    ''' each record it yields prints one detail line.
    ''' </summary>
    Private WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource

    Private Sub InitializeComponent()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Dim detailSection1 As Telerik.Reporting.DetailSection = New Telerik.Reporting.DetailSection()
        Dim TextBox47 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox36 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox32 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox76 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox79 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox24 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox1 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        CType(Me,System.ComponentModel.ISupportInitialize).BeginInit
        '
        'detailSection1
        '
        detailSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.25!)
        detailSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {TextBox47, TextBox36, TextBox32, TextBox76, TextBox79, TextBox24, TextBox1})
        detailSection1.Name = "detail"
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(SubEducacaoMoralReligiosa.Formula)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'TextBox47
        '
        TextBox47.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.02645833231508732!), Telerik.Reporting.Drawing.Unit.Cm(0.0793749988079071!))
        TextBox47.Name = "TextBox37"
        TextBox47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.099999904632568!), Telerik.Reporting.Drawing.Unit.Cm(0.450000524520874!))
        TextBox47.Style.Color = System.Drawing.Color.Navy
        TextBox47.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8!)
        TextBox47.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox47.Value = "Atividades de Enriquecimento Curricular"
        '
        'TextBox36
        '
        TextBox36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.514166355133057!), Telerik.Reporting.Drawing.Unit.Cm(0.0793749988079071!))
        TextBox36.Name = "TextBox36"
        TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5997994542121887!), Telerik.Reporting.Drawing.Unit.Cm(0.4499994218349457!))
        TextBox36.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox36.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox36.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        TextBox36.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox36.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox36.Value = ""
        '
        'TextBox32
        '
        TextBox32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.149166107177734!), Telerik.Reporting.Drawing.Unit.Cm(0.0793749988079071!))
        TextBox32.Name = "TextBox32"
        TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9881330728530884!), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104!))
        TextBox32.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox32.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        TextBox32.Style.Color = System.Drawing.Color.Navy
        TextBox32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8!)
        TextBox32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox32.Value = "Sim"
        '
        'TextBox76
        '
        TextBox76.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.419166564941406!), Telerik.Reporting.Drawing.Unit.Cm(0.0793749988079071!))
        TextBox76.Name = "TextBox76"
        TextBox76.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5997994542121887!), Telerik.Reporting.Drawing.Unit.Cm(0.4499994218349457!))
        TextBox76.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox76.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox76.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        TextBox76.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox76.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox76.Value = ""
        '
        'TextBox79
        '
        TextBox79.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.019165992736816!), Telerik.Reporting.Drawing.Unit.Cm(0.0793749988079071!))
        TextBox79.Name = "TextBox79"
        TextBox79.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9881330728530884!), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104!))
        TextBox79.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox79.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        TextBox79.Style.Color = System.Drawing.Color.Navy
        TextBox79.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8!)
        TextBox79.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox79.Value = "Não"
        '
        'TextBox24
        '
        TextBox24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.208124160766602!), Telerik.Reporting.Drawing.Unit.Cm(0.0793749988079071!))
        TextBox24.Name = "TextBox24"
        TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7806360721588135!), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104!))
        TextBox24.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox24.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        TextBox24.Style.Color = System.Drawing.Color.Navy
        TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8!)
        TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox24.Value = "Ass:"
        '
        'TextBox1
        '
        TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.028332710266113!), Telerik.Reporting.Drawing.Unit.Cm(0.0793749988079071!))
        TextBox1.Name = "TextBox1"
        TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.944697856903076!), Telerik.Reporting.Drawing.Unit.Cm(0.4500007927417755!))
        TextBox1.Style.BorderColor.Bottom = System.Drawing.Color.Black
        TextBox1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox1.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        TextBox1.Value = " "
        '
        'SubAECs
        '
        Me.DataSource = Me.ObjectDataSource1
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {detailSection1})
        Me.Name = "SubDisciplinaFrequenciaFacultativa"
        Me.PageSettings.Landscape = false
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10!), Telerik.Reporting.Drawing.Unit.Mm(10!), Telerik.Reporting.Drawing.Unit.Mm(0!), Telerik.Reporting.Drawing.Unit.Mm(0!))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2!)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2!)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19!)
        CType(Me,System.ComponentModel.ISupportInitialize).EndInit
    End Sub

    ''' <summary>
    ''' Friend, so only this assembly can build the report.
    ''' </summary>
    Friend Sub New()
        InitializeComponent()
    End Sub

End Class
End Namespace

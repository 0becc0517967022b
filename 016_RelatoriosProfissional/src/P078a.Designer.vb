Partial Class P078a
    Inherits Telerik.Reporting.Report

    '''<summary>
    '''Required method for telerik Reporting designer support - 
    '''do not change using the code editor.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim FormattingRule1 As Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule10 As Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule11 As Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule12 As Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule13 As Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule14 As Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule15 As Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule16 As Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule17 As Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule18 As Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule2 As Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule3 As Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule4 As Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule5 As Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule6 As Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule7 As Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule8 As Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule9 As Telerik.Reporting.Drawing.FormattingRule
        Dim Group1 As Telerik.Reporting.Group
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule
        Dim TableGroup1 As New Telerik.Reporting.TableGroup()
        Dim TableGroup10 As Telerik.Reporting.TableGroup
        Dim TableGroup11 As Telerik.Reporting.TableGroup
        Dim TableGroup12 As Telerik.Reporting.TableGroup
        Dim TableGroup13 As Telerik.Reporting.TableGroup
        Dim TableGroup14 As Telerik.Reporting.TableGroup
        Dim TableGroup15 As Telerik.Reporting.TableGroup
        Dim TableGroup16 As Telerik.Reporting.TableGroup
        Dim TableGroup17 As Telerik.Reporting.TableGroup
        Dim TableGroup18 As Telerik.Reporting.TableGroup
        Dim TableGroup19 As Telerik.Reporting.TableGroup
        Dim TableGroup2 As New Telerik.Reporting.TableGroup()
        Dim TableGroup20 As Telerik.Reporting.TableGroup
        Dim TableGroup21 As Telerik.Reporting.TableGroup
        Dim TableGroup22 As Telerik.Reporting.TableGroup
        Dim TableGroup23 As Telerik.Reporting.TableGroup
        Dim TableGroup24 As Telerik.Reporting.TableGroup
        Dim TableGroup25 As Telerik.Reporting.TableGroup
        Dim TableGroup26 As Telerik.Reporting.TableGroup
        Dim TableGroup3 As New Telerik.Reporting.TableGroup()
        Dim TableGroup4 As New Telerik.Reporting.TableGroup()
        Dim TableGroup5 As New Telerik.Reporting.TableGroup()
        Dim TableGroup6 As New Telerik.Reporting.TableGroup()
        Dim TableGroup7 As New Telerik.Reporting.TableGroup()
        Dim TableGroup8 As New Telerik.Reporting.TableGroup()
        Dim TableGroup9 As New Telerik.Reporting.TableGroup()
        TableGroup10 = New Telerik.Reporting.TableGroup()
        TableGroup11 = New Telerik.Reporting.TableGroup()
        TableGroup12 = New Telerik.Reporting.TableGroup()
        TableGroup13 = New Telerik.Reporting.TableGroup()
        TableGroup14 = New Telerik.Reporting.TableGroup()
        TableGroup15 = New Telerik.Reporting.TableGroup()
        TableGroup16 = New Telerik.Reporting.TableGroup()
        TableGroup17 = New Telerik.Reporting.TableGroup()
        TableGroup18 = New Telerik.Reporting.TableGroup()
        TableGroup19 = New Telerik.Reporting.TableGroup()
        TableGroup20 = New Telerik.Reporting.TableGroup()
        TableGroup21 = New Telerik.Reporting.TableGroup()
        TableGroup22 = New Telerik.Reporting.TableGroup()
        TableGroup23 = New Telerik.Reporting.TableGroup()
        TableGroup24 = New Telerik.Reporting.TableGroup()
        TableGroup25 = New Telerik.Reporting.TableGroup()
        TableGroup26 = New Telerik.Reporting.TableGroup()
        FormattingRule1 = New Telerik.Reporting.Drawing.FormattingRule()
        FormattingRule2 = New Telerik.Reporting.Drawing.FormattingRule()
        FormattingRule3 = New Telerik.Reporting.Drawing.FormattingRule()
        FormattingRule4 = New Telerik.Reporting.Drawing.FormattingRule()
        FormattingRule5 = New Telerik.Reporting.Drawing.FormattingRule()
        FormattingRule6 = New Telerik.Reporting.Drawing.FormattingRule()
        FormattingRule7 = New Telerik.Reporting.Drawing.FormattingRule()
        FormattingRule8 = New Telerik.Reporting.Drawing.FormattingRule()
        FormattingRule9 = New Telerik.Reporting.Drawing.FormattingRule()
        FormattingRule10 = New Telerik.Reporting.Drawing.FormattingRule()
        FormattingRule11 = New Telerik.Reporting.Drawing.FormattingRule()
        FormattingRule12 = New Telerik.Reporting.Drawing.FormattingRule()
        FormattingRule13 = New Telerik.Reporting.Drawing.FormattingRule()
        FormattingRule14 = New Telerik.Reporting.Drawing.FormattingRule()
        FormattingRule15 = New Telerik.Reporting.Drawing.FormattingRule()
        FormattingRule16 = New Telerik.Reporting.Drawing.FormattingRule()
        FormattingRule17 = New Telerik.Reporting.Drawing.FormattingRule()
        FormattingRule18 = New Telerik.Reporting.Drawing.FormattingRule()
        Group1 = New Telerik.Reporting.Group()
        StyleRule1 = New Telerik.Reporting.Drawing.StyleRule()
        Me.TextBox64 = New Telerik.Reporting.TextBox()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.TextBox60 = New Telerik.Reporting.TextBox()
        Me.TextBox67 = New Telerik.Reporting.TextBox()
        Me.TextBox62 = New Telerik.Reporting.TextBox()
        Me.TextBox68 = New Telerik.Reporting.TextBox()
        Me.TextBox71 = New Telerik.Reporting.TextBox()
        Me.TextBox76 = New Telerik.Reporting.TextBox()
        Me.TextBox74 = New Telerik.Reporting.TextBox()
        Me.TextBox77 = New Telerik.Reporting.TextBox()
        Me.TextBox79 = New Telerik.Reporting.TextBox()
        Me.TextBox73 = New Telerik.Reporting.TextBox()
        Me.TextBox80 = New Telerik.Reporting.TextBox()
        Me.TextBox82 = New Telerik.Reporting.TextBox()
        Me.TextBox83 = New Telerik.Reporting.TextBox()
        Me.TextBox70 = New Telerik.Reporting.TextBox()
        Me.TextBox111 = New Telerik.Reporting.TextBox()
        Me.TextBox112 = New Telerik.Reporting.TextBox()
        Me.TextBox114 = New Telerik.Reporting.TextBox()
        Me.TextBox66 = New Telerik.Reporting.TextBox()
        Me.TextBox115 = New Telerik.Reporting.TextBox()
        Me.TextBox117 = New Telerik.Reporting.TextBox()
        Me.TextBox118 = New Telerik.Reporting.TextBox()
        Me.TextBox65 = New Telerik.Reporting.TextBox()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.Table2 = New Telerik.Reporting.Table()
        Me.TextBox120 = New Telerik.Reporting.TextBox()
        Me.TextBox59 = New Telerik.Reporting.TextBox()
        Me.TextBox61 = New Telerik.Reporting.TextBox()
        Me.TextBox63 = New Telerik.Reporting.TextBox()
        Me.TextBox69 = New Telerik.Reporting.TextBox()
        Me.TextBox72 = New Telerik.Reporting.TextBox()
        Me.TextBox75 = New Telerik.Reporting.TextBox()
        Me.TextBox78 = New Telerik.Reporting.TextBox()
        Me.TextBox81 = New Telerik.Reporting.TextBox()
        Me.TextBox110 = New Telerik.Reporting.TextBox()
        Me.TextBox113 = New Telerik.Reporting.TextBox()
        Me.TextBox116 = New Telerik.Reporting.TextBox()
        Me.TextBox119 = New Telerik.Reporting.TextBox()
        Me.TextBox121 = New Telerik.Reporting.TextBox()
        Me.TextBox122 = New Telerik.Reporting.TextBox()
        Me.TextBox123 = New Telerik.Reporting.TextBox()
        Me.TextBox124 = New Telerik.Reporting.TextBox()
        Me.TextBox125 = New Telerik.Reporting.TextBox()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.Panel2 = New Telerik.Reporting.Panel()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.Panel4 = New Telerik.Reporting.Panel()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.Panel5 = New Telerik.Reporting.Panel()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.Panel6 = New Telerik.Reporting.Panel()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.Panel7 = New Telerik.Reporting.Panel()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.TextBox57 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.Panel3 = New Telerik.Reporting.Panel()
        Me.TextBox84 = New Telerik.Reporting.TextBox()
        Me.PictureBox7 = New Telerik.Reporting.PictureBox()
        Me.TextBox85 = New Telerik.Reporting.TextBox()
        Me.TextBox86 = New Telerik.Reporting.TextBox()
        Me.TextBox87 = New Telerik.Reporting.TextBox()
        Me.TextBox88 = New Telerik.Reporting.TextBox()
        Me.TextBox89 = New Telerik.Reporting.TextBox()
        Me.TextBox90 = New Telerik.Reporting.TextBox()
        Me.TextBox91 = New Telerik.Reporting.TextBox()
        Me.TextBox92 = New Telerik.Reporting.TextBox()
        Me.TextBox93 = New Telerik.Reporting.TextBox()
        Me.TextBox94 = New Telerik.Reporting.TextBox()
        Me.TextBox95 = New Telerik.Reporting.TextBox()
        Me.TextBox96 = New Telerik.Reporting.TextBox()
        Me.TextBox97 = New Telerik.Reporting.TextBox()
        Me.TextBox98 = New Telerik.Reporting.TextBox()
        Me.TextBox99 = New Telerik.Reporting.TextBox()
        Me.TextBox100 = New Telerik.Reporting.TextBox()
        Me.TextBox101 = New Telerik.Reporting.TextBox()
        Me.TextBox102 = New Telerik.Reporting.TextBox()
        Me.TextBox103 = New Telerik.Reporting.TextBox()
        Me.TextBox104 = New Telerik.Reporting.TextBox()
        Me.TextBox105 = New Telerik.Reporting.TextBox()
        Me.TextBox106 = New Telerik.Reporting.TextBox()
        Me.TextBox107 = New Telerik.Reporting.TextBox()
        Me.TextBox108 = New Telerik.Reporting.TextBox()
        Me.TextBox109 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.pbLogoMinTrabalho = New Telerik.Reporting.PictureBox()
        Me.pbLogoSoMinEducacao = New Telerik.Reporting.PictureBox()
        Me.pbLogoSoMinTrabalho = New Telerik.Reporting.PictureBox()
        Me.pbLogoMinEducacao = New Telerik.Reporting.PictureBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.PageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox64
        '
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3500001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox64.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox64.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox64.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox64.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox64.Style.Color = System.Drawing.Color.ForestGreen
        Me.TextBox64.Style.Font.Name = "Arial"
        Me.TextBox64.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox64.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox64.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox64.Value = "N.º"
        '
        'TextBox35
        '
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3500000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.40000006556510925R))
        Me.TextBox35.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox35.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox35.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox35.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox35.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox35.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox35.Style.Font.Name = "Arial"
        Me.TextBox35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox35.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox35.Value = "Nota"
        '
        'TextBox60
        '
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9099999666213989R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox60.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox60.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox60.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox60.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox60.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox60.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox60.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox60.Style.Color = System.Drawing.Color.Black
        Me.TextBox60.Style.Font.Name = "Arial"
        Me.TextBox60.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox60.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox60.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox60.Value = "Data"
        '
        'TextBox67
        '
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.6099972724914551R), Telerik.Reporting.Drawing.Unit.Cm(0.85999965667724609R))
        Me.TextBox67.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox67.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox67.Style.Color = System.Drawing.Color.Navy
        Me.TextBox67.Style.Font.Name = "Arial"
        Me.TextBox67.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox67.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox67.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox67.Value = "= ReportItem.Parent.Parent.DataObject.Disciplina1"
        '
        'TextBox62
        '
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3500000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox62.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox62.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox62.Style.Color = System.Drawing.Color.ForestGreen
        Me.TextBox62.Style.Font.Name = "Arial"
        Me.TextBox62.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox62.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox62.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox62.Value = "N.º"
        '
        'TextBox68
        '
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3500000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.40000006556510925R))
        Me.TextBox68.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox68.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox68.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox68.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox68.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox68.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox68.Style.Font.Name = "Arial"
        Me.TextBox68.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox68.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox68.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox68.Value = "Nota"
        '
        'TextBox71
        '
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9099999666213989R), Telerik.Reporting.Drawing.Unit.Cm(0.4000001549720764R))
        Me.TextBox71.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox71.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox71.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox71.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox71.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox71.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox71.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox71.Style.Color = System.Drawing.Color.Black
        Me.TextBox71.Style.Font.Name = "Arial"
        Me.TextBox71.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox71.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox71.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox71.Value = "Data"
        '
        'TextBox76
        '
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.6099967956542969R), Telerik.Reporting.Drawing.Unit.Cm(0.85999965667724609R))
        Me.TextBox76.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox76.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox76.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox76.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox76.Style.Color = System.Drawing.Color.Navy
        Me.TextBox76.Style.Font.Name = "Arial"
        Me.TextBox76.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox76.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox76.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox76.Value = "= ReportItem.Parent.Parent.DataObject.Disciplina2"
        '
        'TextBox74
        '
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3500000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.40000006556510925R))
        Me.TextBox74.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox74.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox74.Style.Color = System.Drawing.Color.ForestGreen
        Me.TextBox74.Style.Font.Name = "Arial"
        Me.TextBox74.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox74.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox74.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox74.Value = "N.º"
        '
        'TextBox77
        '
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3500001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.40000006556510925R))
        Me.TextBox77.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox77.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox77.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox77.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox77.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox77.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox77.Style.Font.Name = "Arial"
        Me.TextBox77.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox77.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox77.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox77.Value = "Nota"
        '
        'TextBox79
        '
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9100000858306885R), Telerik.Reporting.Drawing.Unit.Cm(0.4000001847743988R))
        Me.TextBox79.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox79.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox79.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox79.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox79.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox79.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox79.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox79.Style.Color = System.Drawing.Color.Black
        Me.TextBox79.Style.Font.Name = "Arial"
        Me.TextBox79.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox79.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox79.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox79.Value = "Data"
        '
        'TextBox73
        '
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.6099967956542969R), Telerik.Reporting.Drawing.Unit.Cm(0.85999965667724609R))
        Me.TextBox73.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox73.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox73.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox73.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox73.Style.Color = System.Drawing.Color.Navy
        Me.TextBox73.Style.Font.Name = "Arial"
        Me.TextBox73.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox73.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox73.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox73.Value = "= ReportItem.Parent.Parent.DataObject.Disciplina3"
        '
        'TextBox80
        '
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3500000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox80.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox80.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox80.Style.Color = System.Drawing.Color.ForestGreen
        Me.TextBox80.Style.Font.Name = "Arial"
        Me.TextBox80.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox80.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox80.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox80.Value = "N.º"
        '
        'TextBox82
        '
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3500000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.40000006556510925R))
        Me.TextBox82.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox82.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox82.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox82.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox82.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox82.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox82.Style.Font.Name = "Arial"
        Me.TextBox82.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox82.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox82.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox82.Value = "Nota"
        '
        'TextBox83
        '
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9100000858306885R), Telerik.Reporting.Drawing.Unit.Cm(0.4000001847743988R))
        Me.TextBox83.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox83.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox83.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox83.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox83.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox83.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox83.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox83.Style.Color = System.Drawing.Color.Black
        Me.TextBox83.Style.Font.Name = "Arial"
        Me.TextBox83.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox83.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox83.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox83.Value = "Data"
        '
        'TextBox70
        '
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.6099967956542969R), Telerik.Reporting.Drawing.Unit.Cm(0.85999965667724609R))
        Me.TextBox70.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox70.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox70.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox70.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox70.Style.Color = System.Drawing.Color.Navy
        Me.TextBox70.Style.Font.Name = "Arial"
        Me.TextBox70.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox70.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox70.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox70.Value = "= ReportItem.Parent.Parent.DataObject.Disciplina4"
        '
        'TextBox111
        '
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3500000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.40000006556510925R))
        Me.TextBox111.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox111.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox111.Style.Color = System.Drawing.Color.ForestGreen
        Me.TextBox111.Style.Font.Name = "Arial"
        Me.TextBox111.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox111.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox111.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox111.Value = "N.º"
        '
        'TextBox112
        '
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3499999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.40000006556510925R))
        Me.TextBox112.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox112.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox112.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox112.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox112.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox112.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox112.Style.Font.Name = "Arial"
        Me.TextBox112.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox112.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox112.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox112.Value = "Nota"
        '
        'TextBox114
        '
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9099999666213989R), Telerik.Reporting.Drawing.Unit.Cm(0.4000001847743988R))
        Me.TextBox114.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox114.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox114.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox114.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox114.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox114.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox114.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox114.Style.Color = System.Drawing.Color.Black
        Me.TextBox114.Style.Font.Name = "Arial"
        Me.TextBox114.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox114.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox114.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox114.Value = "Data"
        '
        'TextBox66
        '
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.6099972724914551R), Telerik.Reporting.Drawing.Unit.Cm(0.85999965667724609R))
        Me.TextBox66.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox66.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox66.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox66.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox66.Style.Color = System.Drawing.Color.Navy
        Me.TextBox66.Style.Font.Name = "Arial"
        Me.TextBox66.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox66.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox66.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox66.Value = "= ReportItem.Parent.Parent.DataObject.Disciplina5"
        '
        'TextBox115
        '
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3500001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.40000006556510925R))
        Me.TextBox115.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox115.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox115.Style.Color = System.Drawing.Color.ForestGreen
        Me.TextBox115.Style.Font.Name = "Arial"
        Me.TextBox115.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox115.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox115.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox115.Value = "N.º"
        '
        'TextBox117
        '
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3500000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.40000006556510925R))
        Me.TextBox117.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox117.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox117.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox117.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox117.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox117.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox117.Style.Font.Name = "Arial"
        Me.TextBox117.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox117.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox117.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox117.Value = "Nota"
        '
        'TextBox118
        '
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9099999666213989R), Telerik.Reporting.Drawing.Unit.Cm(0.4000001847743988R))
        Me.TextBox118.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox118.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox118.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox118.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox118.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox118.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox118.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox118.Style.Color = System.Drawing.Color.Black
        Me.TextBox118.Style.Font.Name = "Arial"
        Me.TextBox118.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox118.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox118.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox118.Value = "Data"
        '
        'TextBox65
        '
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.6099972724914551R), Telerik.Reporting.Drawing.Unit.Cm(0.85999965667724609R))
        Me.TextBox65.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox65.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox65.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox65.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox65.Style.Color = System.Drawing.Color.Navy
        Me.TextBox65.Style.Font.Name = "Arial"
        Me.TextBox65.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox65.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox65.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox65.Value = "= ReportItem.Parent.Parent.DataObject.Disciplina6"
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.0099999997764825821R)
        Me.groupFooterSection.Name = "groupFooterSection"
        Me.groupFooterSection.Style.Visible = False
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(2.8415710926055908R)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table2, Me.TextBox16})
        Me.groupHeaderSection.KeepTogether = False
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.groupHeaderSection.PrintOnEveryPage = True
        '
        'Table2
        '
        Me.Table2.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.RegistosIndividuaisPercursoEscolar"))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(13.499994277954102R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(13.499994277954102R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(19.099983215332031R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(13.499994277954102R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(13.499994277954102R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(19.099983215332031R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(13.499994277954102R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(13.499994277954102R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(19.099983215332031R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(13.499994277954102R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(13.499994277954102R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(19.099983215332031R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(13.499994277954102R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(13.499994277954102R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(19.099983215332031R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(13.499994277954102R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(13.499994277954102R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(19.099983215332031R)))
        Me.Table2.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.3500000536441803R)))
        Me.Table2.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R)))
        Me.Table2.Body.SetCellContent(0, 0, Me.TextBox120)
        Me.Table2.Body.SetCellContent(0, 1, Me.TextBox59)
        Me.Table2.Body.SetCellContent(0, 2, Me.TextBox61)
        Me.Table2.Body.SetCellContent(0, 3, Me.TextBox63)
        Me.Table2.Body.SetCellContent(0, 4, Me.TextBox69)
        Me.Table2.Body.SetCellContent(0, 5, Me.TextBox72)
        Me.Table2.Body.SetCellContent(0, 6, Me.TextBox75)
        Me.Table2.Body.SetCellContent(0, 7, Me.TextBox78)
        Me.Table2.Body.SetCellContent(0, 8, Me.TextBox81)
        Me.Table2.Body.SetCellContent(0, 9, Me.TextBox110)
        Me.Table2.Body.SetCellContent(0, 10, Me.TextBox113)
        Me.Table2.Body.SetCellContent(0, 11, Me.TextBox116)
        Me.Table2.Body.SetCellContent(0, 12, Me.TextBox119)
        Me.Table2.Body.SetCellContent(0, 13, Me.TextBox121)
        Me.Table2.Body.SetCellContent(0, 14, Me.TextBox122)
        Me.Table2.Body.SetCellContent(0, 15, Me.TextBox123)
        Me.Table2.Body.SetCellContent(0, 16, Me.TextBox124)
        Me.Table2.Body.SetCellContent(0, 17, Me.TextBox125)
        Me.Table2.Body.SetCellContent(1, 0, Me.Panel1, 1, 3)
        Me.Table2.Body.SetCellContent(1, 3, Me.Panel2, 1, 3)
        Me.Table2.Body.SetCellContent(1, 6, Me.Panel4, 1, 3)
        Me.Table2.Body.SetCellContent(1, 9, Me.Panel5, 1, 3)
        Me.Table2.Body.SetCellContent(1, 12, Me.Panel6, 1, 3)
        Me.Table2.Body.SetCellContent(1, 15, Me.Panel7, 1, 3)
        TableGroup2.Name = "group19"
        TableGroup2.ReportItem = Me.TextBox64
        TableGroup3.Name = "group20"
        TableGroup3.ReportItem = Me.TextBox35
        TableGroup4.Name = "group21"
        TableGroup4.ReportItem = Me.TextBox60
        TableGroup1.ChildGroups.Add(TableGroup2)
        TableGroup1.ChildGroups.Add(TableGroup3)
        TableGroup1.ChildGroups.Add(TableGroup4)
        TableGroup1.Name = "group1"
        TableGroup1.ReportItem = Me.TextBox67
        TableGroup6.Name = "group23"
        TableGroup6.ReportItem = Me.TextBox62
        TableGroup7.Name = "group25"
        TableGroup7.ReportItem = Me.TextBox68
        TableGroup8.Name = "group27"
        TableGroup8.ReportItem = Me.TextBox71
        TableGroup5.ChildGroups.Add(TableGroup6)
        TableGroup5.ChildGroups.Add(TableGroup7)
        TableGroup5.ChildGroups.Add(TableGroup8)
        TableGroup5.Name = "group2"
        TableGroup5.ReportItem = Me.TextBox76
        TableGroup10.Name = "group29"
        TableGroup10.ReportItem = Me.TextBox74
        TableGroup11.Name = "group31"
        TableGroup11.ReportItem = Me.TextBox77
        TableGroup12.Name = "group33"
        TableGroup12.ReportItem = Me.TextBox79
        TableGroup9.ChildGroups.Add(TableGroup10)
        TableGroup9.ChildGroups.Add(TableGroup11)
        TableGroup9.ChildGroups.Add(TableGroup12)
        TableGroup9.Name = "group3"
        TableGroup9.ReportItem = Me.TextBox73
        TableGroup14.Name = "group35"
        TableGroup14.ReportItem = Me.TextBox80
        TableGroup15.Name = "group37"
        TableGroup15.ReportItem = Me.TextBox82
        TableGroup16.Name = "group39"
        TableGroup16.ReportItem = Me.TextBox83
        TableGroup13.ChildGroups.Add(TableGroup14)
        TableGroup13.ChildGroups.Add(TableGroup15)
        TableGroup13.ChildGroups.Add(TableGroup16)
        TableGroup13.Name = "group4"
        TableGroup13.ReportItem = Me.TextBox70
        TableGroup18.Name = "group41"
        TableGroup18.ReportItem = Me.TextBox111
        TableGroup19.Name = "group43"
        TableGroup19.ReportItem = Me.TextBox112
        TableGroup20.Name = "group45"
        TableGroup20.ReportItem = Me.TextBox114
        TableGroup17.ChildGroups.Add(TableGroup18)
        TableGroup17.ChildGroups.Add(TableGroup19)
        TableGroup17.ChildGroups.Add(TableGroup20)
        TableGroup17.Name = "group5"
        TableGroup17.ReportItem = Me.TextBox66
        TableGroup22.Name = "group47"
        TableGroup22.ReportItem = Me.TextBox115
        TableGroup23.Name = "group49"
        TableGroup23.ReportItem = Me.TextBox117
        TableGroup24.Name = "group51"
        TableGroup24.ReportItem = Me.TextBox118
        TableGroup21.ChildGroups.Add(TableGroup22)
        TableGroup21.ChildGroups.Add(TableGroup23)
        TableGroup21.ChildGroups.Add(TableGroup24)
        TableGroup21.Name = "group6"
        TableGroup21.ReportItem = Me.TextBox65
        Me.Table2.ColumnGroups.Add(TableGroup1)
        Me.Table2.ColumnGroups.Add(TableGroup5)
        Me.Table2.ColumnGroups.Add(TableGroup9)
        Me.Table2.ColumnGroups.Add(TableGroup13)
        Me.Table2.ColumnGroups.Add(TableGroup17)
        Me.Table2.ColumnGroups.Add(TableGroup21)
        Me.Table2.ColumnHeadersPrintOnEveryPage = True
        Me.Table2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox120, Me.TextBox59, Me.TextBox61, Me.TextBox63, Me.TextBox69, Me.TextBox72, Me.TextBox75, Me.TextBox78, Me.TextBox81, Me.TextBox110, Me.TextBox113, Me.TextBox116, Me.TextBox119, Me.TextBox121, Me.TextBox122, Me.TextBox123, Me.TextBox124, Me.TextBox125, Me.Panel1, Me.Panel2, Me.Panel4, Me.Panel5, Me.Panel6, Me.Panel7, Me.TextBox67, Me.TextBox64, Me.TextBox35, Me.TextBox60, Me.TextBox76, Me.TextBox62, Me.TextBox68, Me.TextBox71, Me.TextBox73, Me.TextBox74, Me.TextBox77, Me.TextBox79, Me.TextBox70, Me.TextBox80, Me.TextBox82, Me.TextBox83, Me.TextBox66, Me.TextBox111, Me.TextBox112, Me.TextBox114, Me.TextBox65, Me.TextBox115, Me.TextBox117, Me.TextBox118})
        Me.Table2.KeepTogether = False
        Me.Table2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.78147035837173462R))
        Me.Table2.Name = "Table2"
        TableGroup25.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup25.Name = "detailTableGroup1"
        TableGroup26.Name = "group"
        Me.Table2.RowGroups.Add(TableGroup25)
        Me.Table2.RowGroups.Add(TableGroup26)
        Me.Table2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(276.59982299804688R), Telerik.Reporting.Drawing.Unit.Cm(2.0599999427795410R))
        '
        'TextBox120
        '
        FormattingRule1.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule1.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox120.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox120.Name = "TextBox120"
        Me.TextBox120.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3500001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.35000002384185791R))
        Me.TextBox120.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox120.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox120.Style.Color = System.Drawing.Color.ForestGreen
        Me.TextBox120.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox120.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox120.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox120.Value = "=Fields.NumModulo_Disc1"
        '
        'TextBox59
        '
        FormattingRule2.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule2.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox59.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule2})
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3500000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.34999999403953552R))
        Me.TextBox59.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox59.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox59.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox59.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox59.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox59.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox59.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox59.Value = "= GetValue(Fields.ClassificacaoModulo_Disc1)"
        '
        'TextBox61
        '
        FormattingRule3.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule3.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox61.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9099999666213989R), Telerik.Reporting.Drawing.Unit.Cm(0.35000005364418030R))
        Me.TextBox61.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox61.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox61.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox61.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox61.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox61.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox61.Value = "=Fields.DataModulo_Disc1"
        '
        'TextBox63
        '
        FormattingRule4.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule4.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox63.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule4})
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3500000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.35000002384185791R))
        Me.TextBox63.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox63.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox63.Style.Color = System.Drawing.Color.ForestGreen
        Me.TextBox63.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox63.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox63.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox63.StyleName = ""
        Me.TextBox63.Value = "=Fields.NumModulo_Disc2"
        '
        'TextBox69
        '
        FormattingRule5.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule5.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox69.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule5})
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3500000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.34999999403953552R))
        Me.TextBox69.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox69.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox69.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox69.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox69.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox69.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox69.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox69.StyleName = ""
        Me.TextBox69.Value = "= GetValue(Fields.ClassificacaoModulo_Disc2)"
        '
        'TextBox72
        '
        FormattingRule6.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule6.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox72.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule6})
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9099999666213989R), Telerik.Reporting.Drawing.Unit.Cm(0.35000005364418030R))
        Me.TextBox72.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox72.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox72.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox72.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox72.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox72.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox72.StyleName = ""
        Me.TextBox72.Value = "=Fields.DataModulo_Disc2"
        '
        'TextBox75
        '
        FormattingRule7.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule7.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox75.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule7})
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3500000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.34999999403953552R))
        Me.TextBox75.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox75.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox75.Style.Color = System.Drawing.Color.ForestGreen
        Me.TextBox75.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox75.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox75.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox75.StyleName = ""
        Me.TextBox75.Value = "=Fields.NumModulo_Disc3"
        '
        'TextBox78
        '
        FormattingRule8.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule8.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox78.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule8})
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3500001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.34999999403953552R))
        Me.TextBox78.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox78.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox78.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox78.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox78.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox78.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox78.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox78.StyleName = ""
        Me.TextBox78.Value = "= GetValue(Fields.ClassificacaoModulo_Disc3)"
        '
        'TextBox81
        '
        FormattingRule9.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule9.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox81.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule9})
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9100000858306885R), Telerik.Reporting.Drawing.Unit.Cm(0.35000005364418030R))
        Me.TextBox81.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox81.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox81.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox81.Style.Color = System.Drawing.Color.Black
        Me.TextBox81.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox81.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox81.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox81.StyleName = ""
        Me.TextBox81.Value = "=Fields.DataModulo_Disc3"
        '
        'TextBox110
        '
        FormattingRule10.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule10.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox110.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule10})
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3500000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.34999999403953552R))
        Me.TextBox110.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox110.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox110.Style.Color = System.Drawing.Color.ForestGreen
        Me.TextBox110.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox110.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox110.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox110.StyleName = ""
        Me.TextBox110.Value = "=Fields.NumModulo_Disc4"
        '
        'TextBox113
        '
        FormattingRule11.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule11.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox113.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule11})
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3500000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.34999999403953552R))
        Me.TextBox113.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox113.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox113.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox113.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox113.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox113.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox113.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox113.StyleName = ""
        Me.TextBox113.Value = "= GetValue(Fields.ClassificacaoModulo_Disc4)"
        '
        'TextBox116
        '
        FormattingRule12.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule12.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox116.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule12})
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9100000858306885R), Telerik.Reporting.Drawing.Unit.Cm(0.35000005364418030R))
        Me.TextBox116.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox116.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox116.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox116.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox116.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox116.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox116.StyleName = ""
        Me.TextBox116.Value = "=Fields.DataModulo_Disc4"
        '
        'TextBox119
        '
        FormattingRule13.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule13.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox119.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule13})
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox119.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3500000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.34999999403953552R))
        Me.TextBox119.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox119.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox119.Style.Color = System.Drawing.Color.ForestGreen
        Me.TextBox119.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox119.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox119.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox119.StyleName = ""
        Me.TextBox119.Value = "=Fields.NumModulo_Disc5"
        '
        'TextBox121
        '
        FormattingRule14.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule14.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox121.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule14})
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3499999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.34999999403953552R))
        Me.TextBox121.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox121.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox121.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox121.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox121.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox121.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox121.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox121.StyleName = ""
        Me.TextBox121.Value = "= GetValue(Fields.ClassificacaoModulo_Disc5)"
        '
        'TextBox122
        '
        FormattingRule15.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule15.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox122.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule15})
        Me.TextBox122.Name = "TextBox122"
        Me.TextBox122.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9099999666213989R), Telerik.Reporting.Drawing.Unit.Cm(0.35000005364418030R))
        Me.TextBox122.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox122.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox122.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox122.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox122.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox122.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox122.StyleName = ""
        Me.TextBox122.Value = "=Fields.DataModulo_Disc5"
        '
        'TextBox123
        '
        FormattingRule16.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule16.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox123.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule16})
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3500001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.34999999403953552R))
        Me.TextBox123.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox123.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox123.Style.Color = System.Drawing.Color.ForestGreen
        Me.TextBox123.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox123.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox123.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox123.StyleName = ""
        Me.TextBox123.Value = "=Fields.NumModulo_Disc6"
        '
        'TextBox124
        '
        FormattingRule17.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule17.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox124.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule17})
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3500000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.34999999403953552R))
        Me.TextBox124.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox124.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox124.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox124.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox124.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox124.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox124.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox124.StyleName = ""
        Me.TextBox124.Value = "= GetValue(Fields.ClassificacaoModulo_Disc6)"
        '
        'TextBox125
        '
        FormattingRule18.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule18.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox125.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule18})
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9099999666213989R), Telerik.Reporting.Drawing.Unit.Cm(0.35000005364418030R))
        Me.TextBox125.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox125.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox125.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox125.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox125.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox125.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox125.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox125.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox125.StyleName = ""
        Me.TextBox125.Value = "=Fields.DataModulo_Disc6"
        '
        'Panel1
        '
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2, Me.TextBox4})
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(46.099964141845703R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(29.970552444458008R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        Me.TextBox2.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox2.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox2.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox2.Style.Color = System.Drawing.Color.Navy
        Me.TextBox2.Style.Font.Name = "Arial"
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "Classificação Final: "
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.9971554279327393R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(16.127418518066406R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        Me.TextBox4.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox4.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox4.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox4.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox4.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox4.Style.Color = System.Drawing.Color.Navy
        Me.TextBox4.Style.Font.Bold = True
        Me.TextBox4.Style.Font.Name = "Arial"
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "= ReportItem.Parent.Parent.DataObject.NF_Disc1"
        '
        'Panel2
        '
        Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox5, Me.TextBox6})
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(46.099971771240234R), Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R))
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(30.030048370361328R), Telerik.Reporting.Drawing.Unit.Cm(0.45020008087158203R))
        Me.TextBox5.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox5.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox5.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox5.Style.Color = System.Drawing.Color.Navy
        Me.TextBox5.Style.Font.Name = "Arial"
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "Classificação Final: "
        '
        'TextBox6
        '
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.0031025409698486R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(16.067943572998047R), Telerik.Reporting.Drawing.Unit.Cm(0.45040032267570496R))
        Me.TextBox6.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox6.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox6.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox6.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox6.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox6.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox6.Style.Color = System.Drawing.Color.Navy
        Me.TextBox6.Style.Font.Bold = True
        Me.TextBox6.Style.Font.Name = "Arial"
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "= ReportItem.Parent.Parent.DataObject.NF_Disc2"
        '
        'Panel4
        '
        Me.Panel4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox7, Me.TextBox8})
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(46.099971771240234R), Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R))
        '
        'TextBox7
        '
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(30.008914947509766R), Telerik.Reporting.Drawing.Unit.Cm(0.45090094208717346R))
        Me.TextBox7.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox7.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox7.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox7.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox7.Style.Color = System.Drawing.Color.Navy
        Me.TextBox7.Style.Font.Name = "Arial"
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.Value = "Classificação Final: "
        '
        'TextBox8
        '
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.001091480255127R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(16.087047576904297R), Telerik.Reporting.Drawing.Unit.Cm(0.45090094208717346R))
        Me.TextBox8.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox8.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox8.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox8.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox8.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox8.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox8.Style.Color = System.Drawing.Color.Navy
        Me.TextBox8.Style.Font.Bold = True
        Me.TextBox8.Style.Font.Name = "Arial"
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.Value = "= ReportItem.Parent.Parent.DataObject.NF_Disc3"
        '
        'Panel5
        '
        Me.Panel5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox9, Me.TextBox10})
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(46.099971771240234R), Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R))
        '
        'TextBox9
        '
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(30.050546646118164R), Telerik.Reporting.Drawing.Unit.Cm(0.4508993327617645R))
        Me.TextBox9.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox9.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox9.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox9.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox9.Style.Color = System.Drawing.Color.Navy
        Me.TextBox9.Style.Font.Name = "Arial"
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.Value = "Classificação Final: "
        '
        'TextBox10
        '
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.005253553390503R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(16.04545021057129R), Telerik.Reporting.Drawing.Unit.Cm(0.45090094208717346R))
        Me.TextBox10.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox10.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox10.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox10.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox10.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox10.Style.Color = System.Drawing.Color.Navy
        Me.TextBox10.Style.Font.Bold = True
        Me.TextBox10.Style.Font.Name = "Arial"
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.Value = "= ReportItem.Parent.Parent.DataObject.NF_Disc4"
        '
        'Panel6
        '
        Me.Panel6.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox11, Me.TextBox12})
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(46.099971771240234R), Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R))
        '
        'TextBox11
        '
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(30.141550064086914R), Telerik.Reporting.Drawing.Unit.Cm(0.4503002166748047R))
        Me.TextBox11.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox11.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox11.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox11.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox11.Style.Color = System.Drawing.Color.Navy
        Me.TextBox11.Style.Font.Name = "Arial"
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.Value = "Classificação Final: "
        '
        'TextBox12
        '
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.0143530368804932R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(15.952470779418945R), Telerik.Reporting.Drawing.Unit.Cm(0.45000144839286804R))
        Me.TextBox12.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox12.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox12.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox12.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox12.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox12.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox12.Style.Color = System.Drawing.Color.Navy
        Me.TextBox12.Style.Font.Bold = True
        Me.TextBox12.Style.Font.Name = "Arial"
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.Value = "= ReportItem.Parent.Parent.DataObject.NF_Disc5"
        '
        'Panel7
        '
        Me.Panel7.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox13, Me.TextBox14})
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(46.099971771240234R), Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R))
        '
        'TextBox13
        '
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.904649050440639E-05R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(30.179574966430664R), Telerik.Reporting.Drawing.Unit.Cm(0.4510010778903961R))
        Me.TextBox13.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox13.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox13.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox13.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox13.Style.Color = System.Drawing.Color.Navy
        Me.TextBox13.Style.Font.Name = "Arial"
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.Value = "Classificação Final: "
        '
        'TextBox14
        '
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.0180542469024658R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(15.918421745300293R), Telerik.Reporting.Drawing.Unit.Cm(0.4508998692035675R))
        Me.TextBox14.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox14.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox14.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox14.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox14.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox14.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox14.Style.Color = System.Drawing.Color.Navy
        Me.TextBox14.Style.Font.Bold = True
        Me.TextBox14.Style.Font.Name = "Arial"
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.Value = "= ReportItem.Parent.Parent.DataObject.NF_Disc6"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.28126996755599976R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.659984588623047R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox16.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox16.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.Color = System.Drawing.Color.Navy
        Me.TextBox16.Style.Font.Name = "Arial"
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.Value = "DISCIPLINAS / MÓDULOS"
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.6999998092651367R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.699800491333008R), Telerik.Reporting.Drawing.Unit.Cm(0.49999976158142090R))
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEscola.Value = ""
        '
        'TextBox57
        '
        Me.TextBox57.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(3.3085415363311768R))
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.69989776611328R), Telerik.Reporting.Drawing.Unit.Cm(0.49999976158142090R))
        Me.TextBox57.Style.Color = System.Drawing.Color.Navy
        Me.TextBox57.Style.Font.Bold = False
        Me.TextBox57.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox57.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox57.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox57.Value = "{Fields.NomeCurso} - {Fields.AnoInicioFim}"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(0.052083332091569901R)
        Me.detail.KeepTogether = False
        Me.detail.Name = "detail"
        Me.detail.Style.Visible = False
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(9.1000003814697266R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtNomeEscola, Me.TextBox57, Me.Panel3, Me.TextBox109, Me.TextBox1, Me.TextBox3, Me.pbLogoEsquerda, Me.pbLogoDireita, Me.pbLogoMinTrabalho, Me.pbLogoSoMinEducacao, Me.pbLogoSoMinTrabalho, Me.pbLogoMinEducacao})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'Panel3
        '
        Me.Panel3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox84, Me.PictureBox7, Me.TextBox85, Me.TextBox86, Me.TextBox87, Me.TextBox88, Me.TextBox89, Me.TextBox90, Me.TextBox91, Me.TextBox92, Me.TextBox93, Me.TextBox94, Me.TextBox95, Me.TextBox96, Me.TextBox97, Me.TextBox98, Me.TextBox99, Me.TextBox100, Me.TextBox101, Me.TextBox102, Me.TextBox103, Me.TextBox104, Me.TextBox105, Me.TextBox106, Me.TextBox107, Me.TextBox108})
        Me.Panel3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(4.9493751525878906R))
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(277.0R), Telerik.Reporting.Drawing.Unit.Cm(4.1506242752075195R))
        Me.Panel3.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Panel3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox84
        '
        Me.TextBox84.Angle = 270.0R
        Me.TextBox84.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(4.1505246162414551R))
        Me.TextBox84.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox84.Style.Color = System.Drawing.Color.Navy
        Me.TextBox84.Style.Font.Bold = True
        Me.TextBox84.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox84.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox84.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox84.Value = "Identificação do  Aluno"
        '
        'PictureBox7
        '
        Me.PictureBox7.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.FotoAluno"))
        Me.PictureBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4380000829696655R), Telerik.Reporting.Drawing.Unit.Cm(0.15902788937091827R))
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6619999408721924R), Telerik.Reporting.Drawing.Unit.Cm(3.8726389408111572R))
        Me.PictureBox7.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'TextBox85
        '
        Me.TextBox85.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.4000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.15902788937091827R))
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1000002622604370R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox85.Style.Color = System.Drawing.Color.Navy
        Me.TextBox85.Style.Font.Name = "Arial"
        Me.TextBox85.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox85.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox85.Value = "Nome:"
        '
        'TextBox86
        '
        Me.TextBox86.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.4000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.8975696563720703R))
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9999994039535522R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox86.Style.Color = System.Drawing.Color.Navy
        Me.TextBox86.Style.Font.Name = "Arial"
        Me.TextBox86.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox86.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox86.Value = "Nascido em:"
        '
        'TextBox87
        '
        Me.TextBox87.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.4000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(1.9506248235702515R))
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3999997377395630R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox87.Style.Color = System.Drawing.Color.Navy
        Me.TextBox87.Style.Font.Name = "Arial"
        Me.TextBox87.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox87.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox87.Value = "Filho de:"
        '
        'TextBox88
        '
        Me.TextBox88.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.4000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(2.7552080154418945R))
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4997994899749756R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox88.Style.Color = System.Drawing.Color.Navy
        Me.TextBox88.Style.Font.Name = "Arial"
        Me.TextBox88.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox88.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox88.Value = "Residente em:"
        '
        'TextBox89
        '
        Me.TextBox89.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.3999996185302734R), Telerik.Reporting.Drawing.Unit.Cm(3.5316665172576904R))
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3999997377395630R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox89.Style.Color = System.Drawing.Color.Navy
        Me.TextBox89.Style.Font.Name = "Arial"
        Me.TextBox89.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox89.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox89.Value = "N.º Telf.:"
        '
        'TextBox90
        '
        Me.TextBox90.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.5002002716064453R), Telerik.Reporting.Drawing.Unit.Cm(0.15902788937091827R))
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.9997987747192383R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox90.Style.Color = System.Drawing.Color.Black
        Me.TextBox90.Style.Font.Name = "Arial"
        Me.TextBox90.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox90.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox90.Value = "= Fields.NomeAluno"
        '
        'TextBox91
        '
        Me.TextBox91.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.4001998901367188R), Telerik.Reporting.Drawing.Unit.Cm(0.8975696563720703R))
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0997998714447021R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox91.Style.Color = System.Drawing.Color.Black
        Me.TextBox91.Style.Font.Name = "Arial"
        Me.TextBox91.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox91.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox91.Value = "= Fields.DataNascimento"
        '
        'TextBox92
        '
        Me.TextBox92.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.8001999855041504R), Telerik.Reporting.Drawing.Unit.Cm(1.9506248235702515R))
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.7997998809814453R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox92.Style.Color = System.Drawing.Color.Black
        Me.TextBox92.Style.Font.Name = "Arial"
        Me.TextBox92.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox92.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox92.Value = "= Fields.NomePai"
        '
        'TextBox93
        '
        Me.TextBox93.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.9000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(2.7552082538604736R))
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.699999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.50064611434936523R))
        Me.TextBox93.Style.Color = System.Drawing.Color.Black
        Me.TextBox93.Style.Font.Name = "Arial"
        Me.TextBox93.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox93.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox93.Value = "= Fields.ResidenciaAluno"
        '
        'TextBox94
        '
        Me.TextBox94.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.8001999855041504R), Telerik.Reporting.Drawing.Unit.Cm(3.5316665172576904R))
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6998004913330078R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox94.Style.Color = System.Drawing.Color.Black
        Me.TextBox94.Style.Font.Name = "Arial"
        Me.TextBox94.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox94.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox94.Value = "= Fields.TelefoneAluno"
        '
        'TextBox95
        '
        Me.TextBox95.CanGrow = False
        Me.TextBox95.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.300199508666992R), Telerik.Reporting.Drawing.Unit.Cm(0.89886158704757690R))
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.4996004104614258R), Telerik.Reporting.Drawing.Unit.Cm(0.85176318883895874R))
        Me.TextBox95.Style.Color = System.Drawing.Color.Black
        Me.TextBox95.Style.Font.Name = "Arial"
        Me.TextBox95.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox95.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox95.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox95.TextWrap = True
        Me.TextBox95.Value = "= Fields.FreguesiaNaturalidade"
        '
        'TextBox96
        '
        Me.TextBox96.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.6999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.89821565151214600R))
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox96.Style.Color = System.Drawing.Color.Navy
        Me.TextBox96.Style.Font.Name = "Arial"
        Me.TextBox96.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox96.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox96.Value = "na Freguesia de: "
        '
        'TextBox97
        '
        Me.TextBox97.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.000198364257812R), Telerik.Reporting.Drawing.Unit.Cm(0.15902788937091827R))
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.8195900917053223R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox97.Style.Color = System.Drawing.Color.Black
        Me.TextBox97.Style.Font.Name = "Arial"
        Me.TextBox97.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox97.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox97.Value = "= Fields.TipoIdentificacao"
        '
        'TextBox98
        '
        Me.TextBox98.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.879810333251953R), Telerik.Reporting.Drawing.Unit.Cm(0.15967383980751038R))
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1201899051666260R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox98.Style.Color = System.Drawing.Color.Navy
        Me.TextBox98.Style.Font.Name = "Arial"
        Me.TextBox98.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox98.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox98.Value = "Tipo  Identif.: "
        '
        'TextBox99
        '
        Me.TextBox99.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.968341827392578R), Telerik.Reporting.Drawing.Unit.Cm(0.16031980514526367R))
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6316586732864380R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox99.Style.Color = System.Drawing.Color.Navy
        Me.TextBox99.Style.Font.Name = "Arial"
        Me.TextBox99.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox99.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox99.Value = "Nº Identif.:  "
        '
        'TextBox100
        '
        Me.TextBox100.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.600200653076172R), Telerik.Reporting.Drawing.Unit.Cm(0.16096575558185577R))
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5997998714447021R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox100.Style.Color = System.Drawing.Color.Black
        Me.TextBox100.Style.Font.Name = "Arial"
        Me.TextBox100.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox100.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox100.Value = "= Fields.NumeroIdentificacao"
        '
        'TextBox101
        '
        Me.TextBox101.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.998125076293945R), Telerik.Reporting.Drawing.Unit.Cm(0.89886206388473511R))
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.8036792278289795R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox101.Style.Color = System.Drawing.Color.Navy
        Me.TextBox101.Style.Font.Name = "Arial"
        Me.TextBox101.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox101.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox101.Value = "no Concelho de:  "
        '
        'TextBox102
        '
        Me.TextBox102.CanGrow = False
        Me.TextBox102.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.802003860473633R), Telerik.Reporting.Drawing.Unit.Cm(0.89886206388473511R))
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.3979964256286621R), Telerik.Reporting.Drawing.Unit.Cm(0.85176318883895874R))
        Me.TextBox102.Style.Color = System.Drawing.Color.Black
        Me.TextBox102.Style.Font.Name = "Arial"
        Me.TextBox102.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox102.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox102.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox102.TextWrap = True
        Me.TextBox102.Value = "= Fields.ConcelhoNaturalidade"
        '
        'TextBox103
        '
        Me.TextBox103.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(1.9499782323837280R))
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.91800183057785034R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox103.Style.Color = System.Drawing.Color.Navy
        Me.TextBox103.Style.Font.Name = "Arial"
        Me.TextBox103.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox103.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox103.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox103.Value = "e de"
        '
        'TextBox104
        '
        Me.TextBox104.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.718002319335938R), Telerik.Reporting.Drawing.Unit.Cm(1.9499782323837280R))
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.4819965362548828R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox104.Style.Color = System.Drawing.Color.Black
        Me.TextBox104.Style.Font.Name = "Arial"
        Me.TextBox104.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox104.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox104.Value = "= Fields.NomeMae"
        '
        'TextBox105
        '
        Me.TextBox105.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.300201416015625R), Telerik.Reporting.Drawing.Unit.Cm(2.7552080154418945R))
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.8998003005981445R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox105.Style.Color = System.Drawing.Color.Black
        Me.TextBox105.Style.Font.Name = "Arial"
        Me.TextBox105.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox105.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox105.Value = "= Fields.ConcelhoResidencia"
        '
        'TextBox106
        '
        Me.TextBox106.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.818418502807617R), Telerik.Reporting.Drawing.Unit.Cm(2.7558541297912598R))
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4815819263458252R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox106.Style.Color = System.Drawing.Color.Navy
        Me.TextBox106.Style.Font.Name = "Arial"
        Me.TextBox106.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox106.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox106.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox106.Value = "no Concelho de:"
        '
        'TextBox107
        '
        Me.TextBox107.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.600000381469727R), Telerik.Reporting.Drawing.Unit.Cm(1.2961441278457642R))
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7000015974044800R), Telerik.Reporting.Drawing.Unit.Cm(1.2675464153289795R))
        Me.TextBox107.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox107.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox107.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox107.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox107.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox107.Style.Color = System.Drawing.Color.Navy
        Me.TextBox107.Style.Font.Bold = True
        Me.TextBox107.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox107.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox107.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox107.Value = "Número" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de Processo "
        '
        'TextBox108
        '
        Me.TextBox108.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.600000381469727R), Telerik.Reporting.Drawing.Unit.Cm(2.5638906955718994R))
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7000027894973755R), Telerik.Reporting.Drawing.Unit.Cm(0.68084126710891724R))
        Me.TextBox108.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox108.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox108.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox108.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox108.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox108.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox108.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox108.Value = "= Fields.NumProcesso"
        '
        'TextBox109
        '
        Me.TextBox109.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.6100438311696053E-02R), Telerik.Reporting.Drawing.Unit.Cm(4.3493752479553223R))
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.700000762939453R), Telerik.Reporting.Drawing.Unit.Cm(0.4591660797595978R))
        Me.TextBox109.Style.Color = System.Drawing.Color.Gray
        Me.TextBox109.Style.Font.Bold = True
        Me.TextBox109.Style.Font.Name = "Tahoma"
        Me.TextBox109.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox109.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox109.Value = "Registo Individual do Percurso Escolar"
        '
        'TextBox1
        '
        Me.TextBox1.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left
        Me.TextBox1.CanGrow = False
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(4.0554857254028320R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.700000762939453R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.TextBox1.Style.BorderColor.Bottom = System.Drawing.Color.Navy
        Me.TextBox1.Style.BorderColor.Top = System.Drawing.Color.Green
        Me.TextBox1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox1.Value = " "
        '
        'TextBox3
        '
        Me.TextBox3.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left
        Me.TextBox3.CanGrow = False
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(4.1999998092651367R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.700000762939453R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.TextBox3.Style.BorderColor.Bottom = System.Drawing.Color.Navy
        Me.TextBox3.Style.BorderColor.Top = System.Drawing.Color.Navy
        Me.TextBox3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox3.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox3.Value = " "
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3968749940395355R), Telerik.Reporting.Drawing.Unit.Cm(0.6766667366027832R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(1.4500000476837158R))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.558750152587891R), Telerik.Reporting.Drawing.Unit.Cm(0.6766667366027832R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(1.4500000476837158R))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoMinTrabalho
        '
        Me.pbLogoMinTrabalho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.212916374206543R), Telerik.Reporting.Drawing.Unit.Cm(1.1000000238418579R))
        Me.pbLogoMinTrabalho.Name = "pbLogoMinTrabalho"
        Me.pbLogoMinTrabalho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.619999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.62999999523162842R))
        Me.pbLogoMinTrabalho.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoSoMinEducacao
        '
        Me.pbLogoSoMinEducacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.170832633972168R), Telerik.Reporting.Drawing.Unit.Cm(1.1000000238418579R))
        Me.pbLogoSoMinEducacao.Name = "pbLogoSoMinEducacao"
        Me.pbLogoSoMinEducacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.619999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.62999999523162842R))
        Me.pbLogoSoMinEducacao.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoSoMinTrabalho
        '
        Me.pbLogoSoMinTrabalho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.170832633972168R), Telerik.Reporting.Drawing.Unit.Cm(1.1000000238418579R))
        Me.pbLogoSoMinTrabalho.Name = "pbLogoSoMinTrabalho"
        Me.pbLogoSoMinTrabalho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.619999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.62999999523162842R))
        Me.pbLogoSoMinTrabalho.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoMinEducacao
        '
        Me.pbLogoMinEducacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.864166259765625R), Telerik.Reporting.Drawing.Unit.Cm(1.1000000238418579R))
        Me.pbLogoMinEducacao.Name = "pbLogoMinEducacao"
        Me.pbLogoMinEducacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.619999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.62999999523162842R))
        Me.pbLogoMinEducacao.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'PageFooterSection1
        '
        Me.PageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.19999909400939941R)
        Me.PageFooterSection1.Name = "PageFooterSection1"
        '
        'Relatorio_RIPE_P078a
        '
        Me.DataSource = Me.ObjectDataSource1
        Group1.GroupFooter = Me.groupFooterSection
        Group1.GroupHeader = Me.groupHeaderSection
        Group1.Name = "group15"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Group1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.detail, Me.ReportHeaderSection1, Me.PageFooterSection1})
        Me.Name = "Relatorio_RIPE_P078a"
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Mm(277.16101074218750R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class

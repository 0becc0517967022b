#Region "Namespaces"
Imports System.ComponentModel
Imports System.Drawing
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
#End Region

Namespace P09_Relacao_Horas_Frequentadas_Alunos
    Partial Public Class Relatorio
        Inherits Telerik.Reporting.Report

        #Region "Component Designer generated code"

        ''' <summary>
        ''' Required method for telerik Reporting designer support.
        ''' Do not change the contents of this method with the code editor.
        ''' </summary>
        Private Sub InitializeComponent()
            Me.TextBox123 = New Telerik.Reporting.TextBox
            Me.TextBox91 = New Telerik.Reporting.TextBox
            Me.TextBox124 = New Telerik.Reporting.TextBox
            Me.TextBox125 = New Telerik.Reporting.TextBox
            Me.txtDisc16 = New Telerik.Reporting.TextBox
            Me.TextBox127 = New Telerik.Reporting.TextBox
            Me.TextBox128 = New Telerik.Reporting.TextBox
            Me.txtDisc17 = New Telerik.Reporting.TextBox
            Me.TextBox130 = New Telerik.Reporting.TextBox
            Me.TextBox131 = New Telerik.Reporting.TextBox
            Me.txtDisc18 = New Telerik.Reporting.TextBox
            Me.TextBox133 = New Telerik.Reporting.TextBox
            Me.TextBox134 = New Telerik.Reporting.TextBox
            Me.txtDisc19 = New Telerik.Reporting.TextBox
            Me.TextBox136 = New Telerik.Reporting.TextBox
            Me.TextBox137 = New Telerik.Reporting.TextBox
            Me.txtDisc20 = New Telerik.Reporting.TextBox
            Me.TextBox139 = New Telerik.Reporting.TextBox
            Me.TextBox140 = New Telerik.Reporting.TextBox
            Me.txtDisc21 = New Telerik.Reporting.TextBox
            Me.TextBox142 = New Telerik.Reporting.TextBox
            Me.TextBox143 = New Telerik.Reporting.TextBox
            Me.txtDisc22 = New Telerik.Reporting.TextBox
            Me.TextBox145 = New Telerik.Reporting.TextBox
            Me.TextBox146 = New Telerik.Reporting.TextBox
            Me.txtDisc23 = New Telerik.Reporting.TextBox
            Me.TextBox148 = New Telerik.Reporting.TextBox
            Me.TextBox149 = New Telerik.Reporting.TextBox
            Me.txtDisc24 = New Telerik.Reporting.TextBox
            Me.TextBox151 = New Telerik.Reporting.TextBox
            Me.TextBox152 = New Telerik.Reporting.TextBox
            Me.txtDisc25 = New Telerik.Reporting.TextBox
            Me.TextBox154 = New Telerik.Reporting.TextBox
            Me.TextBox155 = New Telerik.Reporting.TextBox
            Me.txtDisc26 = New Telerik.Reporting.TextBox
            Me.TextBox157 = New Telerik.Reporting.TextBox
            Me.TextBox158 = New Telerik.Reporting.TextBox
            Me.txtDisc27 = New Telerik.Reporting.TextBox
            Me.TextBox160 = New Telerik.Reporting.TextBox
            Me.TextBox161 = New Telerik.Reporting.TextBox
            Me.txtDisc28 = New Telerik.Reporting.TextBox
            Me.TextBox163 = New Telerik.Reporting.TextBox
            Me.TextBox164 = New Telerik.Reporting.TextBox
            Me.txtDisc29 = New Telerik.Reporting.TextBox
            Me.TextBox166 = New Telerik.Reporting.TextBox
            Me.TextBox167 = New Telerik.Reporting.TextBox
            Me.txtDisc30 = New Telerik.Reporting.TextBox
            Me.TextBox169 = New Telerik.Reporting.TextBox
            Me.TextBox170 = New Telerik.Reporting.TextBox
            Me.TextBox171 = New Telerik.Reporting.TextBox
            Me.TextBox11 = New Telerik.Reporting.TextBox
            Me.TextBox172 = New Telerik.Reporting.TextBox
            Me.TextBox6 = New Telerik.Reporting.TextBox
            Me.TextBox14 = New Telerik.Reporting.TextBox
            Me.txtDisc1 = New Telerik.Reporting.TextBox
            Me.TextBox4 = New Telerik.Reporting.TextBox
            Me.TextBox20 = New Telerik.Reporting.TextBox
            Me.txtDisc2 = New Telerik.Reporting.TextBox
            Me.TextBox5 = New Telerik.Reporting.TextBox
            Me.TextBox81 = New Telerik.Reporting.TextBox
            Me.txtDisc3 = New Telerik.Reporting.TextBox
            Me.TextBox17 = New Telerik.Reporting.TextBox
            Me.TextBox26 = New Telerik.Reporting.TextBox
            Me.txtDisc4 = New Telerik.Reporting.TextBox
            Me.TextBox19 = New Telerik.Reporting.TextBox
            Me.TextBox29 = New Telerik.Reporting.TextBox
            Me.txtDisc5 = New Telerik.Reporting.TextBox
            Me.TextBox23 = New Telerik.Reporting.TextBox
            Me.TextBox34 = New Telerik.Reporting.TextBox
            Me.txtDisc6 = New Telerik.Reporting.TextBox
            Me.TextBox31 = New Telerik.Reporting.TextBox
            Me.TextBox39 = New Telerik.Reporting.TextBox
            Me.txtDisc7 = New Telerik.Reporting.TextBox
            Me.TextBox36 = New Telerik.Reporting.TextBox
            Me.TextBox44 = New Telerik.Reporting.TextBox
            Me.txtDisc8 = New Telerik.Reporting.TextBox
            Me.TextBox41 = New Telerik.Reporting.TextBox
            Me.TextBox49 = New Telerik.Reporting.TextBox
            Me.txtDisc9 = New Telerik.Reporting.TextBox
            Me.TextBox46 = New Telerik.Reporting.TextBox
            Me.TextBox54 = New Telerik.Reporting.TextBox
            Me.txtDisc10 = New Telerik.Reporting.TextBox
            Me.TextBox51 = New Telerik.Reporting.TextBox
            Me.TextBox59 = New Telerik.Reporting.TextBox
            Me.txtDisc11 = New Telerik.Reporting.TextBox
            Me.TextBox56 = New Telerik.Reporting.TextBox
            Me.TextBox70 = New Telerik.Reporting.TextBox
            Me.txtDisc12 = New Telerik.Reporting.TextBox
            Me.TextBox61 = New Telerik.Reporting.TextBox
            Me.TextBox69 = New Telerik.Reporting.TextBox
            Me.txtDisc13 = New Telerik.Reporting.TextBox
            Me.TextBox66 = New Telerik.Reporting.TextBox
            Me.TextBox74 = New Telerik.Reporting.TextBox
            Me.txtDisc14 = New Telerik.Reporting.TextBox
            Me.TextBox71 = New Telerik.Reporting.TextBox
            Me.TextBox79 = New Telerik.Reporting.TextBox
            Me.txtDisc15 = New Telerik.Reporting.TextBox
            Me.TextBox76 = New Telerik.Reporting.TextBox
            Me.TextBox84 = New Telerik.Reporting.TextBox
            Me.TextBox78 = New Telerik.Reporting.TextBox
            Me.GroupFooterSection1 = New Telerik.Reporting.GroupFooterSection
            Me.Table2 = New Telerik.Reporting.Table
            Me.TextBox90 = New Telerik.Reporting.TextBox
            Me.TextBox120 = New Telerik.Reporting.TextBox
            Me.TextBox119 = New Telerik.Reporting.TextBox
            Me.TextBox89 = New Telerik.Reporting.TextBox
            Me.TextBox122 = New Telerik.Reporting.TextBox
            Me.TextBox92 = New Telerik.Reporting.TextBox
            Me.TextBox94 = New Telerik.Reporting.TextBox
            Me.TextBox96 = New Telerik.Reporting.TextBox
            Me.TextBox98 = New Telerik.Reporting.TextBox
            Me.TextBox100 = New Telerik.Reporting.TextBox
            Me.TextBox102 = New Telerik.Reporting.TextBox
            Me.TextBox104 = New Telerik.Reporting.TextBox
            Me.TextBox106 = New Telerik.Reporting.TextBox
            Me.TextBox108 = New Telerik.Reporting.TextBox
            Me.TextBox110 = New Telerik.Reporting.TextBox
            Me.TextBox112 = New Telerik.Reporting.TextBox
            Me.TextBox113 = New Telerik.Reporting.TextBox
            Me.TextBox115 = New Telerik.Reporting.TextBox
            Me.TextBox117 = New Telerik.Reporting.TextBox
            Me.TextBox93 = New Telerik.Reporting.TextBox
            Me.TextBox95 = New Telerik.Reporting.TextBox
            Me.TextBox97 = New Telerik.Reporting.TextBox
            Me.TextBox99 = New Telerik.Reporting.TextBox
            Me.TextBox101 = New Telerik.Reporting.TextBox
            Me.TextBox103 = New Telerik.Reporting.TextBox
            Me.TextBox105 = New Telerik.Reporting.TextBox
            Me.TextBox107 = New Telerik.Reporting.TextBox
            Me.TextBox109 = New Telerik.Reporting.TextBox
            Me.TextBox111 = New Telerik.Reporting.TextBox
            Me.TextBox121 = New Telerik.Reporting.TextBox
            Me.TextBox114 = New Telerik.Reporting.TextBox
            Me.TextBox116 = New Telerik.Reporting.TextBox
            Me.TextBox174 = New Telerik.Reporting.TextBox
            Me.TextBox88 = New Telerik.Reporting.TextBox
            Me.GroupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection
            Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection
            Me.txtRelacaoHoras = New Telerik.Reporting.TextBox
            Me.Shape2 = New Telerik.Reporting.Shape
            Me.Shape1 = New Telerik.Reporting.Shape
            Me.txtNomeEscola = New Telerik.Reporting.TextBox
            Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox
            Me.pbLogoDireita = New Telerik.Reporting.PictureBox
            Me.txtCursoAnoIF = New Telerik.Reporting.TextBox
            Me.pbLogoMinTrabalho = New Telerik.Reporting.PictureBox
            Me.pbLogoSoMinEducacao = New Telerik.Reporting.PictureBox
            Me.pbLogoSoMinTrabalho = New Telerik.Reporting.PictureBox
            Me.pbLogoMinEducacao = New Telerik.Reporting.PictureBox
            Me.txtNomeTurma = New Telerik.Reporting.TextBox
            Me.TextBox1 = New Telerik.Reporting.TextBox
            Me.txtAnoLetivo = New Telerik.Reporting.TextBox
            Me.txtDataXaY = New Telerik.Reporting.TextBox
            Me.detail = New Telerik.Reporting.DetailSection
            Me.Table1 = New Telerik.Reporting.Table
            Me.TextBox7 = New Telerik.Reporting.TextBox
            Me.TextBox9 = New Telerik.Reporting.TextBox
            Me.TextBox10 = New Telerik.Reporting.TextBox
            Me.TextBox8 = New Telerik.Reporting.TextBox
            Me.TextBox18 = New Telerik.Reporting.TextBox
            Me.TextBox24 = New Telerik.Reporting.TextBox
            Me.TextBox25 = New Telerik.Reporting.TextBox
            Me.TextBox32 = New Telerik.Reporting.TextBox
            Me.TextBox37 = New Telerik.Reporting.TextBox
            Me.TextBox42 = New Telerik.Reporting.TextBox
            Me.TextBox47 = New Telerik.Reporting.TextBox
            Me.TextBox52 = New Telerik.Reporting.TextBox
            Me.TextBox57 = New Telerik.Reporting.TextBox
            Me.TextBox62 = New Telerik.Reporting.TextBox
            Me.TextBox67 = New Telerik.Reporting.TextBox
            Me.TextBox72 = New Telerik.Reporting.TextBox
            Me.TextBox77 = New Telerik.Reporting.TextBox
            Me.TextBox82 = New Telerik.Reporting.TextBox
            Me.TextBox87 = New Telerik.Reporting.TextBox
            Me.TextBox15 = New Telerik.Reporting.TextBox
            Me.TextBox21 = New Telerik.Reporting.TextBox
            Me.TextBox27 = New Telerik.Reporting.TextBox
            Me.TextBox30 = New Telerik.Reporting.TextBox
            Me.TextBox35 = New Telerik.Reporting.TextBox
            Me.TextBox40 = New Telerik.Reporting.TextBox
            Me.TextBox45 = New Telerik.Reporting.TextBox
            Me.TextBox50 = New Telerik.Reporting.TextBox
            Me.TextBox55 = New Telerik.Reporting.TextBox
            Me.TextBox60 = New Telerik.Reporting.TextBox
            Me.TextBox65 = New Telerik.Reporting.TextBox
            Me.TextBox64 = New Telerik.Reporting.TextBox
            Me.TextBox75 = New Telerik.Reporting.TextBox
            Me.TextBox80 = New Telerik.Reporting.TextBox
            Me.TextBox85 = New Telerik.Reporting.TextBox
            Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection
            Me.TextBox179 = New Telerik.Reporting.TextBox
            Me.TextBox178 = New Telerik.Reporting.TextBox
            Me.TextBox177 = New Telerik.Reporting.TextBox
            Me.pbLogoRodape = New Telerik.Reporting.PictureBox
            Me.txtEscolaLicenciada = New Telerik.Reporting.TextBox
            Me.txtEmpresa = New Telerik.Reporting.TextBox
            Me.txtNomeMod = New Telerik.Reporting.TextBox
            Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource
            CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.TextBox123.Name = "TextBox123"
            Me.TextBox123.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0!), Telerik.Reporting.Drawing.Unit.Cm(1.0!))
            Me.TextBox123.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox123.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox123.Style.Color = System.Drawing.Color.Navy
            Me.TextBox123.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
            Me.TextBox123.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox123.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox123.StyleName = ""
            Me.TextBox123.Value = "N.º Proc."
            '
            'TextBox91
            '
            Me.TextBox91.Name = "TextBox91"
            Me.TextBox91.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.91!), Telerik.Reporting.Drawing.Unit.Cm(1.0!))
            Me.TextBox91.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox91.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox91.Style.Color = System.Drawing.Color.Navy
            Me.TextBox91.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
            Me.TextBox91.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox91.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox91.StyleName = ""
            Me.TextBox91.Value = "NOME"
            '
            'TextBox124
            '
            Me.TextBox124.Name = "TextBox124"
            Me.TextBox124.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.56000006!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
            Me.TextBox124.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox124.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox124.Style.Color = System.Drawing.Color.Green
            Me.TextBox124.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
            Me.TextBox124.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox124.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox124.Value = "T"
            '
            'TextBox125
            '
            Me.TextBox125.Name = "TextBox125"
            Me.TextBox125.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.77!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
            Me.TextBox125.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox125.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox125.Style.Color = System.Drawing.Color.Maroon
            Me.TextBox125.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
            Me.TextBox125.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox125.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox125.StyleName = ""
            Me.TextBox125.Value = "H"
            '
            'txtDisc16
            '
            Me.txtDisc16.Name = "txtDisc16"
            Me.txtDisc16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.33!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
            Me.txtDisc16.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.txtDisc16.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtDisc16.Style.Color = System.Drawing.Color.Navy
            Me.txtDisc16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
            Me.txtDisc16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtDisc16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtDisc16.StyleName = ""
            Me.txtDisc16.Value = ""
            '
            'TextBox127
            '
            Me.TextBox127.Name = "TextBox127"
            Me.TextBox127.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.56!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
            Me.TextBox127.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox127.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox127.Style.Color = System.Drawing.Color.Green
            Me.TextBox127.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
            Me.TextBox127.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox127.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox127.Value = "T"
            '
            'TextBox128
            '
            Me.TextBox128.Name = "TextBox128"
            Me.TextBox128.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.77000004!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
            Me.TextBox128.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox128.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox128.Style.Color = System.Drawing.Color.Maroon
            Me.TextBox128.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
            Me.TextBox128.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox128.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox128.StyleName = ""
            Me.TextBox128.Value = "H"
            '
            'txtDisc17
            '
            Me.txtDisc17.Name = "txtDisc17"
            Me.txtDisc17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3300003!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
            Me.txtDisc17.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.txtDisc17.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtDisc17.Style.Color = System.Drawing.Color.Navy
            Me.txtDisc17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
            Me.txtDisc17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtDisc17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtDisc17.StyleName = ""
            Me.txtDisc17.Value = ""
            '
            'TextBox130
            '
            Me.TextBox130.Name = "TextBox130"
            Me.TextBox130.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.56!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
            Me.TextBox130.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox130.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox130.Style.Color = System.Drawing.Color.Green
            Me.TextBox130.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
            Me.TextBox130.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox130.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox130.Value = "T"
            '
            'TextBox131
            '
            Me.TextBox131.Name = "TextBox131"
            Me.TextBox131.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.77000004!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
            Me.TextBox131.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox131.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox131.Style.Color = System.Drawing.Color.Maroon
            Me.TextBox131.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
            Me.TextBox131.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox131.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox131.StyleName = ""
            Me.TextBox131.Value = "H"
            '
            'txtDisc18
            '
            Me.txtDisc18.Name = "txtDisc18"
            Me.txtDisc18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.33!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
            Me.txtDisc18.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.txtDisc18.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtDisc18.Style.Color = System.Drawing.Color.Navy
            Me.txtDisc18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
            Me.txtDisc18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtDisc18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtDisc18.StyleName = ""
            Me.txtDisc18.Value = ""
            '
            'TextBox133
            '
            Me.TextBox133.Name = "TextBox133"
            Me.TextBox133.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.56000006!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
            Me.TextBox133.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox133.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox133.Style.Color = System.Drawing.Color.Green
            Me.TextBox133.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
            Me.TextBox133.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox133.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox133.Value = "T"
            '
            'TextBox134
            '
            Me.TextBox134.Name = "TextBox134"
            Me.TextBox134.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.77!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
            Me.TextBox134.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox134.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox134.Style.Color = System.Drawing.Color.Maroon
            Me.TextBox134.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
            Me.TextBox134.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox134.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox134.StyleName = ""
            Me.TextBox134.Value = "H"
            '
            'txtDisc19
            '
            Me.txtDisc19.Name = "txtDisc19"
            Me.txtDisc19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.33!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
            Me.txtDisc19.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.txtDisc19.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtDisc19.Style.Color = System.Drawing.Color.Navy
            Me.txtDisc19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
            Me.txtDisc19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtDisc19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtDisc19.StyleName = ""
            Me.txtDisc19.Value = ""
            '
            'TextBox136
            '
            Me.TextBox136.Name = "TextBox136"
            Me.TextBox136.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.56000006!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
            Me.TextBox136.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox136.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox136.Style.Color = System.Drawing.Color.Green
            Me.TextBox136.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
            Me.TextBox136.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox136.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox136.Value = "T"
            '
            'TextBox137
            '
            Me.TextBox137.Name = "TextBox137"
            Me.TextBox137.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.77!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
            Me.TextBox137.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox137.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox137.Style.Color = System.Drawing.Color.Maroon
            Me.TextBox137.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
            Me.TextBox137.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox137.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox137.StyleName = ""
            Me.TextBox137.Value = "H"
            '
            'txtDisc20
            '
            Me.txtDisc20.Name = "txtDisc20"
            Me.txtDisc20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.33!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
            Me.txtDisc20.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.txtDisc20.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtDisc20.Style.Color = System.Drawing.Color.Navy
            Me.txtDisc20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
            Me.txtDisc20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtDisc20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtDisc20.StyleName = ""
            Me.txtDisc20.Value = ""
            '
            'TextBox139
            '
            Me.TextBox139.Name = "TextBox139"
            Me.TextBox139.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.56000006!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
            Me.TextBox139.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox139.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox139.Style.Color = System.Drawing.Color.Green
            Me.TextBox139.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
            Me.TextBox139.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox139.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox139.Value = "T"
            '
            'TextBox140
            '
            Me.TextBox140.Name = "TextBox140"
            Me.TextBox140.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.77!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
            Me.TextBox140.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox140.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox140.Style.Color = System.Drawing.Color.Maroon
            Me.TextBox140.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
            Me.TextBox140.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox140.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox140.StyleName = ""
            Me.TextBox140.Value = "H"
            '
            'txtDisc21
            '
            Me.txtDisc21.Name = "txtDisc21"
            Me.txtDisc21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.33!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
            Me.txtDisc21.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.txtDisc21.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtDisc21.Style.Color = System.Drawing.Color.Navy
            Me.txtDisc21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
            Me.txtDisc21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtDisc21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtDisc21.StyleName = ""
            Me.txtDisc21.Value = ""
            '
            'TextBox142
            '
            Me.TextBox142.Name = "TextBox142"
            Me.TextBox142.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.56!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
            Me.TextBox142.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox142.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox142.Style.Color = System.Drawing.Color.Green
            Me.TextBox142.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
            Me.TextBox142.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox142.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox142.Value = "T"
            '
            'TextBox143
            '
            Me.TextBox143.Name = "TextBox143"
            Me.TextBox143.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.77!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
            Me.TextBox143.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox143.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox143.Style.Color = System.Drawing.Color.Maroon
            Me.TextBox143.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
            Me.TextBox143.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox143.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox143.StyleName = ""
            Me.TextBox143.Value = "H"
            '
            'txtDisc22
            '
            Me.txtDisc22.Name = "txtDisc22"
            Me.txtDisc22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.33!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
            Me.txtDisc22.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.txtDisc22.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtDisc22.Style.Color = System.Drawing.Color.Navy
            Me.txtDisc22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
            Me.txtDisc22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtDisc22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtDisc22.StyleName = ""
            Me.txtDisc22.Value = ""
            '
            'TextBox145
            '
            Me.TextBox145.Name = "TextBox145"
            Me.TextBox145.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.56000006!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
            Me.TextBox145.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox145.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox145.Style.Color = System.Drawing.Color.Green
            Me.TextBox145.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
            Me.TextBox145.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox145.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox145.Value = "T"
            '
            'TextBox146
            '
            Me.TextBox146.Name = "TextBox146"
            Me.TextBox146.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.77!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
            Me.TextBox146.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox146.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox146.Style.Color = System.Drawing.Color.Maroon
            Me.TextBox146.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
            Me.TextBox146.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox146.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox146.StyleName = ""
            Me.TextBox146.Value = "H"
            '
            'txtDisc23
            '
            Me.txtDisc23.Name = "txtDisc23"
            Me.txtDisc23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.33!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
            Me.txtDisc23.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.txtDisc23.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtDisc23.Style.Color = System.Drawing.Color.Navy
            Me.txtDisc23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
            Me.txtDisc23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtDisc23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtDisc23.StyleName = ""
            Me.txtDisc23.Value = ""
            '
            'TextBox148
            '
            Me.TextBox148.Name = "TextBox148"
            Me.TextBox148.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.56!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
            Me.TextBox148.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox148.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox148.Style.Color = System.Drawing.Color.Green
            Me.TextBox148.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
            Me.TextBox148.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox148.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox148.Value = "T"
            '
            'TextBox149
            '
            Me.TextBox149.Name = "TextBox149"
            Me.TextBox149.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.77000004!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
            Me.TextBox149.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox149.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox149.Style.Color = System.Drawing.Color.Maroon
            Me.TextBox149.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
            Me.TextBox149.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox149.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox149.StyleName = ""
            Me.TextBox149.Value = "H"
            '
            'txtDisc24
            '
            Me.txtDisc24.Name = "txtDisc24"
            Me.txtDisc24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.33!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
            Me.txtDisc24.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.txtDisc24.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtDisc24.Style.Color = System.Drawing.Color.Navy
            Me.txtDisc24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
            Me.txtDisc24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtDisc24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtDisc24.StyleName = ""
            Me.txtDisc24.Value = ""
            '
            'TextBox151
            '
            Me.TextBox151.Name = "TextBox151"
            Me.TextBox151.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.56!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
            Me.TextBox151.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox151.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox151.Style.Color = System.Drawing.Color.Green
            Me.TextBox151.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
            Me.TextBox151.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox151.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox151.Value = "T"
            '
            'TextBox152
            '
            Me.TextBox152.Name = "TextBox152"
            Me.TextBox152.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.77000004!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
            Me.TextBox152.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox152.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox152.Style.Color = System.Drawing.Color.Maroon
            Me.TextBox152.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
            Me.TextBox152.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox152.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox152.StyleName = ""
            Me.TextBox152.Value = "H"
            '
            'txtDisc25
            '
            Me.txtDisc25.Name = "txtDisc25"
            Me.txtDisc25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.33!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
            Me.txtDisc25.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.txtDisc25.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtDisc25.Style.Color = System.Drawing.Color.Navy
            Me.txtDisc25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
            Me.txtDisc25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtDisc25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtDisc25.StyleName = ""
            Me.txtDisc25.Value = ""
            '
            'TextBox154
            '
            Me.TextBox154.Name = "TextBox154"
            Me.TextBox154.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.56!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
            Me.TextBox154.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox154.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox154.Style.Color = System.Drawing.Color.Green
            Me.TextBox154.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
            Me.TextBox154.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox154.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox154.Value = "T"
            '
            'TextBox155
            '
            Me.TextBox155.Name = "TextBox155"
            Me.TextBox155.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.77!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
            Me.TextBox155.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox155.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox155.Style.Color = System.Drawing.Color.Maroon
            Me.TextBox155.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
            Me.TextBox155.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox155.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox155.StyleName = ""
            Me.TextBox155.Value = "H"
            '
            'txtDisc26
            '
            Me.txtDisc26.Name = "txtDisc26"
            Me.txtDisc26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3299999!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
            Me.txtDisc26.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.txtDisc26.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtDisc26.Style.Color = System.Drawing.Color.Navy
            Me.txtDisc26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
            Me.txtDisc26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtDisc26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtDisc26.StyleName = ""
            Me.txtDisc26.Value = ""
            '
            'TextBox157
            '
            Me.TextBox157.Name = "TextBox157"
            Me.TextBox157.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.56000006!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
            Me.TextBox157.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox157.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox157.Style.Color = System.Drawing.Color.Green
            Me.TextBox157.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
            Me.TextBox157.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox157.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox157.Value = "T"
            '
            'TextBox158
            '
            Me.TextBox158.Name = "TextBox158"
            Me.TextBox158.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.77!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
            Me.TextBox158.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox158.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox158.Style.Color = System.Drawing.Color.Maroon
            Me.TextBox158.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
            Me.TextBox158.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox158.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox158.StyleName = ""
            Me.TextBox158.Value = "H"
            '
            'txtDisc27
            '
            Me.txtDisc27.Name = "txtDisc27"
            Me.txtDisc27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3299999!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
            Me.txtDisc27.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.txtDisc27.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtDisc27.Style.Color = System.Drawing.Color.Navy
            Me.txtDisc27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
            Me.txtDisc27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtDisc27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtDisc27.StyleName = ""
            Me.txtDisc27.Value = ""
            '
            'TextBox160
            '
            Me.TextBox160.Name = "TextBox160"
            Me.TextBox160.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.56!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
            Me.TextBox160.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox160.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox160.Style.Color = System.Drawing.Color.Green
            Me.TextBox160.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
            Me.TextBox160.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox160.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox160.Value = "T"
            '
            'TextBox161
            '
            Me.TextBox161.Name = "TextBox161"
            InitializeComponentPart2()
            InitializeComponentPart3()
            InitializeComponentPart4()
            InitializeComponentPart5()
            InitializeComponentPart6()
        End Sub

        #End Region
    End Class
End Namespace

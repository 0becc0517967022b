Namespace Relatorios.Alunos
Partial Class CC01
    Inherits Telerik.Reporting.Report

#Region " Component Designer generated code "

    Private Sub InitializeComponent()
        Dim formattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule3 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule5 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule7 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule9 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule11 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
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
        Dim Disciplinas_5_11 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim structure1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.TextBox132 = New Telerik.Reporting.TextBox()
        Me.txtDisc1 = New Telerik.Reporting.TextBox()
        Me.txtDisc2 = New Telerik.Reporting.TextBox()
        Me.txtDisc3 = New Telerik.Reporting.TextBox()
        Me.TextBox201 = New Telerik.Reporting.TextBox()
        Me.TextBox202 = New Telerik.Reporting.TextBox()
        Me.TextBox203 = New Telerik.Reporting.TextBox()
        Me.TextBox221 = New Telerik.Reporting.TextBox()
        Me.TextBox204 = New Telerik.Reporting.TextBox()
        Me.TextBox206 = New Telerik.Reporting.TextBox()
        Me.TextBox207 = New Telerik.Reporting.TextBox()
        Me.TextBox208 = New Telerik.Reporting.TextBox()
        Me.TextBox209 = New Telerik.Reporting.TextBox()
        Me.TextBox210 = New Telerik.Reporting.TextBox()
        Me.TextBox211 = New Telerik.Reporting.TextBox()
        Me.TextBox212 = New Telerik.Reporting.TextBox()
        Me.TextBox213 = New Telerik.Reporting.TextBox()
        Me.TextBox214 = New Telerik.Reporting.TextBox()
        Me.TextBox215 = New Telerik.Reporting.TextBox()
        Me.TextBox216 = New Telerik.Reporting.TextBox()
        Me.TextBox144 = New Telerik.Reporting.TextBox()
        Me.TextBox146 = New Telerik.Reporting.TextBox()
        Me.TextBox148 = New Telerik.Reporting.TextBox()
        Me.TextBox150 = New Telerik.Reporting.TextBox()
        Me.TextBox152 = New Telerik.Reporting.TextBox()
        Me.TextBox154 = New Telerik.Reporting.TextBox()
        Me.TextBox159 = New Telerik.Reporting.TextBox()
        Me.FooterDisciplinas35a51 = New Telerik.Reporting.GroupFooterSection()
        Me.txtTotalAlunos = New Telerik.Reporting.TextBox()
        Me.HeaderDisciplinas35a51 = New Telerik.Reporting.GroupHeaderSection()
        Me.tblAlunos = New Telerik.Reporting.Table()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.txtRowDisc1 = New Telerik.Reporting.TextBox()
        Me.txtRowDisc2 = New Telerik.Reporting.TextBox()
        Me.txtRowDisc3 = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.txtAnoLetivoAnoTurma = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.TextBox56 = New Telerik.Reporting.TextBox()
        Me.txtTelfEscola = New Telerik.Reporting.TextBox()
        Me.txtFaxEscola = New Telerik.Reporting.TextBox()
        Me.txtEmailEscola = New Telerik.Reporting.TextBox()
        Me.txtIDRelatorio = New Telerik.Reporting.TextBox()
        Me.txtMoradaEscola = New Telerik.Reporting.TextBox()
        Me.TextBox66 = New Telerik.Reporting.TextBox()
        Me.TextBox164 = New Telerik.Reporting.TextBox()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.Table5 = New Telerik.Reporting.Table()
        Me.TextBox181 = New Telerik.Reporting.TextBox()
        Me.TextBox182 = New Telerik.Reporting.TextBox()
        Me.TextBox183 = New Telerik.Reporting.TextBox()
        Me.TextBox184 = New Telerik.Reporting.TextBox()
        Me.TextBox185 = New Telerik.Reporting.TextBox()
        Me.TextBox186 = New Telerik.Reporting.TextBox()
        Me.TextBox187 = New Telerik.Reporting.TextBox()
        Me.TextBox188 = New Telerik.Reporting.TextBox()
        Me.TextBox189 = New Telerik.Reporting.TextBox()
        Me.TextBox190 = New Telerik.Reporting.TextBox()
        Me.TextBox191 = New Telerik.Reporting.TextBox()
        Me.TextBox192 = New Telerik.Reporting.TextBox()
        Me.TextBox193 = New Telerik.Reporting.TextBox()
        Me.TextBox194 = New Telerik.Reporting.TextBox()
        Me.TextBox195 = New Telerik.Reporting.TextBox()
        Me.TextBox200 = New Telerik.Reporting.TextBox()
        Me.TextBox145 = New Telerik.Reporting.TextBox()
        Me.TextBox147 = New Telerik.Reporting.TextBox()
        Me.TextBox149 = New Telerik.Reporting.TextBox()
        Me.TextBox151 = New Telerik.Reporting.TextBox()
        Me.TextBox153 = New Telerik.Reporting.TextBox()
        Me.TextBox158 = New Telerik.Reporting.TextBox()
        Me.TextBox160 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox34
        '
        Me.TextBox34.CanGrow = False
        Me.TextBox34.Multiline = True
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4037100076675415R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.TextBox34.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox34.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox34.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox34.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox34.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox34.Style.Color = System.Drawing.Color.Navy
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox34.Value = "N.º Proc."
        '
        'TextBox35
        '
        Me.TextBox35.CanGrow = False
        Me.TextBox35.Multiline = True
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.373015880584717R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.TextBox35.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox35.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox35.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox35.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox35.Style.Color = System.Drawing.Color.Navy
        Me.TextBox35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox35.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox35.Value = "Nome do aluno"
        '
        'TextBox132
        '
        Me.TextBox132.Angle = 0.0R
        Me.TextBox132.CanGrow = False
        Me.TextBox132.Multiline = True
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.209624767303467R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.TextBox132.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox132.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox132.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox132.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox132.Style.Color = System.Drawing.Color.Navy
        Me.TextBox132.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox132.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox132.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.TextBox132.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox132.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox132.Value = "Turma"
        '
        'txtDisc1
        '
        Me.txtDisc1.Angle = 0.0R
        Me.txtDisc1.CanGrow = False
        Me.txtDisc1.KeepTogether = True
        Me.txtDisc1.Multiline = True
        Me.txtDisc1.Name = "txtDisc1"
        Me.txtDisc1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0929176807403564R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.txtDisc1.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc1.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtDisc1.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtDisc1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDisc1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.txtDisc1.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtDisc1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisc1.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.txtDisc1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc1.StyleName = ""
        Me.txtDisc1.TextWrap = True
        Me.txtDisc1.Value = "Documento"
        '
        'txtDisc2
        '
        Me.txtDisc2.Angle = 0.0R
        Me.txtDisc2.CanGrow = False
        Me.txtDisc2.Multiline = True
        Me.txtDisc2.Name = "txtDisc2"
        Me.txtDisc2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8229169845581055R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.txtDisc2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc2.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtDisc2.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtDisc2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDisc2.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtDisc2.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisc2.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.txtDisc2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc2.Value = "Validade"
        '
        'txtDisc3
        '
        Me.txtDisc3.Angle = 0.0R
        Me.txtDisc3.CanGrow = False
        Me.txtDisc3.Multiline = True
        Me.txtDisc3.Name = "txtDisc3"
        Me.txtDisc3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0664587020874023R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.txtDisc3.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc3.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtDisc3.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtDisc3.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtDisc3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDisc3.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc3.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtDisc3.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisc3.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.txtDisc3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc3.Value = "Situação"
        '
        'TextBox201
        '
        Me.TextBox201.Name = "TextBox201"
        Me.TextBox201.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6950397491455078R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox201.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox201.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox201.Style.Font.Bold = True
        Me.TextBox201.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox201.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox201.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox201.Value = "Alunos - {Count(Fields.Nome)}             "
        '
        'TextBox202
        '
        Me.TextBox202.Name = "TextBox202"
        Me.TextBox202.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8909525871276855R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox202.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox202.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox202.Style.Color = System.Drawing.Color.Gray
        Me.TextBox202.Style.Font.Bold = False
        Me.TextBox202.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox202.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox202.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox202.Value = "Alunos por Disciplina"
        '
        'TextBox203
        '
        Me.TextBox203.Format = "{0:N1}"
        Me.TextBox203.Name = "TextBox203"
        Me.TextBox203.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.718999981880188R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox203.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox203.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox203.Style.Color = System.Drawing.Color.Black
        Me.TextBox203.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox203.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox203.Value = "= Avg(CDbl(Fields.Idade))"
        '
        'TextBox221
        '
        Me.TextBox221.Name = "TextBox221"
        Me.TextBox221.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox221.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox221.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox221.Style.Color = System.Drawing.Color.Black
        Me.TextBox221.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox221.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox221.Value = "= Count(IIf(Fields.RT_Disc18 = ""X"",1, Null))"
        '
        'TextBox204
        '
        Me.TextBox204.Name = "TextBox204"
        Me.TextBox204.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49974173307418823R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox204.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox204.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox204.Style.Color = System.Drawing.Color.Black
        Me.TextBox204.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox204.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox204.Value = "= Count(IIf(Fields.RT_Disc19 = ""X"", 1, Null))"
        '
        'TextBox206
        '
        Me.TextBox206.Name = "TextBox206"
        Me.TextBox206.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox206.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox206.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox206.Style.Color = System.Drawing.Color.Black
        Me.TextBox206.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox206.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox206.Value = "= Count(IIf(Fields.RT_Disc20 = ""X"", 1, Null))"
        '
        'TextBox207
        '
        Me.TextBox207.Name = "TextBox207"
        Me.TextBox207.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox207.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox207.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox207.Style.Color = System.Drawing.Color.Black
        Me.TextBox207.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox207.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox207.Value = "= Count(IIf(Fields.RT_Disc21 = ""X"", 1, Null))"
        '
        'TextBox208
        '
        Me.TextBox208.Name = "TextBox208"
        Me.TextBox208.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox208.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox208.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox208.Style.Color = System.Drawing.Color.Black
        Me.TextBox208.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox208.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox208.Value = "= Count(IIf(Fields.RT_Disc22 = ""X"", 1, Null))"
        '
        'TextBox209
        '
        Me.TextBox209.Name = "TextBox209"
        Me.TextBox209.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox209.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox209.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox209.Style.Color = System.Drawing.Color.Black
        Me.TextBox209.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox209.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox209.Value = "= Count(IIf(Fields.RT_Disc23 = ""X"", 1, Null)"
        '
        'TextBox210
        '
        Me.TextBox210.Name = "TextBox210"
        Me.TextBox210.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox210.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox210.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox210.Style.Color = System.Drawing.Color.Black
        Me.TextBox210.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox210.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox210.Value = "= Count(IIf(Fields.RT_Disc24 = ""X"", 1, Null))"
        '
        'TextBox211
        '
        Me.TextBox211.Name = "TextBox211"
        Me.TextBox211.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox211.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox211.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox211.Style.Color = System.Drawing.Color.Black
        Me.TextBox211.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox211.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox211.Value = "= Count(IIf(Fields.RT_Disc25 = ""X"", 1, Null))"
        '
        'TextBox212
        '
        Me.TextBox212.Name = "TextBox212"
        Me.TextBox212.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox212.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox212.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox212.Style.Color = System.Drawing.Color.Black
        Me.TextBox212.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox212.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox212.Value = "= Count(IIf(Fields.RT_Disc26 = ""X"", 1, Null))"
        '
        'TextBox213
        '
        Me.TextBox213.Name = "TextBox213"
        Me.TextBox213.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox213.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox213.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox213.Style.Color = System.Drawing.Color.Black
        Me.TextBox213.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox213.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox213.Value = "= Count(IIf(Fields.RT_Disc27 = ""X"", 1, Null))"
        '
        'TextBox214
        '
        Me.TextBox214.Name = "TextBox214"
        Me.TextBox214.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox214.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox214.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox214.Style.Color = System.Drawing.Color.Black
        Me.TextBox214.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox214.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox214.Value = "= Count(IIf(Fields.RT_Disc28 = ""X"", 1, Null))"
        '
        'TextBox215
        '
        Me.TextBox215.Name = "TextBox215"
        Me.TextBox215.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox215.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox215.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox215.Style.Color = System.Drawing.Color.Black
        Me.TextBox215.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox215.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox215.Value = "= Count(IIf(Fields.RT_Disc29 = ""X"", 1, Null))"
        '
        'TextBox216
        '
        Me.TextBox216.Name = "TextBox216"
        Me.TextBox216.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox216.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox216.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox216.Style.Color = System.Drawing.Color.Black
        Me.TextBox216.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox216.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox216.Value = "= Count(IIf(Fields.RT_Disc30 = ""X"", 1, Null))"
        '
        'TextBox144
        '
        Me.TextBox144.Name = "TextBox144"
        Me.TextBox144.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox144.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox144.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox144.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox144.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox144.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox144.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox144.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox146
        '
        Me.TextBox146.Name = "TextBox146"
        Me.TextBox146.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox146.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox146.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox146.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox146.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox146.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox146.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox146.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox148
        '
        Me.TextBox148.Name = "TextBox148"
        Me.TextBox148.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox148.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox148.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox148.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox148.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox148.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox148.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox148.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox150
        '
        Me.TextBox150.Name = "TextBox150"
        Me.TextBox150.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox150.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox150.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox150.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox150.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox150.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox150.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox150.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox152
        '
        Me.TextBox152.Name = "TextBox152"
        Me.TextBox152.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox152.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox152.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox152.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox152.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox152.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox152.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox152.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox154
        '
        Me.TextBox154.Name = "TextBox154"
        Me.TextBox154.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox154.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox154.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox154.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox154.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox154.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox154.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox154.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox159
        '
        Me.TextBox159.Name = "TextBox159"
        Me.TextBox159.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1579166650772095R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox159.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox159.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox159.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox159.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox159.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox159.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox159.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'FooterDisciplinas35a51
        '
        Me.FooterDisciplinas35a51.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5001001358032227R)
        Me.FooterDisciplinas35a51.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTotalAlunos})
        Me.FooterDisciplinas35a51.Name = "FooterDisciplinas35a51"
        Me.FooterDisciplinas35a51.PageBreak = Telerik.Reporting.PageBreak.None
        Me.FooterDisciplinas35a51.Style.Visible = True
        '
        'txtTotalAlunos
        '
        Me.txtTotalAlunos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4037107229232788R), Telerik.Reporting.Drawing.Unit.Cm(0.09999954700469971R))
        Me.txtTotalAlunos.Name = "txtTotalAlunos"
        Me.txtTotalAlunos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.100000381469727R), Telerik.Reporting.Drawing.Unit.Cm(0.4000004529953003R))
        Me.txtTotalAlunos.Style.BackgroundColor = System.Drawing.Color.White
        Me.txtTotalAlunos.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtTotalAlunos.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTotalAlunos.Style.Color = System.Drawing.Color.Navy
        Me.txtTotalAlunos.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTotalAlunos.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtTotalAlunos.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotalAlunos.Value = ""
        '
        'HeaderDisciplinas35a51
        '
        Me.HeaderDisciplinas35a51.Height = Telerik.Reporting.Drawing.Unit.Cm(2.7677087783813477R)
        Me.HeaderDisciplinas35a51.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.tblAlunos})
        Me.HeaderDisciplinas35a51.Name = "HeaderDisciplinas35a51"
        '
        'tblAlunos
        '
        Me.tblAlunos.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(14.037107467651367R)))
        Me.tblAlunos.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(73.73016357421875R)))
        Me.tblAlunos.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(22.096263885498047R)))
        Me.tblAlunos.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(30.92918586730957R)))
        Me.tblAlunos.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(18.229177474975586R)))
        Me.tblAlunos.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(30.66459846496582R)))
        Me.tblAlunos.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R)))
        Me.tblAlunos.Body.SetCellContent(0, 2, Me.TextBox5)
        Me.tblAlunos.Body.SetCellContent(0, 0, Me.TextBox15)
        Me.tblAlunos.Body.SetCellContent(0, 1, Me.TextBox16)
        Me.tblAlunos.Body.SetCellContent(0, 3, Me.txtRowDisc1)
        Me.tblAlunos.Body.SetCellContent(0, 4, Me.txtRowDisc2)
        Me.tblAlunos.Body.SetCellContent(0, 5, Me.txtRowDisc3)
        TableGroup1.ReportItem = Me.TextBox34
        TableGroup2.ReportItem = Me.TextBox35
        TableGroup3.ReportItem = Me.TextBox132
        TableGroup4.Name = "Group1"
        TableGroup4.ReportItem = Me.txtDisc1
        TableGroup5.Name = "Group2"
        TableGroup5.ReportItem = Me.txtDisc2
        TableGroup6.Name = "Group3"
        TableGroup6.ReportItem = Me.txtDisc3
        Me.tblAlunos.ColumnGroups.Add(TableGroup1)
        Me.tblAlunos.ColumnGroups.Add(TableGroup2)
        Me.tblAlunos.ColumnGroups.Add(TableGroup3)
        Me.tblAlunos.ColumnGroups.Add(TableGroup4)
        Me.tblAlunos.ColumnGroups.Add(TableGroup5)
        Me.tblAlunos.ColumnGroups.Add(TableGroup6)
        Me.tblAlunos.ColumnHeadersPrintOnEveryPage = True
        Me.tblAlunos.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox5, Me.TextBox15, Me.TextBox16, Me.txtRowDisc1, Me.txtRowDisc2, Me.txtRowDisc3, Me.TextBox34, Me.TextBox35, Me.TextBox132, Me.txtDisc1, Me.txtDisc2, Me.txtDisc3})
        Me.tblAlunos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.13697968423366547R))
        Me.tblAlunos.Name = "tblAlunos"
        TableGroup7.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup7.Name = "DetailGroup"
        Me.tblAlunos.RowGroups.Add(TableGroup7)
        Me.tblAlunos.RowHeadersPrintOnEveryPage = True
        Me.tblAlunos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(189.68649291992188R), Telerik.Reporting.Drawing.Unit.Cm(2.4000000953674316R))
        Me.tblAlunos.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.tblAlunos.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.tblAlunos.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.tblAlunos.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox5
        '
        formattingRule1.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule1.StopIfTrue = True
        formattingRule1.Style.Color = System.Drawing.Color.Navy
        formattingRule1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        formattingRule1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox5.KeepTogether = False
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.209624767303467R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox5.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox5.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "= Fields.Turma"
        '
        'TextBox15
        '
        formattingRule3.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule3.StopIfTrue = True
        formattingRule3.Style.Color = System.Drawing.Color.Navy
        formattingRule3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        formattingRule3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule3})
        Me.TextBox15.KeepTogether = False
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4037089347839355R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox15.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox15.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox15.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.Value = "= Fields.Processo"
        '
        'TextBox16
        '
        formattingRule5.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule5.StopIfTrue = True
        formattingRule5.Style.Color = System.Drawing.Color.Navy
        formattingRule5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        formattingRule5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
        Me.TextBox16.KeepTogether = False
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.373015880584717R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox16.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox16.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox16.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.Value = "= Fields.Nome"
        '
        'txtRowDisc1
        '
        formattingRule7.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule7.StopIfTrue = True
        formattingRule7.Style.Color = System.Drawing.Color.Navy
        formattingRule7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        formattingRule7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        formattingRule7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc1.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule7})
        Me.txtRowDisc1.KeepTogether = False
        Me.txtRowDisc1.Name = "txtRowDisc1"
        Me.txtRowDisc1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0929176807403564R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtRowDisc1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtRowDisc1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtRowDisc1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc1.TextWrap = True
        Me.txtRowDisc1.Value = "=Fields.Documento"
        '
        'txtRowDisc2
        '
        formattingRule9.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule9.StopIfTrue = True
        formattingRule9.Style.Color = System.Drawing.Color.Navy
        formattingRule9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        formattingRule9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc2.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule9})
        Me.txtRowDisc2.KeepTogether = False
        Me.txtRowDisc2.Name = "txtRowDisc2"
        Me.txtRowDisc2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8229169845581055R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtRowDisc2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtRowDisc2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc2.Value = "=Fields.Validade"
        '
        'txtRowDisc3
        '
        formattingRule11.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule11.StopIfTrue = True
        formattingRule11.Style.Color = System.Drawing.Color.Navy
        formattingRule11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        formattingRule11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc3.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule11})
        Me.txtRowDisc3.KeepTogether = False
        Me.txtRowDisc3.Name = "txtRowDisc3"
        Me.txtRowDisc3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0664587020874023R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtRowDisc3.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc3.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtRowDisc3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc3.Value = "=Fields.Situacao"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(4.1999993324279785R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtNomeEscola, Me.pbLogoCentral, Me.Shape1, Me.Shape2, Me.pbLogoEsquerda, Me.pbLogoDireita, Me.TextBox4, Me.txtAnoLetivoAnoTurma, Me.TextBox1})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999799728393555R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEscola.Value = ""
        '
        'pbLogoCentral
        '
        Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.59999942779541R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.5999999046325684R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape1.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Shape1.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape1.Style.Color = System.Drawing.Color.Navy
        Me.Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.7322914600372314R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.Shape2.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape2.Style.Color = System.Drawing.Color.Silver
        Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.40000006556510925R), Telerik.Reporting.Drawing.Unit.Cm(0.40000006556510925R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8299999237060547R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.766875267028809R), Telerik.Reporting.Drawing.Unit.Cm(0.40000006556510925R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8299999237060547R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(2.86478328704834R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.968551635742188R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox4.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox4.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox4.Style.Color = System.Drawing.Color.Navy
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "Lista de alunos com documento de identificação caducado ou a caducar"
        '
        'txtAnoLetivoAnoTurma
        '
        Me.txtAnoLetivoAnoTurma.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.7563802003860474R), Telerik.Reporting.Drawing.Unit.Cm(3.699899435043335R))
        Me.txtAnoLetivoAnoTurma.Name = "txtAnoLetivoAnoTurma"
        Me.txtAnoLetivoAnoTurma.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.100000381469727R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtAnoLetivoAnoTurma.Style.BackgroundColor = System.Drawing.Color.White
        Me.txtAnoLetivoAnoTurma.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAnoLetivoAnoTurma.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAnoLetivoAnoTurma.Style.Color = System.Drawing.Color.Navy
        Me.txtAnoLetivoAnoTurma.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtAnoLetivoAnoTurma.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAnoLetivoAnoTurma.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAnoLetivoAnoTurma.Value = ""
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(3.699899435043335R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7214993238449097R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox1.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox1.Style.Color = System.Drawing.Color.Navy
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "Ano letivo"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229160010814667R)
        Me.detail.Name = "detail"
        Me.detail.Style.Visible = False
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.077702283859253R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox56, Me.txtTelfEscola, Me.txtFaxEscola, Me.txtEmailEscola, Me.txtIDRelatorio, Me.txtMoradaEscola, Me.TextBox66, Me.TextBox164})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'TextBox56
        '
        Me.TextBox56.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4699980616569519R))
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.989381790161133R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.TextBox56.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        '
        'txtTelfEscola
        '
        Me.txtTelfEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.00040054321289R), Telerik.Reporting.Drawing.Unit.Cm(0.7660409212112427R))
        Me.txtTelfEscola.Name = "txtTelfEscola"
        Me.txtTelfEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.989182472229004R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtTelfEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtTelfEscola.Style.Font.Bold = False
        Me.txtTelfEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtTelfEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTelfEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTelfEscola.Value = ""
        '
        'txtFaxEscola
        '
        Me.txtFaxEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.000402450561523R), Telerik.Reporting.Drawing.Unit.Cm(1.2687492370605469R))
        Me.txtFaxEscola.Name = "txtFaxEscola"
        Me.txtFaxEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.998140811920166R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtFaxEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtFaxEscola.Style.Font.Bold = False
        Me.txtFaxEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtFaxEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFaxEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFaxEscola.Value = ""
        '
        'txtEmailEscola
        '
        Me.txtEmailEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.498541831970215R), Telerik.Reporting.Drawing.Unit.Cm(1.7924995422363281R))
        Me.txtEmailEscola.Name = "txtEmailEscola"
        Me.txtEmailEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtEmailEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtEmailEscola.Style.Font.Bold = False
        Me.txtEmailEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtEmailEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtEmailEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEmailEscola.Value = ""
        '
        'txtIDRelatorio
        '
        Me.txtIDRelatorio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.7660416960716248R))
        Me.txtIDRelatorio.Name = "txtIDRelatorio"
        Me.txtIDRelatorio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtIDRelatorio.Style.Color = System.Drawing.Color.Gray
        Me.txtIDRelatorio.Style.Font.Bold = False
        Me.txtIDRelatorio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtIDRelatorio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtIDRelatorio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtIDRelatorio.Value = ""
        '
        'txtMoradaEscola
        '
        Me.txtMoradaEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.0002002716064453R), Telerik.Reporting.Drawing.Unit.Cm(0.7660416960716248R))
        Me.txtMoradaEscola.Name = "txtMoradaEscola"
        Me.txtMoradaEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtMoradaEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtMoradaEscola.Style.Font.Bold = False
        Me.txtMoradaEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtMoradaEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMoradaEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMoradaEscola.Value = ""
        '
        'TextBox66
        '
        Me.TextBox66.Format = "{0:d}"
        Me.TextBox66.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.792499303817749R))
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4810495376586914R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.TextBox66.Style.Color = System.Drawing.Color.Gray
        Me.TextBox66.Style.Font.Bold = False
        Me.TextBox66.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox66.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox66.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox66.Value = "Impresso em:"
        '
        'TextBox164
        '
        Me.TextBox164.Format = "{0:d}"
        Me.TextBox164.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.4812498092651367R), Telerik.Reporting.Drawing.Unit.Cm(1.792499303817749R))
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox164.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.71875R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.TextBox164.Style.Color = System.Drawing.Color.Gray
        Me.TextBox164.Style.Font.Bold = False
        Me.TextBox164.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox164.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox164.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox164.Value = "= Now()"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229167461395264R)
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        Me.ReportHeaderSection1.Style.Visible = False
        '
        'Table5
        '
        Me.Table5.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.Notas"))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(16.95040512084961R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(58.90956115722656R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(7.189998149871826R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.000004291534424R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.000004291534424R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.000004291534424R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.000004291534424R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.000000476837158R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.000000476837158R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.000000476837158R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.000004291534424R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.000004291534424R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.000004291534424R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.000004291534424R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.000004291534424R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.000000476837158R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.000000476837158R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.000000953674316R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.000000953674316R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.000000953674316R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.000002861022949R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.000002861022949R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(11.57917308807373R)))
        Me.Table5.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.0R)))
        Me.Table5.Body.SetCellContent(0, 1, Me.TextBox181)
        Me.Table5.Body.SetCellContent(0, 2, Me.TextBox182)
        Me.Table5.Body.SetCellContent(0, 3, Me.TextBox183)
        Me.Table5.Body.SetCellContent(0, 4, Me.TextBox184)
        Me.Table5.Body.SetCellContent(0, 6, Me.TextBox185)
        Me.Table5.Body.SetCellContent(0, 5, Me.TextBox186)
        Me.Table5.Body.SetCellContent(0, 7, Me.TextBox187)
        Me.Table5.Body.SetCellContent(0, 8, Me.TextBox188)
        Me.Table5.Body.SetCellContent(0, 10, Me.TextBox189)
        Me.Table5.Body.SetCellContent(0, 9, Me.TextBox190)
        Me.Table5.Body.SetCellContent(0, 11, Me.TextBox191)
        Me.Table5.Body.SetCellContent(0, 12, Me.TextBox192)
        Me.Table5.Body.SetCellContent(0, 13, Me.TextBox193)
        Me.Table5.Body.SetCellContent(0, 15, Me.TextBox194)
        Me.Table5.Body.SetCellContent(0, 14, Me.TextBox195)
        Me.Table5.Body.SetCellContent(0, 0, Me.TextBox200)
        Me.Table5.Body.SetCellContent(0, 16, Me.TextBox145)
        Me.Table5.Body.SetCellContent(0, 17, Me.TextBox147)
        Me.Table5.Body.SetCellContent(0, 18, Me.TextBox149)
        Me.Table5.Body.SetCellContent(0, 19, Me.TextBox151)
        Me.Table5.Body.SetCellContent(0, 20, Me.TextBox153)
        Me.Table5.Body.SetCellContent(0, 21, Me.TextBox158)
        Me.Table5.Body.SetCellContent(0, 22, Me.TextBox160)
        TableGroup8.Name = "Group17"
        TableGroup8.ReportItem = Me.TextBox201
        TableGroup9.ReportItem = Me.TextBox202
        TableGroup10.ReportItem = Me.TextBox203
        TableGroup11.ReportItem = Me.TextBox221
        TableGroup12.Name = "Group1"
        TableGroup12.ReportItem = Me.TextBox204
        TableGroup13.Name = "Group3"
        TableGroup13.ReportItem = Me.TextBox206
        TableGroup14.Name = "Group2"
        TableGroup14.ReportItem = Me.TextBox207
        TableGroup15.Name = "Group4"
        TableGroup15.ReportItem = Me.TextBox208
        TableGroup16.Name = "Group5"
        TableGroup16.ReportItem = Me.TextBox209
        TableGroup17.Name = "Group7"
        TableGroup17.ReportItem = Me.TextBox210
        TableGroup18.Name = "Group6"
        TableGroup18.ReportItem = Me.TextBox211
        TableGroup19.Name = "Group8"
        TableGroup19.ReportItem = Me.TextBox212
        TableGroup20.Name = "Group9"
        TableGroup20.ReportItem = Me.TextBox213
        TableGroup21.Name = "Group10"
        TableGroup21.ReportItem = Me.TextBox214
        TableGroup22.Name = "Group12"
        TableGroup22.ReportItem = Me.TextBox215
        TableGroup23.Name = "Group11"
        TableGroup23.ReportItem = Me.TextBox216
        TableGroup24.Name = "Group13"
        TableGroup24.ReportItem = Me.TextBox144
        TableGroup25.Name = "Group14"
        TableGroup25.ReportItem = Me.TextBox146
        TableGroup26.Name = "Group15"
        TableGroup26.ReportItem = Me.TextBox148
        TableGroup27.Name = "Group16"
        TableGroup27.ReportItem = Me.TextBox150
        TableGroup28.Name = "Group18"
        TableGroup28.ReportItem = Me.TextBox152
        TableGroup29.Name = "Group19"
        TableGroup29.ReportItem = Me.TextBox154
        TableGroup30.Name = "Group20"
        TableGroup30.ReportItem = Me.TextBox159
        Me.Table5.ColumnGroups.Add(TableGroup8)
        Me.Table5.ColumnGroups.Add(TableGroup9)
        Me.Table5.ColumnGroups.Add(TableGroup10)
        Me.Table5.ColumnGroups.Add(TableGroup11)
        Me.Table5.ColumnGroups.Add(TableGroup12)
        Me.Table5.ColumnGroups.Add(TableGroup13)
        Me.Table5.ColumnGroups.Add(TableGroup14)
        Me.Table5.ColumnGroups.Add(TableGroup15)
        Me.Table5.ColumnGroups.Add(TableGroup16)
        Me.Table5.ColumnGroups.Add(TableGroup17)
        Me.Table5.ColumnGroups.Add(TableGroup18)
        Me.Table5.ColumnGroups.Add(TableGroup19)
        Me.Table5.ColumnGroups.Add(TableGroup20)
        Me.Table5.ColumnGroups.Add(TableGroup21)
        Me.Table5.ColumnGroups.Add(TableGroup22)
        Me.Table5.ColumnGroups.Add(TableGroup23)
        Me.Table5.ColumnGroups.Add(TableGroup24)
        Me.Table5.ColumnGroups.Add(TableGroup25)
        Me.Table5.ColumnGroups.Add(TableGroup26)
        Me.Table5.ColumnGroups.Add(TableGroup27)
        Me.Table5.ColumnGroups.Add(TableGroup28)
        Me.Table5.ColumnGroups.Add(TableGroup29)
        Me.Table5.ColumnGroups.Add(TableGroup30)
        Me.Table5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox181, Me.TextBox182, Me.TextBox183, Me.TextBox184, Me.TextBox185, Me.TextBox186, Me.TextBox187, Me.TextBox188, Me.TextBox189, Me.TextBox190, Me.TextBox191, Me.TextBox192, Me.TextBox193, Me.TextBox194, Me.TextBox195, Me.TextBox200, Me.TextBox145, Me.TextBox147, Me.TextBox149, Me.TextBox151, Me.TextBox153, Me.TextBox158, Me.TextBox160, Me.TextBox201, Me.TextBox202, Me.TextBox203, Me.TextBox221, Me.TextBox204, Me.TextBox206, Me.TextBox207, Me.TextBox208, Me.TextBox209, Me.TextBox210, Me.TextBox211, Me.TextBox212, Me.TextBox213, Me.TextBox214, Me.TextBox215, Me.TextBox216, Me.TextBox144, Me.TextBox146, Me.TextBox148, Me.TextBox150, Me.TextBox152, Me.TextBox154, Me.TextBox159})
        Me.Table5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.4601986408233643R))
        Me.Table5.Name = "Table5"
        TableGroup31.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup31.Name = "DetailGroup"
        Me.Table5.RowGroups.Add(TableGroup31)
        Me.Table5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(189.62911987304688R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.Table5.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Table5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Table5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.Table5.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Table5.Style.Color = System.Drawing.Color.Gray
        Me.Table5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.Table5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Table5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox181
        '
        Me.TextBox181.Name = "TextBox181"
        Me.TextBox181.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8909525871276855R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox182
        '
        Me.TextBox182.Name = "TextBox182"
        Me.TextBox182.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.718999981880188R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox183
        '
        Me.TextBox183.Name = "TextBox183"
        Me.TextBox183.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox184
        '
        Me.TextBox184.Name = "TextBox184"
        Me.TextBox184.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox185
        '
        Me.TextBox185.Name = "TextBox185"
        Me.TextBox185.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox186
        '
        Me.TextBox186.Name = "TextBox186"
        Me.TextBox186.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox187
        '
        Me.TextBox187.Name = "TextBox187"
        Me.TextBox187.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox188
        '
        Me.TextBox188.Name = "TextBox188"
        Me.TextBox188.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox189
        '
        Me.TextBox189.Name = "TextBox189"
        Me.TextBox189.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox190
        '
        Me.TextBox190.Name = "TextBox190"
        Me.TextBox190.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox191
        '
        Me.TextBox191.Name = "TextBox191"
        Me.TextBox191.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox192
        '
        Me.TextBox192.Name = "TextBox192"
        Me.TextBox192.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox193
        '
        Me.TextBox193.Name = "TextBox193"
        Me.TextBox193.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox194
        '
        Me.TextBox194.Name = "TextBox194"
        Me.TextBox194.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox195
        '
        Me.TextBox195.Name = "TextBox195"
        Me.TextBox195.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox200
        '
        Me.TextBox200.Name = "TextBox200"
        Me.TextBox200.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6950397491455078R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox145
        '
        Me.TextBox145.Name = "TextBox145"
        Me.TextBox145.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox147
        '
        Me.TextBox147.Name = "TextBox147"
        Me.TextBox147.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox149
        '
        Me.TextBox149.Name = "TextBox149"
        Me.TextBox149.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox151
        '
        Me.TextBox151.Name = "TextBox151"
        Me.TextBox151.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox153
        '
        Me.TextBox153.Name = "TextBox153"
        Me.TextBox153.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox158
        '
        Me.TextBox158.Name = "TextBox158"
        Me.TextBox158.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'TextBox160
        '
        Me.TextBox160.Name = "TextBox160"
        Me.TextBox160.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1579166650772095R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        '
        'Disciplinas_5_11
        '
        Disciplinas_5_11.GroupFooter = Me.FooterDisciplinas35a51
        Disciplinas_5_11.GroupHeader = Me.HeaderDisciplinas35a51
        Disciplinas_5_11.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        Disciplinas_5_11.Name = "Disciplinas35a51"
        '
        'RelatorioEB030
        '
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Disciplinas_5_11})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.HeaderDisciplinas35a51, Me.FooterDisciplinas35a51, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportHeaderSection1})
        Me.Name = "RelatorioEB030"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        structure1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        structure1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        structure1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {structure1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

#End Region

    Private WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Private WithEvents detail As Telerik.Reporting.DetailSection
    Private WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Private WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    Private WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Private WithEvents txtAnoLetivoAnoTurma As Telerik.Reporting.TextBox
    Private WithEvents TextBox56 As Telerik.Reporting.TextBox
    Private WithEvents txtTelfEscola As Telerik.Reporting.TextBox
    Private WithEvents txtFaxEscola As Telerik.Reporting.TextBox
    Private WithEvents txtEmailEscola As Telerik.Reporting.TextBox
    Private WithEvents txtIDRelatorio As Telerik.Reporting.TextBox
    Private WithEvents txtMoradaEscola As Telerik.Reporting.TextBox
    Friend WithEvents Group1 As Telerik.Reporting.Group
    Friend WithEvents tblAlunos As Telerik.Reporting.Table
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Private WithEvents TextBox34 As Telerik.Reporting.TextBox
    Private WithEvents TextBox35 As Telerik.Reporting.TextBox
    Friend WithEvents Table5 As Telerik.Reporting.Table
    Friend WithEvents TextBox181 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox182 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox183 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox184 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox185 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox186 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox187 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox188 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox189 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox190 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox191 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox192 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox193 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox194 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox195 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox200 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox201 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox202 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox203 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox221 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox204 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox206 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox207 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox208 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox209 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox210 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox211 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox212 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox213 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox214 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox215 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox216 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox145 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox147 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox149 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox151 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox153 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox158 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox160 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox144 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox146 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox148 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox150 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox152 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox154 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox159 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc2 As Telerik.Reporting.TextBox
    Private WithEvents TextBox132 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc3 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc1 As Telerik.Reporting.TextBox
    Friend WithEvents Shape1 As Telerik.Reporting.Shape
    Friend WithEvents Shape2 As Telerik.Reporting.Shape
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents txtRowDisc1 As Telerik.Reporting.TextBox
    Private WithEvents txtRowDisc2 As Telerik.Reporting.TextBox
    Private WithEvents txtRowDisc3 As Telerik.Reporting.TextBox
    Private WithEvents TextBox66 As Telerik.Reporting.TextBox
    Private WithEvents TextBox164 As Telerik.Reporting.TextBox
    Friend WithEvents HeaderDisciplinas35a51 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents FooterDisciplinas35a51 As Telerik.Reporting.GroupFooterSection
    Private WithEvents TextBox1 As Telerik.Reporting.TextBox
    Private WithEvents TextBox4 As Telerik.Reporting.TextBox
    Private WithEvents txtTotalAlunos As Telerik.Reporting.TextBox
End Class
End Namespace

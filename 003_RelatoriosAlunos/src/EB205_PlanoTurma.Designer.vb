Namespace Relatorios.Alunos
Partial Class EB205_PlanoTurma
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponent()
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
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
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
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.Capa = New Telerik.Reporting.ReportHeaderSection()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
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
        Me.txtAnoLetivoCapa = New Telerik.Reporting.HtmlTextBox()
        Me.txtNomeDaTurma = New Telerik.Reporting.HtmlTextBox()
        Me.txtDiretorTurma = New Telerik.Reporting.HtmlTextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox201
        '
        Me.TextBox201.Name = "TextBox201"
        Me.TextBox201.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6950397491455078R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox201.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox201.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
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
        Me.TextBox202.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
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
        Me.TextBox203.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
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
        Me.TextBox221.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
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
        Me.TextBox204.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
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
        Me.TextBox206.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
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
        Me.TextBox207.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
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
        Me.TextBox208.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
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
        Me.TextBox209.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox209.Style.Color = System.Drawing.Color.Black
        Me.TextBox209.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox209.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox209.Value = "= Count(IIf(Fields.RT_Disc23 = ""X"", 1, Null))"
        '
        'TextBox210
        '
        Me.TextBox210.Name = "TextBox210"
        Me.TextBox210.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox210.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox210.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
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
        Me.TextBox211.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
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
        Me.TextBox212.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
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
        Me.TextBox213.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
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
        Me.TextBox214.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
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
        Me.TextBox215.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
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
        Me.TextBox216.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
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
        Me.TextBox144.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox144.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox144.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox144.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox144.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox144.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox146
        '
        Me.TextBox146.Name = "TextBox146"
        Me.TextBox146.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox146.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox146.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox146.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox146.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox146.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox146.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox146.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox148
        '
        Me.TextBox148.Name = "TextBox148"
        Me.TextBox148.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox148.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox148.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox148.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox148.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox148.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox148.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox148.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox150
        '
        Me.TextBox150.Name = "TextBox150"
        Me.TextBox150.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox150.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox150.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox150.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox150.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox150.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox150.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox150.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox152
        '
        Me.TextBox152.Name = "TextBox152"
        Me.TextBox152.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox152.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox152.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox152.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox152.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox152.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox152.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox152.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox154
        '
        Me.TextBox154.Name = "TextBox154"
        Me.TextBox154.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox154.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox154.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox154.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox154.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox154.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox154.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox154.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox159
        '
        Me.TextBox159.Name = "TextBox159"
        Me.TextBox159.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1579166650772095R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox159.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox159.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox159.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox159.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox159.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox159.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox159.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.1322917342185974R)
        Me.detail.Name = "detail"
        Me.detail.Style.Visible = False
        '
        'Capa
        '
        Me.Capa.Height = Telerik.Reporting.Drawing.Unit.Cm(29.0R)
        Me.Capa.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtNomeEscola, Me.pbLogoCentral, Me.TextBox1, Me.txtAnoLetivoCapa, Me.txtNomeDaTurma, Me.txtDiretorTurma})
        Me.Capa.Name = "Capa"
        Me.Capa.PageBreak = Telerik.Reporting.PageBreak.After
        Me.Capa.Style.Visible = True
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.36000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(4.153935432434082R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.140003204345703R), Telerik.Reporting.Drawing.Unit.Cm(1.1257234811782837R))
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(23.0R)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEscola.Value = ""
        '
        'pbLogoCentral
        '
        Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.0R), Telerik.Reporting.Drawing.Unit.Cm(8.440972328186035R))
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.800002098083496R), Telerik.Reporting.Drawing.Unit.Cm(8.100000381469727R))
        Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3599999248981476R), Telerik.Reporting.Drawing.Unit.Cm(17.69999885559082R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.14000129699707R), Telerik.Reporting.Drawing.Unit.Cm(2.599999189376831R))
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(40.0R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "Plano de Turma"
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
        TableGroup1.Name = "Group17"
        TableGroup1.ReportItem = Me.TextBox201
        TableGroup2.ReportItem = Me.TextBox202
        TableGroup3.ReportItem = Me.TextBox203
        TableGroup4.ReportItem = Me.TextBox221
        TableGroup5.Name = "Group1"
        TableGroup5.ReportItem = Me.TextBox204
        TableGroup6.Name = "Group3"
        TableGroup6.ReportItem = Me.TextBox206
        TableGroup7.Name = "Group2"
        TableGroup7.ReportItem = Me.TextBox207
        TableGroup8.Name = "Group4"
        TableGroup8.ReportItem = Me.TextBox208
        TableGroup9.Name = "Group5"
        TableGroup9.ReportItem = Me.TextBox209
        TableGroup10.Name = "Group7"
        TableGroup10.ReportItem = Me.TextBox210
        TableGroup11.Name = "Group6"
        TableGroup11.ReportItem = Me.TextBox211
        TableGroup12.Name = "Group8"
        TableGroup12.ReportItem = Me.TextBox212
        TableGroup13.Name = "Group9"
        TableGroup13.ReportItem = Me.TextBox213
        TableGroup14.Name = "Group10"
        TableGroup14.ReportItem = Me.TextBox214
        TableGroup15.Name = "Group12"
        TableGroup15.ReportItem = Me.TextBox215
        TableGroup16.Name = "Group11"
        TableGroup16.ReportItem = Me.TextBox216
        TableGroup17.Name = "Group13"
        TableGroup17.ReportItem = Me.TextBox144
        TableGroup18.Name = "Group14"
        TableGroup18.ReportItem = Me.TextBox146
        TableGroup19.Name = "Group15"
        TableGroup19.ReportItem = Me.TextBox148
        TableGroup20.Name = "Group16"
        TableGroup20.ReportItem = Me.TextBox150
        TableGroup21.Name = "Group18"
        TableGroup21.ReportItem = Me.TextBox152
        TableGroup22.Name = "Group19"
        TableGroup22.ReportItem = Me.TextBox154
        TableGroup23.Name = "Group20"
        TableGroup23.ReportItem = Me.TextBox159
        Me.Table5.ColumnGroups.Add(TableGroup1)
        Me.Table5.ColumnGroups.Add(TableGroup2)
        Me.Table5.ColumnGroups.Add(TableGroup3)
        Me.Table5.ColumnGroups.Add(TableGroup4)
        Me.Table5.ColumnGroups.Add(TableGroup5)
        Me.Table5.ColumnGroups.Add(TableGroup6)
        Me.Table5.ColumnGroups.Add(TableGroup7)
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
        Me.Table5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox181, Me.TextBox182, Me.TextBox183, Me.TextBox184, Me.TextBox185, Me.TextBox186, Me.TextBox187, Me.TextBox188, Me.TextBox189, Me.TextBox190, Me.TextBox191, Me.TextBox192, Me.TextBox193, Me.TextBox194, Me.TextBox195, Me.TextBox200, Me.TextBox145, Me.TextBox147, Me.TextBox149, Me.TextBox151, Me.TextBox153, Me.TextBox158, Me.TextBox160, Me.TextBox201, Me.TextBox202, Me.TextBox203, Me.TextBox221, Me.TextBox204, Me.TextBox206, Me.TextBox207, Me.TextBox208, Me.TextBox209, Me.TextBox210, Me.TextBox211, Me.TextBox212, Me.TextBox213, Me.TextBox214, Me.TextBox215, Me.TextBox216, Me.TextBox144, Me.TextBox146, Me.TextBox148, Me.TextBox150, Me.TextBox152, Me.TextBox154, Me.TextBox159})
        Me.Table5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.4601986408233643R))
        Me.Table5.Name = "Table5"
        TableGroup24.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup24.Name = "DetailGroup"
        Me.Table5.RowGroups.Add(TableGroup24)
        Me.Table5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(189.62911987304688R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.Table5.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Table5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.Table5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Table5.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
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
        'txtAnoLetivoCapa
        '
        Me.txtAnoLetivoCapa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.699899673461914R), Telerik.Reporting.Drawing.Unit.Cm(26.430633544921875R))
        Me.txtAnoLetivoCapa.Name = "txtAnoLetivoCapa"
        Me.txtAnoLetivoCapa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.799999713897705R), Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R))
        Me.txtAnoLetivoCapa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.txtAnoLetivoCapa.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtAnoLetivoCapa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAnoLetivoCapa.Value = ""
        '
        'txtNomeDaTurma
        '
        Me.txtNomeDaTurma.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R), Telerik.Reporting.Drawing.Unit.Cm(26.430633544921875R))
        Me.txtNomeDaTurma.Name = "txtNomeDaTurma"
        Me.txtNomeDaTurma.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.80000114440918R), Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R))
        Me.txtNomeDaTurma.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.txtNomeDaTurma.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNomeDaTurma.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeDaTurma.Value = ""
        '
        'txtDiretorTurma
        '
        Me.txtDiretorTurma.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R), Telerik.Reporting.Drawing.Unit.Cm(27.600000381469727R))
        Me.txtDiretorTurma.Name = "txtDiretorTurma"
        Me.txtDiretorTurma.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.99989891052246R), Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R))
        Me.txtDiretorTurma.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.txtDiretorTurma.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtDiretorTurma.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDiretorTurma.Value = ""
        '
        'EB205_PlanoTurma
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail, Me.Capa})
        Me.Name = "RelatorioEB030"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.5R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents detail As Telerik.Reporting.DetailSection
    Private WithEvents Capa As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents Group1 As Telerik.Reporting.Group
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
    Friend WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Friend WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents txtAnoLetivoCapa As Telerik.Reporting.HtmlTextBox
    Friend WithEvents txtNomeDaTurma As Telerik.Reporting.HtmlTextBox
    Friend WithEvents txtDiretorTurma As Telerik.Reporting.HtmlTextBox
End Class
End Namespace

Namespace Relatorios.Alunos
Partial Class RelatorioEB135bQ3
    Inherits Telerik.Reporting.Report

    '''<summary>
    '''Required method for telerik Reporting designer support - 
    '''do not change the following procedure contents inside the source code editor
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub InitializeComponent()
        Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim formattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule
        Me.TextBox159 = New Telerik.Reporting.TextBox
        Me.txtTurma1 = New Telerik.Reporting.TextBox
        Me.txtTurma2 = New Telerik.Reporting.TextBox
        Me.txtTurma3 = New Telerik.Reporting.TextBox
        Me.txtTurma4 = New Telerik.Reporting.TextBox
        Me.txtTurma5 = New Telerik.Reporting.TextBox
        Me.txtTurma6 = New Telerik.Reporting.TextBox
        Me.txtTurma7 = New Telerik.Reporting.TextBox
        Me.txtTurma8 = New Telerik.Reporting.TextBox
        Me.txtTurma9 = New Telerik.Reporting.TextBox
        Me.txtTurma10 = New Telerik.Reporting.TextBox
        Me.txtTurma11 = New Telerik.Reporting.TextBox
        Me.txtTurma12 = New Telerik.Reporting.TextBox
        Me.txtTurma13 = New Telerik.Reporting.TextBox
        Me.detail = New Telerik.Reporting.DetailSection
        Me.Table4 = New Telerik.Reporting.Table
        Me.TextBox134 = New Telerik.Reporting.TextBox
        Me.TextBox136 = New Telerik.Reporting.TextBox
        Me.TextBox137 = New Telerik.Reporting.TextBox
        Me.TextBox139 = New Telerik.Reporting.TextBox
        Me.TextBox140 = New Telerik.Reporting.TextBox
        Me.TextBox142 = New Telerik.Reporting.TextBox
        Me.TextBox143 = New Telerik.Reporting.TextBox
        Me.TextBox145 = New Telerik.Reporting.TextBox
        Me.TextBox146 = New Telerik.Reporting.TextBox
        Me.TextBox148 = New Telerik.Reporting.TextBox
        Me.TextBox149 = New Telerik.Reporting.TextBox
        Me.TextBox151 = New Telerik.Reporting.TextBox
        Me.TextBox152 = New Telerik.Reporting.TextBox
        Me.TextBox154 = New Telerik.Reporting.TextBox
        Me.TextBox125 = New Telerik.Reporting.TextBox
        Me.TextBox124 = New Telerik.Reporting.TextBox
        Me.TextBox122 = New Telerik.Reporting.TextBox
        Me.TextBox121 = New Telerik.Reporting.TextBox
        Me.TextBox118 = New Telerik.Reporting.TextBox
        Me.TextBox117 = New Telerik.Reporting.TextBox
        Me.TextBox116 = New Telerik.Reporting.TextBox
        Me.TextBox115 = New Telerik.Reporting.TextBox
        Me.TextBox75 = New Telerik.Reporting.TextBox
        Me.TextBox74 = New Telerik.Reporting.TextBox
        Me.TextBox73 = New Telerik.Reporting.TextBox
        Me.TextBox72 = New Telerik.Reporting.TextBox
        Me.TextBox71 = New Telerik.Reporting.TextBox
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox159
        '
        Me.TextBox159.Name = "TextBox159"
        Me.TextBox159.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.19!), Telerik.Reporting.Drawing.Unit.Cm(1.790347!))
        Me.TextBox159.Style.Color = System.Drawing.Color.Navy
        Me.TextBox159.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox159.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox159.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtTurma1
        '
        Me.txtTurma1.Angle = 270
        Me.txtTurma1.Name = "txtTurma1"
        Me.txtTurma1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999995!), Telerik.Reporting.Drawing.Unit.Cm(1.790347!))
        Me.txtTurma1.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.txtTurma1.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtTurma1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma1.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(3)
        Me.txtTurma1.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(2)
        Me.txtTurma1.Style.Color = System.Drawing.Color.Navy
        Me.txtTurma1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.txtTurma1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTurma1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTurma1.Value = "=Fields.Turma1"
        '
        'txtTurma2
        '
        Me.txtTurma2.Angle = 270
        Me.txtTurma2.Name = "txtTurma2"
        Me.txtTurma2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999995!), Telerik.Reporting.Drawing.Unit.Cm(1.790347!))
        Me.txtTurma2.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.txtTurma2.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtTurma2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma2.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(3)
        Me.txtTurma2.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(2)
        Me.txtTurma2.Style.Color = System.Drawing.Color.Navy
        Me.txtTurma2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.txtTurma2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTurma2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTurma2.Value = "=Fields.Turma2"
        '
        'txtTurma3
        '
        Me.txtTurma3.Angle = 270
        Me.txtTurma3.Name = "txtTurma3"
        Me.txtTurma3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999995!), Telerik.Reporting.Drawing.Unit.Cm(1.790347!))
        Me.txtTurma3.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.txtTurma3.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtTurma3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma3.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma3.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(3)
        Me.txtTurma3.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(2)
        Me.txtTurma3.Style.Color = System.Drawing.Color.Navy
        Me.txtTurma3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.txtTurma3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTurma3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTurma3.StyleName = ""
        Me.txtTurma3.Value = "=Fields.Turma3"
        '
        'txtTurma4
        '
        Me.txtTurma4.Angle = 270
        Me.txtTurma4.Name = "txtTurma4"
        Me.txtTurma4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999995!), Telerik.Reporting.Drawing.Unit.Cm(1.790347!))
        Me.txtTurma4.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.txtTurma4.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtTurma4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma4.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma4.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(3)
        Me.txtTurma4.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(2)
        Me.txtTurma4.Style.Color = System.Drawing.Color.Navy
        Me.txtTurma4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.txtTurma4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTurma4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTurma4.StyleName = ""
        Me.txtTurma4.Value = "=Fields.Turma4"
        '
        'txtTurma5
        '
        Me.txtTurma5.Angle = 270
        Me.txtTurma5.Name = "txtTurma5"
        Me.txtTurma5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999995!), Telerik.Reporting.Drawing.Unit.Cm(1.790347!))
        Me.txtTurma5.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.txtTurma5.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtTurma5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma5.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma5.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(3)
        Me.txtTurma5.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(2)
        Me.txtTurma5.Style.Color = System.Drawing.Color.Navy
        Me.txtTurma5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.txtTurma5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTurma5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTurma5.StyleName = ""
        Me.txtTurma5.Value = "=Fields.Turma5"
        '
        'txtTurma6
        '
        Me.txtTurma6.Angle = 270
        Me.txtTurma6.Name = "txtTurma6"
        Me.txtTurma6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999995!), Telerik.Reporting.Drawing.Unit.Cm(1.790347!))
        Me.txtTurma6.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.txtTurma6.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtTurma6.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma6.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma6.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(3)
        Me.txtTurma6.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(2)
        Me.txtTurma6.Style.Color = System.Drawing.Color.Navy
        Me.txtTurma6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.txtTurma6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTurma6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTurma6.StyleName = ""
        Me.txtTurma6.Value = "=Fields.Turma6"
        '
        'txtTurma7
        '
        Me.txtTurma7.Angle = 270
        Me.txtTurma7.Name = "txtTurma7"
        Me.txtTurma7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999995!), Telerik.Reporting.Drawing.Unit.Cm(1.790347!))
        Me.txtTurma7.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.txtTurma7.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtTurma7.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma7.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma7.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(3)
        Me.txtTurma7.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(2)
        Me.txtTurma7.Style.Color = System.Drawing.Color.Navy
        Me.txtTurma7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.txtTurma7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTurma7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTurma7.StyleName = ""
        Me.txtTurma7.Value = "=Fields.Turma7"
        '
        'txtTurma8
        '
        Me.txtTurma8.Angle = 270
        Me.txtTurma8.Name = "txtTurma8"
        Me.txtTurma8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999995!), Telerik.Reporting.Drawing.Unit.Cm(1.790347!))
        Me.txtTurma8.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.txtTurma8.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtTurma8.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma8.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma8.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(3)
        Me.txtTurma8.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(2)
        Me.txtTurma8.Style.Color = System.Drawing.Color.Navy
        Me.txtTurma8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.txtTurma8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTurma8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTurma8.StyleName = ""
        Me.txtTurma8.Value = "=Fields.Turma8"
        '
        'txtTurma9
        '
        Me.txtTurma9.Angle = 270
        Me.txtTurma9.Name = "txtTurma9"
        Me.txtTurma9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999995!), Telerik.Reporting.Drawing.Unit.Cm(1.790347!))
        Me.txtTurma9.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.txtTurma9.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtTurma9.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma9.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma9.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(3)
        Me.txtTurma9.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(2)
        Me.txtTurma9.Style.Color = System.Drawing.Color.Navy
        Me.txtTurma9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.txtTurma9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTurma9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTurma9.StyleName = ""
        Me.txtTurma9.Value = "=Fields.Turma9"
        '
        'txtTurma10
        '
        Me.txtTurma10.Angle = 270
        Me.txtTurma10.Name = "txtTurma10"
        Me.txtTurma10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999995!), Telerik.Reporting.Drawing.Unit.Cm(1.790347!))
        Me.txtTurma10.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.txtTurma10.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtTurma10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma10.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma10.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(3)
        Me.txtTurma10.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(2)
        Me.txtTurma10.Style.Color = System.Drawing.Color.Navy
        Me.txtTurma10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.txtTurma10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTurma10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTurma10.StyleName = ""
        Me.txtTurma10.Value = "=Fields.Turma10"
        '
        'txtTurma11
        '
        Me.txtTurma11.Angle = 270
        Me.txtTurma11.Name = "txtTurma11"
        Me.txtTurma11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999995!), Telerik.Reporting.Drawing.Unit.Cm(1.790347!))
        Me.txtTurma11.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.txtTurma11.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtTurma11.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma11.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma11.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(3)
        Me.txtTurma11.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(2)
        Me.txtTurma11.Style.Color = System.Drawing.Color.Navy
        Me.txtTurma11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.txtTurma11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTurma11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTurma11.StyleName = ""
        Me.txtTurma11.Value = "=Fields.Turma11"
        '
        'txtTurma12
        '
        Me.txtTurma12.Angle = 270
        Me.txtTurma12.Name = "txtTurma12"
        Me.txtTurma12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999995!), Telerik.Reporting.Drawing.Unit.Cm(1.790347!))
        Me.txtTurma12.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.txtTurma12.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtTurma12.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma12.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma12.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(3)
        Me.txtTurma12.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(2)
        Me.txtTurma12.Style.Color = System.Drawing.Color.Navy
        Me.txtTurma12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.txtTurma12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTurma12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTurma12.StyleName = ""
        Me.txtTurma12.Value = "=Fields.Turma12"
        '
        'txtTurma13
        '
        Me.txtTurma13.Angle = 270
        Me.txtTurma13.Name = "txtTurma13"
        Me.txtTurma13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999995!), Telerik.Reporting.Drawing.Unit.Cm(1.790347!))
        Me.txtTurma13.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.txtTurma13.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtTurma13.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma13.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma13.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(3)
        Me.txtTurma13.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(2)
        Me.txtTurma13.Style.Color = System.Drawing.Color.Navy
        Me.txtTurma13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.txtTurma13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTurma13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTurma13.StyleName = ""
        Me.txtTurma13.Value = "=Fields.Turma14"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(1.2992125749588013)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table4, Me.TextBox125, Me.TextBox124, Me.TextBox122, Me.TextBox121, Me.TextBox118, Me.TextBox117, Me.TextBox116, Me.TextBox115, Me.TextBox75, Me.TextBox74, Me.TextBox73, Me.TextBox72, Me.TextBox71})
        Me.detail.Name = "detail"
        '
        'Table4
        '
        Me.Table4.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.Lista"))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(6.189999580383301)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999929666519165)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999929666519165)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999929666519165)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999929666519165)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999929666519165)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999929666519165)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999929666519165)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999929666519165)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999929666519165)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999929666519165)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999929666519165)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999929666519165)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999929666519165)))
        Me.Table4.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5!)))
        Me.Table4.Body.SetCellContent(0, 0, Me.TextBox134)
        Me.Table4.Body.SetCellContent(0, 1, Me.TextBox136)
        Me.Table4.Body.SetCellContent(0, 2, Me.TextBox137)
        Me.Table4.Body.SetCellContent(0, 3, Me.TextBox139)
        Me.Table4.Body.SetCellContent(0, 4, Me.TextBox140)
        Me.Table4.Body.SetCellContent(0, 5, Me.TextBox142)
        Me.Table4.Body.SetCellContent(0, 6, Me.TextBox143)
        Me.Table4.Body.SetCellContent(0, 7, Me.TextBox145)
        Me.Table4.Body.SetCellContent(0, 8, Me.TextBox146)
        Me.Table4.Body.SetCellContent(0, 9, Me.TextBox148)
        Me.Table4.Body.SetCellContent(0, 10, Me.TextBox149)
        Me.Table4.Body.SetCellContent(0, 11, Me.TextBox151)
        Me.Table4.Body.SetCellContent(0, 12, Me.TextBox152)
        Me.Table4.Body.SetCellContent(0, 13, Me.TextBox154)
        tableGroup1.Name = "tableGroup6"
        tableGroup1.ReportItem = Me.TextBox159
        Dim tableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        tableGroup2.Name = "tableGroup7"
        tableGroup2.ReportItem = Me.txtTurma1
        Dim tableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        tableGroup3.Name = "tableGroup8"
        tableGroup3.ReportItem = Me.txtTurma2
        Dim tableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        tableGroup4.Name = "group16"
        tableGroup4.ReportItem = Me.txtTurma3
        Dim tableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        tableGroup5.Name = "group17"
        tableGroup5.ReportItem = Me.txtTurma4
        Dim tableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        tableGroup6.Name = "group18"
        tableGroup6.ReportItem = Me.txtTurma5
        Dim tableGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        tableGroup7.Name = "group19"
        tableGroup7.ReportItem = Me.txtTurma6
        Dim tableGroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        tableGroup8.Name = "group20"
        tableGroup8.ReportItem = Me.txtTurma7
        Dim tableGroup9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        tableGroup9.Name = "group21"
        tableGroup9.ReportItem = Me.txtTurma8
        Dim tableGroup10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        tableGroup10.Name = "group22"
        tableGroup10.ReportItem = Me.txtTurma9
        Dim tableGroup11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        tableGroup11.Name = "group23"
        tableGroup11.ReportItem = Me.txtTurma10
        Dim tableGroup12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        tableGroup12.Name = "group24"
        tableGroup12.ReportItem = Me.txtTurma11
        Dim tableGroup13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        tableGroup13.Name = "group25"
        tableGroup13.ReportItem = Me.txtTurma12
        Dim tableGroup14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        tableGroup14.Name = "group27"
        tableGroup14.ReportItem = Me.txtTurma13
        Me.Table4.ColumnGroups.Add(tableGroup1)
        Me.Table4.ColumnGroups.Add(tableGroup2)
        Me.Table4.ColumnGroups.Add(tableGroup3)
        Me.Table4.ColumnGroups.Add(tableGroup4)
        Me.Table4.ColumnGroups.Add(tableGroup5)
        Me.Table4.ColumnGroups.Add(tableGroup6)
        Me.Table4.ColumnGroups.Add(tableGroup7)
        Me.Table4.ColumnGroups.Add(tableGroup8)
        Me.Table4.ColumnGroups.Add(tableGroup9)
        Me.Table4.ColumnGroups.Add(tableGroup10)
        Me.Table4.ColumnGroups.Add(tableGroup11)
        Me.Table4.ColumnGroups.Add(tableGroup12)
        Me.Table4.ColumnGroups.Add(tableGroup13)
        Me.Table4.ColumnGroups.Add(tableGroup14)
        Me.Table4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox134, Me.TextBox136, Me.TextBox137, Me.TextBox139, Me.TextBox140, Me.TextBox142, Me.TextBox143, Me.TextBox145, Me.TextBox146, Me.TextBox148, Me.TextBox149, Me.TextBox151, Me.TextBox152, Me.TextBox154, Me.TextBox159, Me.txtTurma1, Me.txtTurma2, Me.txtTurma3, Me.txtTurma4, Me.txtTurma5, Me.txtTurma6, Me.txtTurma7, Me.txtTurma8, Me.txtTurma9, Me.txtTurma10, Me.txtTurma11, Me.txtTurma12, Me.txtTurma13})
        Me.Table4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05!), Telerik.Reporting.Drawing.Unit.Cm(0.3000000417232513!))
        Me.Table4.Name = "Table4"
        Dim tableGroup15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        tableGroup15.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        tableGroup15.Name = "detailTableGroup2"
        Me.Table4.RowGroups.Add(tableGroup15)
        Me.Table4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.58999!), Telerik.Reporting.Drawing.Unit.Cm(2.290347!))
        Me.Table4.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.Table4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox134
        '
        formattingRule1.Filters.Add(New Telerik.Reporting.Filter("= RowNumber(""Table4"") % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule1.Style.Color = System.Drawing.Color.Navy
        formattingRule2.Filters.Add(New Telerik.Reporting.Filter("= RowNumber(""Table4"")", Telerik.Reporting.FilterOperator.Equal, "1"))
        formattingRule2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox134.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1, formattingRule2})
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.19!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
        Me.TextBox134.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox134.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox134.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox134.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox134.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox134.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox134.Value = "=Fields.Aluno"
        '
        'TextBox136
        '
        Me.TextBox136.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1, formattingRule2})
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999994!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
        Me.TextBox136.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox136.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox136.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox136.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox136.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox136.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox136.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox136.Value = "=Fields.NotaDisc1"
        '
        'TextBox137
        '
        Me.TextBox137.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1, formattingRule2})
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox137.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999994!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
        Me.TextBox137.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox137.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox137.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox137.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox137.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox137.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox137.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox137.Value = "=Fields.NotaDisc2"
        '
        'TextBox139
        '
        Me.TextBox139.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1, formattingRule2})
        Me.TextBox139.Name = "TextBox139"
        Me.TextBox139.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999994!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
        Me.TextBox139.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox139.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox139.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox139.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox139.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox139.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox139.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox139.StyleName = ""
        Me.TextBox139.Value = "=Fields.NotaDisc3"
        '
        'TextBox140
        '
        Me.TextBox140.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1, formattingRule2})
        Me.TextBox140.Name = "TextBox140"
        Me.TextBox140.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999994!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
        Me.TextBox140.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox140.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox140.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox140.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox140.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox140.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox140.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox140.StyleName = ""
        Me.TextBox140.Value = "=Fields.NotaDisc4"
        '
        'TextBox142
        '
        Me.TextBox142.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1, formattingRule2})
        Me.TextBox142.Name = "TextBox142"
        Me.TextBox142.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999994!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
        Me.TextBox142.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox142.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox142.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox142.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox142.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox142.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox142.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox142.StyleName = ""
        Me.TextBox142.Value = "=Fields.NotaDisc5"
        '
        'TextBox143
        '
        Me.TextBox143.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1, formattingRule2})
        Me.TextBox143.Name = "TextBox143"
        Me.TextBox143.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999994!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
        Me.TextBox143.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox143.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox143.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox143.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox143.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox143.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox143.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox143.StyleName = ""
        Me.TextBox143.Value = "=Fields.NotaDisc6"
        '
        'TextBox145
        '
        Me.TextBox145.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1, formattingRule2})
        Me.TextBox145.Name = "TextBox145"
        Me.TextBox145.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999994!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
        Me.TextBox145.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox145.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox145.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox145.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox145.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox145.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox145.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox145.StyleName = ""
        Me.TextBox145.Value = "=Fields.NotaDisc7"
        '
        'TextBox146
        '
        Me.TextBox146.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1, formattingRule2})
        Me.TextBox146.Name = "TextBox146"
        Me.TextBox146.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999994!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
        Me.TextBox146.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox146.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox146.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox146.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox146.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox146.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox146.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox146.StyleName = ""
        Me.TextBox146.Value = "=Fields.NotaDisc8"
        '
        'TextBox148
        '
        Me.TextBox148.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1, formattingRule2})
        Me.TextBox148.Name = "TextBox148"
        Me.TextBox148.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999994!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
        Me.TextBox148.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox148.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox148.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox148.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox148.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox148.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox148.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox148.StyleName = ""
        Me.TextBox148.Value = "=Fields.NotaDisc9"
        '
        'TextBox149
        '
        Me.TextBox149.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1, formattingRule2})
        Me.TextBox149.Name = "TextBox149"
        Me.TextBox149.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999994!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
        Me.TextBox149.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox149.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox149.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox149.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox149.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox149.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox149.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox149.StyleName = ""
        Me.TextBox149.Value = "=Fields.NotaDisc10"
        '
        'TextBox151
        '
        Me.TextBox151.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1, formattingRule2})
        Me.TextBox151.Name = "TextBox151"
        Me.TextBox151.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999994!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
        Me.TextBox151.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox151.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox151.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox151.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox151.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox151.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox151.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox151.StyleName = ""
        Me.TextBox151.Value = "=Fields.NotaDisc11"
        '
        'TextBox152
        '
        Me.TextBox152.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1, formattingRule2})
        Me.TextBox152.Name = "TextBox152"
        Me.TextBox152.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999994!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
        Me.TextBox152.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox152.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox152.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox152.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox152.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox152.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox152.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox152.StyleName = ""
        Me.TextBox152.Value = "=Fields.NotaDisc12"
        '
        'TextBox154
        '
        Me.TextBox154.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1, formattingRule2})
        Me.TextBox154.Name = "TextBox154"
        Me.TextBox154.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999994!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
        Me.TextBox154.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox154.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox154.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox154.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox154.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox154.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox154.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox154.StyleName = ""
        Me.TextBox154.Value = "=Fields.Media"
        '
        'TextBox125
        '
        Me.TextBox125.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.001975059509277!), Telerik.Reporting.Drawing.Unit.Cm(2.6812500953674316!))
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.80000066757202148!), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155!))
        Me.TextBox125.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox125.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox125.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox125.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox125.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox125.Value = "=Fields.Global12"
        '
        'TextBox124
        '
        Me.TextBox124.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.181766510009766!), Telerik.Reporting.Drawing.Unit.Cm(2.6812500953674316!))
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.79979878664016724!), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155!))
        Me.TextBox124.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox124.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox124.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox124.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox124.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox124.Value = "=Fields.Global11"
        '
        'TextBox122
        '
        Me.TextBox122.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.388016700744629!), Telerik.Reporting.Drawing.Unit.Cm(2.6812500953674316!))
        Me.TextBox122.Name = "TextBox122"
        Me.TextBox122.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.79979962110519409!), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155!))
        Me.TextBox122.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox122.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox122.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox122.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox122.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox122.Value = "= Fields.Global10"
        '
        'TextBox121
        '
        Me.TextBox121.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.594266891479492!), Telerik.Reporting.Drawing.Unit.Cm(2.6812500953674316!))
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.79980039596557617!), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155!))
        Me.TextBox121.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox121.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox121.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox121.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox121.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox121.Value = "=Fields.Global9"
        '
        'TextBox118
        '
        Me.TextBox118.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.800516128540039!), Telerik.Reporting.Drawing.Unit.Cm(2.6812500953674316!))
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.79999983310699463!), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155!))
        Me.TextBox118.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox118.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox118.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox118.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox118.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox118.Style.Visible = True
        Me.TextBox118.Value = "=Fields.Global8"
        '
        'TextBox117
        '
        Me.TextBox117.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.980308532714844!), Telerik.Reporting.Drawing.Unit.Cm(2.6812500953674316!))
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.79979962110519409!), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155!))
        Me.TextBox117.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox117.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox117.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox117.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox117.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox117.Value = "= Fields.Global7"
        '
        'TextBox116
        '
        Me.TextBox116.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.18655776977539!), Telerik.Reporting.Drawing.Unit.Cm(2.6812500953674316!))
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.79979962110519409!), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155!))
        Me.TextBox116.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox116.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox116.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox116.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox116.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox116.Value = "= Fields.Global6"
        '
        'TextBox115
        '
        Me.TextBox115.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.392807960510254!), Telerik.Reporting.Drawing.Unit.Cm(2.6812500953674316!))
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.79999983310699463!), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155!))
        Me.TextBox115.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox115.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox115.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox115.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox115.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox115.Value = "=Fields.Global5"
        '
        'TextBox75
        '
        Me.TextBox75.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.599058151245117!), Telerik.Reporting.Drawing.Unit.Cm(2.6812500953674316!))
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.79979920387268066!), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155!))
        Me.TextBox75.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox75.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox75.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox75.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox75.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox75.Value = "= Fields.Global4"
        '
        'TextBox74
        '
        Me.TextBox74.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.778850078582764!), Telerik.Reporting.Drawing.Unit.Cm(2.6812500953674316!))
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.79979914426803589!), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155!))
        Me.TextBox74.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox74.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox74.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox74.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox74.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox74.Value = "=Fields.Global3"
        '
        'TextBox73
        '
        Me.TextBox73.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.985099792480469!), Telerik.Reporting.Drawing.Unit.Cm(2.6812500953674316!))
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.79979914426803589!), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155!))
        Me.TextBox73.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox73.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox73.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox73.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox73.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox73.Value = "= Fields.Global2"
        '
        'TextBox72
        '
        Me.TextBox72.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.191349983215332!), Telerik.Reporting.Drawing.Unit.Cm(2.6812500953674316!))
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.79979872703552246!), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155!))
        Me.TextBox72.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox72.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox72.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox72.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox72.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox72.Value = "= Fields.Global1"
        '
        'TextBox71
        '
        Me.TextBox71.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.280933141708374!), Telerik.Reporting.Drawing.Unit.Cm(2.6812500953674316!))
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.910415649414062!), Telerik.Reporting.Drawing.Unit.Cm(0.4105542004108429!))
        Me.TextBox71.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox71.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox71.Style.Color = System.Drawing.Color.Gray
        Me.TextBox71.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox71.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox71.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox71.Value = "Global"
        '
        'RelatorioEB135bQ3
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail})
        Me.Name = "RelatorioEB135bQ3"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0!), Telerik.Reporting.Drawing.Unit.Mm(10.0!), Telerik.Reporting.Drawing.Unit.Mm(0.0!), Telerik.Reporting.Drawing.Unit.Mm(0.0!))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.0!)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub


    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents Table4 As Telerik.Reporting.Table
    Friend WithEvents TextBox134 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox136 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox137 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox139 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox140 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox142 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox143 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox145 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox146 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox148 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox149 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox151 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox152 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox154 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox159 As Telerik.Reporting.TextBox
    Friend WithEvents txtTurma1 As Telerik.Reporting.TextBox
    Friend WithEvents txtTurma2 As Telerik.Reporting.TextBox
    Friend WithEvents txtTurma3 As Telerik.Reporting.TextBox
    Friend WithEvents txtTurma4 As Telerik.Reporting.TextBox
    Friend WithEvents txtTurma5 As Telerik.Reporting.TextBox
    Friend WithEvents txtTurma6 As Telerik.Reporting.TextBox
    Friend WithEvents txtTurma7 As Telerik.Reporting.TextBox
    Friend WithEvents txtTurma8 As Telerik.Reporting.TextBox
    Friend WithEvents txtTurma9 As Telerik.Reporting.TextBox
    Friend WithEvents txtTurma10 As Telerik.Reporting.TextBox
    Friend WithEvents txtTurma11 As Telerik.Reporting.TextBox
    Friend WithEvents txtTurma12 As Telerik.Reporting.TextBox
    Friend WithEvents txtTurma13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox125 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox124 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox122 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox121 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox118 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox117 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox116 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox115 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox75 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox74 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox73 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox72 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox71 As Telerik.Reporting.TextBox
End Class
End Namespace

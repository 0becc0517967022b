Namespace Relatorios.Alunos.EB203_FaltasPorMotivo
Partial Class Relatorio_Alunos
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart3()
        Me.txtAluno24.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtAluno24.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.txtAluno24.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtAluno24.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtAluno24.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno24.Style.Color = System.Drawing.Color.Navy
        Me.txtAluno24.Style.Font.Name = "Arial"
        Me.txtAluno24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtAluno24.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtAluno24.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtAluno24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtAluno24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAluno24.StyleName = ""
        Me.txtNumProcesso25.Angle = 270.0R
        Me.txtNumProcesso25.Name = "txtNumProcesso25"
        Me.txtNumProcesso25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(1.6999996900558472R))
        Me.txtNumProcesso25.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtNumProcesso25.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.txtNumProcesso25.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtNumProcesso25.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtNumProcesso25.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtNumProcesso25.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNumProcesso25.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNumProcesso25.Style.Color = System.Drawing.Color.Navy
        Me.txtNumProcesso25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtNumProcesso25.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtNumProcesso25.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtNumProcesso25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNumProcesso25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNumProcesso25.StyleName = ""
        Me.txtNumProcesso25.Value = ""
        Me.txtAluno25.Angle = 270.0R
        Me.txtAluno25.Name = "txtAluno25"
        Me.txtAluno25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(4.749999046325684R))
        Me.txtAluno25.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtAluno25.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtAluno25.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.txtAluno25.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtAluno25.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtAluno25.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno25.Style.Color = System.Drawing.Color.Navy
        Me.txtAluno25.Style.Font.Name = "Arial"
        Me.txtAluno25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtAluno25.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtAluno25.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtAluno25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtAluno25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAluno25.StyleName = ""
        Me.txtNumProcesso26.Angle = 270.0R
        Me.txtNumProcesso26.Name = "txtNumProcesso26"
        Me.txtNumProcesso26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R), Telerik.Reporting.Drawing.Unit.Cm(1.6999996900558472R))
        Me.txtNumProcesso26.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtNumProcesso26.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.txtNumProcesso26.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtNumProcesso26.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtNumProcesso26.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtNumProcesso26.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNumProcesso26.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNumProcesso26.Style.Color = System.Drawing.Color.Navy
        Me.txtNumProcesso26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtNumProcesso26.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtNumProcesso26.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtNumProcesso26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNumProcesso26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNumProcesso26.StyleName = ""
        Me.txtAluno26.Angle = 270.0R
        Me.txtAluno26.Name = "txtAluno26"
        Me.txtAluno26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R), Telerik.Reporting.Drawing.Unit.Cm(4.749999046325684R))
        Me.txtAluno26.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtAluno26.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtAluno26.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.txtAluno26.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtAluno26.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtAluno26.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno26.Style.Color = System.Drawing.Color.Navy
        Me.txtAluno26.Style.Font.Name = "Arial"
        Me.txtAluno26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtAluno26.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtAluno26.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtAluno26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtAluno26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAluno26.StyleName = ""
        Me.txtNumProcesso27.Angle = 270.0R
        Me.txtNumProcesso27.Name = "txtNumProcesso27"
        Me.txtNumProcesso27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(1.6999996900558472R))
        Me.txtNumProcesso27.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtNumProcesso27.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.txtNumProcesso27.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtNumProcesso27.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtNumProcesso27.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtNumProcesso27.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNumProcesso27.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNumProcesso27.Style.Color = System.Drawing.Color.Navy
        Me.txtNumProcesso27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtNumProcesso27.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtNumProcesso27.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtNumProcesso27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNumProcesso27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNumProcesso27.StyleName = ""
        Me.txtAluno27.Angle = 270.0R
        Me.txtAluno27.Name = "txtAluno27"
        Me.txtAluno27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(4.749999046325684R))
        Me.txtAluno27.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtAluno27.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtAluno27.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.txtAluno27.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtAluno27.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtAluno27.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno27.Style.Color = System.Drawing.Color.Navy
        Me.txtAluno27.Style.Font.Name = "Arial"
        Me.txtAluno27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtAluno27.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtAluno27.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtAluno27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtAluno27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAluno27.StyleName = ""
        Me.txtNumProcesso28.Angle = 270.0R
        Me.txtNumProcesso28.Name = "txtNumProcesso28"
        Me.txtNumProcesso28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(1.6999996900558472R))
        Me.txtNumProcesso28.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtNumProcesso28.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.txtNumProcesso28.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtNumProcesso28.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtNumProcesso28.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtNumProcesso28.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNumProcesso28.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNumProcesso28.Style.Color = System.Drawing.Color.Navy
        Me.txtNumProcesso28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtNumProcesso28.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtNumProcesso28.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtNumProcesso28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNumProcesso28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNumProcesso28.StyleName = ""
        Me.txtAluno28.Angle = 270.0R
        Me.txtAluno28.Name = "txtAluno28"
        Me.txtAluno28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(4.749999046325684R))
        Me.txtAluno28.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtAluno28.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtAluno28.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.txtAluno28.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtAluno28.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtAluno28.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno28.Style.Color = System.Drawing.Color.Navy
        Me.txtAluno28.Style.Font.Name = "Arial"
        Me.txtAluno28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtAluno28.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtAluno28.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtAluno28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtAluno28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAluno28.StyleName = ""
        Me.txtNumProcesso29.Angle = 270.0R
        Me.txtNumProcesso29.Name = "txtNumProcesso29"
        Me.txtNumProcesso29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(1.6999996900558472R))
        Me.txtNumProcesso29.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtNumProcesso29.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.txtNumProcesso29.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtNumProcesso29.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtNumProcesso29.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtNumProcesso29.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNumProcesso29.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNumProcesso29.Style.Color = System.Drawing.Color.Navy
        Me.txtNumProcesso29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtNumProcesso29.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtNumProcesso29.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtNumProcesso29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNumProcesso29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNumProcesso29.StyleName = ""
        Me.txtAluno29.Angle = 270.0R
        Me.txtAluno29.Name = "txtAluno29"
        Me.txtAluno29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(4.749999046325684R))
        Me.txtAluno29.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtAluno29.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtAluno29.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.txtAluno29.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtAluno29.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtAluno29.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno29.Style.Color = System.Drawing.Color.Navy
        Me.txtAluno29.Style.Font.Name = "Arial"
        Me.txtAluno29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtAluno29.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtAluno29.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtAluno29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtAluno29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAluno29.StyleName = ""
        Me.txtNumProcesso30.Angle = 270.0R
        Me.txtNumProcesso30.Name = "txtNumProcesso30"
        Me.txtNumProcesso30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(1.6999996900558472R))
        Me.txtNumProcesso30.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtNumProcesso30.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.txtNumProcesso30.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtNumProcesso30.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtNumProcesso30.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtNumProcesso30.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNumProcesso30.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNumProcesso30.Style.Color = System.Drawing.Color.Navy
        Me.txtNumProcesso30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtNumProcesso30.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtNumProcesso30.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtNumProcesso30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNumProcesso30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNumProcesso30.StyleName = ""
        Me.txtAluno30.Angle = 270.0R
        Me.txtAluno30.Name = "txtAluno30"
        Me.txtAluno30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(4.749999046325684R))
        Me.txtAluno30.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtAluno30.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtAluno30.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.txtAluno30.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtAluno30.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtAluno30.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno30.Style.Color = System.Drawing.Color.Navy
        Me.txtAluno30.Style.Font.Name = "Arial"
        Me.txtAluno30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtAluno30.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtAluno30.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtAluno30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtAluno30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAluno30.StyleName = ""
        Me.txtNumProcesso31.Angle = 270.0R
        Me.txtNumProcesso31.Name = "txtNumProcesso31"
        Me.txtNumProcesso31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(1.6999996900558472R))
        Me.txtNumProcesso31.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtNumProcesso31.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.txtNumProcesso31.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtNumProcesso31.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtNumProcesso31.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtNumProcesso31.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNumProcesso31.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNumProcesso31.Style.Color = System.Drawing.Color.Navy
        Me.txtNumProcesso31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtNumProcesso31.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtNumProcesso31.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtNumProcesso31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNumProcesso31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNumProcesso31.StyleName = ""
        Me.txtAluno31.Angle = 270.0R
        Me.txtAluno31.Name = "txtAluno31"
        Me.txtAluno31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(4.749999046325684R))
        Me.txtAluno31.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtAluno31.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtAluno31.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.txtAluno31.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtAluno31.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtAluno31.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno31.Style.Color = System.Drawing.Color.Navy
        Me.txtAluno31.Style.Font.Name = "Arial"
        Me.txtAluno31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtAluno31.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtAluno31.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtAluno31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtAluno31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAluno31.StyleName = ""
        Me.TextBox241.Name = "TextBox241"
        Me.TextBox241.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9520127177238464R), Telerik.Reporting.Drawing.Unit.Cm(6.44999885559082R))
        Me.TextBox241.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox241.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox241.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox241.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox241.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox241.Style.Color = System.Drawing.Color.Navy
        Me.TextBox241.Style.Font.Bold = False
        Me.TextBox241.Style.Font.Name = "Arial"
        Me.TextBox241.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox241.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox241.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox241.Value = "Total"
        Me.GroupFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.GroupFooterSection1.KeepTogether = True
        Me.GroupFooterSection1.Name = "GroupFooterSection1"
        Me.GroupFooterSection1.PageBreak = Telerik.Reporting.PageBreak.None
        Me.GroupFooterSection1.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.GroupFooterSection1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.GroupFooterSection1.Style.Visible = False
        Me.GroupHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(7.5R)
        Me.GroupHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1})
        Me.GroupHeaderSection1.KeepTogether = True
        Me.GroupHeaderSection1.Name = "GroupHeaderSection1"
        Me.GroupHeaderSection1.PageBreak = Telerik.Reporting.PageBreak.None
        Me.GroupHeaderSection1.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.GroupHeaderSection1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.DataSource"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(8.125267028808594R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6000006198883057R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6000006198883057R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6000006198883057R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6000003218650818R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6000002026557922R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6000002026557922R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.600000262260437R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6000003218650818R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6000003218650818R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6000003218650818R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.600000262260437R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6000002026557922R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.600000262260437R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6000003218650818R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6000002026557922R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6000002026557922R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9520120620727539R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5000011920928955R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5000011920928955R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox57)
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox59)
        Me.Table1.Body.SetCellContent(0, 2, Me.TextBox126)
        Me.Table1.Body.SetCellContent(0, 3, Me.TextBox125)
        Me.Table1.Body.SetCellContent(0, 32, Me.TextBox134)
        Me.Table1.Body.SetCellContent(0, 4, Me.TextBox121)
        Me.Table1.Body.SetCellContent(0, 5, Me.TextBox117)
        Me.Table1.Body.SetCellContent(0, 6, Me.TextBox110)
        Me.Table1.Body.SetCellContent(0, 7, Me.TextBox108)
        Me.Table1.Body.SetCellContent(0, 10, Me.TextBox10)
        Me.Table1.Body.SetCellContent(0, 8, Me.TextBox15)
        Me.Table1.Body.SetCellContent(0, 9, Me.TextBox18)
        Me.Table1.Body.SetCellContent(0, 13, Me.TextBox25)
        Me.Table1.Body.SetCellContent(0, 12, Me.TextBox28)
        Me.Table1.Body.SetCellContent(0, 11, Me.TextBox34)
        Me.Table1.Body.SetCellContent(0, 15, Me.TextBox40)
        Me.Table1.Body.SetCellContent(0, 14, Me.TextBox43)
        Me.Table1.Body.SetCellContent(0, 17, Me.TextBox46)
        Me.Table1.Body.SetCellContent(0, 23, Me.TextBox50)
        Me.Table1.Body.SetCellContent(0, 25, Me.TextBox53)
        Me.Table1.Body.SetCellContent(0, 24, Me.TextBox56)
        Me.Table1.Body.SetCellContent(0, 18, Me.TextBox61)
        Me.Table1.Body.SetCellContent(0, 20, Me.TextBox64)
        Me.Table1.Body.SetCellContent(0, 19, Me.TextBox67)
        Me.Table1.Body.SetCellContent(0, 22, Me.TextBox70)
        Me.Table1.Body.SetCellContent(0, 21, Me.TextBox73)
        Me.Table1.Body.SetCellContent(0, 16, Me.TextBox20)
        Me.Table1.Body.SetCellContent(0, 26, Me.TextBox54)
        Me.Table1.Body.SetCellContent(0, Me.NumeroColunasDisponiveis, Me.TextBox62)
        Me.Table1.Body.SetCellContent(0, 30, Me.TextBox68)
        Me.Table1.Body.SetCellContent(0, 29, Me.TextBox96)
        Me.Table1.Body.SetCellContent(0, 28, Me.TextBox104)
        Me.Table1.Body.SetCellContent(0, 27, Me.TextBox114)
        Me.Table1.Body.SetCellContent(1, 32, Me.TextBox170)
        Me.Table1.Body.SetCellContent(1, 0, Me.TextBox171)
        Me.Table1.Body.SetCellContent(1, 1, Me.TextBox21)
        Me.Table1.Body.SetCellContent(1, 2, Me.TextBox49)
        Me.Table1.Body.SetCellContent(1, 3, Me.TextBox94)
        Me.Table1.Body.SetCellContent(1, 4, Me.TextBox119)
        Me.Table1.Body.SetCellContent(1, 5, Me.TextBox120)
        Me.Table1.Body.SetCellContent(1, 6, Me.TextBox122)
        Me.Table1.Body.SetCellContent(1, 7, Me.TextBox123)
        Me.Table1.Body.SetCellContent(1, 8, Me.TextBox127)
        Me.Table1.Body.SetCellContent(1, 9, Me.TextBox128)
        Me.Table1.Body.SetCellContent(1, 10, Me.TextBox129)
        Me.Table1.Body.SetCellContent(1, 11, Me.TextBox130)
        Me.Table1.Body.SetCellContent(1, 12, Me.TextBox131)
        Me.Table1.Body.SetCellContent(1, 13, Me.TextBox132)
        Me.Table1.Body.SetCellContent(1, 14, Me.TextBox133)
        Me.Table1.Body.SetCellContent(1, 15, Me.TextBox137)
        Me.Table1.Body.SetCellContent(1, 16, Me.TextBox138)
        Me.Table1.Body.SetCellContent(1, 17, Me.TextBox139)
        Me.Table1.Body.SetCellContent(1, 18, Me.TextBox140)
        Me.Table1.Body.SetCellContent(1, 19, Me.TextBox141)
        Me.Table1.Body.SetCellContent(1, 20, Me.TextBox142)
        Me.Table1.Body.SetCellContent(1, 21, Me.TextBox144)
        Me.Table1.Body.SetCellContent(1, 22, Me.TextBox145)
        Me.Table1.Body.SetCellContent(1, 23, Me.TextBox146)
        Me.Table1.Body.SetCellContent(1, 24, Me.TextBox147)
        Me.Table1.Body.SetCellContent(1, 25, Me.TextBox148)
        Me.Table1.Body.SetCellContent(1, 26, Me.TextBox149)
        Me.Table1.Body.SetCellContent(1, 27, Me.TextBox151)
        Me.Table1.Body.SetCellContent(1, 28, Me.TextBox152)
        Me.Table1.Body.SetCellContent(1, 29, Me.TextBox153)
        Me.Table1.Body.SetCellContent(1, 30, Me.TextBox154)
        Me.Table1.Body.SetCellContent(1, Me.NumeroColunasDisponiveis, Me.TextBox155)
    End Sub
End Class
End Namespace

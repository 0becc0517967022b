Namespace Relatorios.Alunos.EB15


	Partial Public Class Relatorio
		Inherits Telerik.Reporting.Report

		''' <summary>
		''' Required method for telerik Reporting designer support -
		''' do not change using code editor.
		''' </summary>
		Private Sub InitializeComponent()
			Dim formattingRule1 As New Telerik.Reporting.Drawing.FormattingRule()
			Dim formattingRule2 As New Telerik.Reporting.Drawing.FormattingRule()
			Dim styleRule8 As New Telerik.Reporting.Drawing.StyleRule()
			Me.detail = New Telerik.Reporting.DetailSection()
			Me.TextBox39 = New Telerik.Reporting.TextBox()
			Me.TextBox40 = New Telerik.Reporting.TextBox()
			Me.TextBox41 = New Telerik.Reporting.TextBox()
			Me.TextBox42 = New Telerik.Reporting.TextBox()
			Me.TextBox43 = New Telerik.Reporting.TextBox()
			Me.TextBox44 = New Telerik.Reporting.TextBox()
			Me.TextBox45 = New Telerik.Reporting.TextBox()
			Me.TextBox46 = New Telerik.Reporting.TextBox()
			Me.TextBox47 = New Telerik.Reporting.TextBox()
			Me.TextBox48 = New Telerik.Reporting.TextBox()
			Me.TextBox49 = New Telerik.Reporting.TextBox()
			Me.TextBox50 = New Telerik.Reporting.TextBox()
			Me.TextBox51 = New Telerik.Reporting.TextBox()
			Me.TextBox52 = New Telerik.Reporting.TextBox()
			Me.TextBox53 = New Telerik.Reporting.TextBox()
			Me.TextBox54 = New Telerik.Reporting.TextBox()
			Me.TextBox55 = New Telerik.Reporting.TextBox()
			Me.TextBox56 = New Telerik.Reporting.TextBox()
			Me.TextBox57 = New Telerik.Reporting.TextBox()
			Me.TextBox58 = New Telerik.Reporting.TextBox()
			Me.TextBox59 = New Telerik.Reporting.TextBox()
			Me.TextBox60 = New Telerik.Reporting.TextBox()
			Me.TextBox61 = New Telerik.Reporting.TextBox()
			Me.TextBox62 = New Telerik.Reporting.TextBox()
			Me.TextBox63 = New Telerik.Reporting.TextBox()
			Me.TextBox64 = New Telerik.Reporting.TextBox()
			Me.TextBox65 = New Telerik.Reporting.TextBox()
			Me.TextBox66 = New Telerik.Reporting.TextBox()
			Me.TextBox67 = New Telerik.Reporting.TextBox()
			Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
			Me.TextBox1 = New Telerik.Reporting.TextBox()
			Me.TextBox2 = New Telerik.Reporting.TextBox()
			Me.TextBox3 = New Telerik.Reporting.TextBox()
			Me.TextBox4 = New Telerik.Reporting.TextBox()
			Me.TextBox5 = New Telerik.Reporting.TextBox()
			Me.TextBox9 = New Telerik.Reporting.TextBox()
			Me.TextBox6 = New Telerik.Reporting.TextBox()
			Me.TextBox7 = New Telerik.Reporting.TextBox()
			Me.TextBox8 = New Telerik.Reporting.TextBox()
			Me.TextBox10 = New Telerik.Reporting.TextBox()
			Me.TextBox11 = New Telerik.Reporting.TextBox()
			Me.TextBox12 = New Telerik.Reporting.TextBox()
			Me.TextBox13 = New Telerik.Reporting.TextBox()
			Me.TextBox14 = New Telerik.Reporting.TextBox()
			Me.TextBox15 = New Telerik.Reporting.TextBox()
			Me.TextBox16 = New Telerik.Reporting.TextBox()
			Me.TextBox17 = New Telerik.Reporting.TextBox()
			Me.TextBox18 = New Telerik.Reporting.TextBox()
			Me.TextBox19 = New Telerik.Reporting.TextBox()
			Me.TextBox20 = New Telerik.Reporting.TextBox()
			Me.TextBox21 = New Telerik.Reporting.TextBox()
			Me.TextBox22 = New Telerik.Reporting.TextBox()
			Me.TextBox23 = New Telerik.Reporting.TextBox()
			Me.TextBox24 = New Telerik.Reporting.TextBox()
			Me.TextBox25 = New Telerik.Reporting.TextBox()
			Me.TextBox26 = New Telerik.Reporting.TextBox()
			Me.TextBox27 = New Telerik.Reporting.TextBox()
			Me.TextBox28 = New Telerik.Reporting.TextBox()
			Me.TextBox29 = New Telerik.Reporting.TextBox()
			Me.TextBox30 = New Telerik.Reporting.TextBox()
			Me.TextBox31 = New Telerik.Reporting.TextBox()
			Me.TextBox32 = New Telerik.Reporting.TextBox()
			Me.TextBox33 = New Telerik.Reporting.TextBox()
			Me.TextBox34 = New Telerik.Reporting.TextBox()
			Me.TextBox35 = New Telerik.Reporting.TextBox()
			Me.TextBox36 = New Telerik.Reporting.TextBox()
			Me.TextBox37 = New Telerik.Reporting.TextBox()
			Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
			Me.TextBox38 = New Telerik.Reporting.TextBox()
			Me.TextBox68 = New Telerik.Reporting.TextBox()
			Me.TextBox69 = New Telerik.Reporting.TextBox()
			Me.TextBox70 = New Telerik.Reporting.TextBox()
			Me.TextBox71 = New Telerik.Reporting.TextBox()
			Me.TextBox72 = New Telerik.Reporting.TextBox()
			Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
			Me.TextBox73 = New Telerik.Reporting.TextBox()
			Me.TextBox74 = New Telerik.Reporting.TextBox()
			Me.TextBox75 = New Telerik.Reporting.TextBox()
			Me.TextBox76 = New Telerik.Reporting.TextBox()
			Me.TextBox77 = New Telerik.Reporting.TextBox()
			CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
			'
			'detail
			'
			Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.4002002477645874R)
			Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox39, Me.TextBox40, Me.TextBox41, Me.TextBox42, Me.TextBox43, Me.TextBox44, Me.TextBox45, Me.TextBox46, Me.TextBox47, Me.TextBox48, Me.TextBox49, Me.TextBox50, Me.TextBox51, Me.TextBox52, Me.TextBox53, Me.TextBox54, Me.TextBox55, Me.TextBox56, Me.TextBox57, Me.TextBox58, Me.TextBox59, Me.TextBox60, Me.TextBox61, Me.TextBox62, Me.TextBox63, Me.TextBox64, Me.TextBox65, Me.TextBox66, Me.TextBox67})
			Me.detail.Name = "detail"
			formattingRule1.Filters.AddRange(New Telerik.Reporting.Filter() {New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0")})
			formattingRule1.Style.Color = System.Drawing.Color.Navy
			formattingRule1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
			formattingRule1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
			formattingRule1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox39.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
			Me.TextBox39.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
			Me.TextBox39.Name = "TextBox39"
			Me.TextBox39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.1884975433349609R), Telerik.Reporting.Drawing.Unit.Cm(0.39959889650344849R))
			Me.TextBox39.Style.BackgroundColor = System.Drawing.Color.White
			Me.TextBox39.Style.BorderColor.[Default] = System.Drawing.Color.Silver
			Me.TextBox39.Style.BorderColor.Right = System.Drawing.Color.Silver
			Me.TextBox39.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox39.Style.Color = System.Drawing.Color.Black
			Me.TextBox39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
			Me.TextBox39.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
			Me.TextBox39.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox39.Value = "= Fields.Disciplina"
			formattingRule2.Filters.AddRange(New Telerik.Reporting.Filter() {New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0")})
			formattingRule2.Style.Color = System.Drawing.Color.Navy
			formattingRule2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
			formattingRule2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
			formattingRule2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox40.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule2})
			Me.TextBox40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.200098991394043R), Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331R))
			Me.TextBox40.Name = "TextBox40"
			Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.51859867572784424R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
			Me.TextBox40.Style.BackgroundColor = System.Drawing.Color.White
			Me.TextBox40.Style.BorderColor.[Default] = System.Drawing.Color.Silver
			Me.TextBox40.Style.BorderColor.Right = System.Drawing.Color.Silver
			Me.TextBox40.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox40.Style.Color = System.Drawing.Color.Black
			Me.TextBox40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
			Me.TextBox40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
			Me.TextBox40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox40.Value = "= Fields.PrimeiroPeriodo1"
			Me.TextBox41.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule2})
			Me.TextBox41.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.718897819519043R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
			Me.TextBox41.Name = "TextBox41"
			Me.TextBox41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.52999979257583618R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
			Me.TextBox41.Style.BackgroundColor = System.Drawing.Color.White
			Me.TextBox41.Style.BorderColor.[Default] = System.Drawing.Color.Silver
			Me.TextBox41.Style.BorderColor.Right = System.Drawing.Color.Silver
			Me.TextBox41.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox41.Style.Color = System.Drawing.Color.Black
			Me.TextBox41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
			Me.TextBox41.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
			Me.TextBox41.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox41.Value = "= Fields.SegundoPeriodo1"
			Me.TextBox42.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule2})
			Me.TextBox42.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.2490978240966797R), Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331R))
			Me.TextBox42.Name = "TextBox42"
			Me.TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.52999979257583618R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
			Me.TextBox42.Style.BackgroundColor = System.Drawing.Color.White
			Me.TextBox42.Style.BorderColor.[Default] = System.Drawing.Color.Silver
			Me.TextBox42.Style.BorderColor.Right = System.Drawing.Color.Silver
			Me.TextBox42.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox42.Style.Color = System.Drawing.Color.Black
			Me.TextBox42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
			Me.TextBox42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
			Me.TextBox42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox42.Value = "= Fields.TerceiroPeriodo1"
			Me.TextBox43.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule2})
			Me.TextBox43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.7792983055114746R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
			Me.TextBox43.Name = "TextBox43"
			Me.TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.52999979257583618R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
			Me.TextBox43.Style.BackgroundColor = System.Drawing.Color.White
			Me.TextBox43.Style.BorderColor.[Default] = System.Drawing.Color.Silver
			Me.TextBox43.Style.BorderColor.Right = System.Drawing.Color.Silver
			Me.TextBox43.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox43.Style.Color = System.Drawing.Color.Black
			Me.TextBox43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
			Me.TextBox43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
			Me.TextBox43.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox43.Value = "= Fields.CE1"
			Me.TextBox44.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule2})
			Me.TextBox44.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.309498310089111R), Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331R))
			Me.TextBox44.Name = "TextBox44"
			Me.TextBox44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.52999979257583618R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
			Me.TextBox44.Style.BackgroundColor = System.Drawing.Color.White
			Me.TextBox44.Style.BorderColor.[Default] = System.Drawing.Color.Silver
			Me.TextBox44.Style.BorderColor.Right = System.Drawing.Color.Silver
			Me.TextBox44.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox44.Style.Color = System.Drawing.Color.Black
			Me.TextBox44.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
			Me.TextBox44.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
			Me.TextBox44.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox44.Value = "= Fields.CI1"
			Me.TextBox45.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule2})
			Me.TextBox45.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.8396987915039063R), Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331R))
			Me.TextBox45.Name = "TextBox45"
			Me.TextBox45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.52999979257583618R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
			Me.TextBox45.Style.BackgroundColor = System.Drawing.Color.White
			Me.TextBox45.Style.BorderColor.[Default] = System.Drawing.Color.Silver
			Me.TextBox45.Style.BorderColor.Right = System.Drawing.Color.Silver
			Me.TextBox45.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox45.Style.Color = System.Drawing.Color.Black
			Me.TextBox45.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
			Me.TextBox45.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
			Me.TextBox45.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox45.Value = "= Fields.FI1"
			Me.TextBox46.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule2})
			Me.TextBox46.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.369898796081543R), Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331R))
			Me.TextBox46.Name = "TextBox46"
			Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.52999979257583618R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
			Me.TextBox46.Style.BackgroundColor = System.Drawing.Color.White
			Me.TextBox46.Style.BorderColor.[Default] = System.Drawing.Color.Silver
			Me.TextBox46.Style.BorderColor.Right = System.Drawing.Color.Silver
			Me.TextBox46.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox46.Style.Color = System.Drawing.Color.Black
			Me.TextBox46.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
			Me.TextBox46.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
			Me.TextBox46.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox46.Value = "= Fields.FT1"
			Me.TextBox47.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule2})
			Me.TextBox47.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.079898834228516R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
			Me.TextBox47.Name = "TextBox47"
			Me.TextBox47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.51999956369400024R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
			Me.TextBox47.Style.BackgroundColor = System.Drawing.Color.White
			Me.TextBox47.Style.BorderColor.[Default] = System.Drawing.Color.Silver
			Me.TextBox47.Style.BorderColor.Right = System.Drawing.Color.Silver
			Me.TextBox47.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox47.Style.Color = System.Drawing.Color.Black
			Me.TextBox47.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
			Me.TextBox47.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
			Me.TextBox47.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox47.Value = "= Fields.FT2"
			Me.TextBox48.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule2})
			Me.TextBox48.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.559699058532715R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
			Me.TextBox48.Name = "TextBox48"
			Me.TextBox48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.51999956369400024R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
			Me.TextBox48.Style.BackgroundColor = System.Drawing.Color.White
			Me.TextBox48.Style.BorderColor.[Default] = System.Drawing.Color.Silver
			Me.TextBox48.Style.BorderColor.Right = System.Drawing.Color.Silver
			Me.TextBox48.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox48.Style.Color = System.Drawing.Color.Black
			Me.TextBox48.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
			Me.TextBox48.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
			Me.TextBox48.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox48.Value = "= Fields.FI2"
			Me.TextBox49.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule2})
			Me.TextBox49.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.029499053955078R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
			Me.TextBox49.Name = "TextBox49"
			Me.TextBox49.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.52999979257583618R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
			Me.TextBox49.Style.BackgroundColor = System.Drawing.Color.White
			Me.TextBox49.Style.BorderColor.[Default] = System.Drawing.Color.Silver
			Me.TextBox49.Style.BorderColor.Right = System.Drawing.Color.Silver
			Me.TextBox49.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox49.Style.Color = System.Drawing.Color.Black
			Me.TextBox49.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
			Me.TextBox49.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
			Me.TextBox49.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox49.Value = "= Fields.CI2"
			Me.TextBox50.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule2})
			Me.TextBox50.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.4992990493774414R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
			Me.TextBox50.Name = "TextBox50"
			Me.TextBox50.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.52999979257583618R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
			Me.TextBox50.Style.BackgroundColor = System.Drawing.Color.White
			Me.TextBox50.Style.BorderColor.[Default] = System.Drawing.Color.Silver
			Me.TextBox50.Style.BorderColor.Right = System.Drawing.Color.Silver
			Me.TextBox50.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox50.Style.Color = System.Drawing.Color.Black
			Me.TextBox50.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
			Me.TextBox50.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
			Me.TextBox50.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox50.Value = "= Fields.CE2"
			Me.TextBox51.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule2})
			Me.TextBox51.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.9690990447998047R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
			Me.TextBox51.Name = "TextBox51"
			Me.TextBox51.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.52999979257583618R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
			Me.TextBox51.Style.BackgroundColor = System.Drawing.Color.White
			Me.TextBox51.Style.BorderColor.[Default] = System.Drawing.Color.Silver
			Me.TextBox51.Style.BorderColor.Right = System.Drawing.Color.Silver
			Me.TextBox51.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox51.Style.Color = System.Drawing.Color.Black
			Me.TextBox51.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
			Me.TextBox51.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
			Me.TextBox51.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox51.Value = "= Fields.TerceiroPeriodo2"
			Me.TextBox52.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule2})
			Me.TextBox52.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.438898086547852R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
			Me.TextBox52.Name = "TextBox52"
			Me.TextBox52.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.52999979257583618R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
			Me.TextBox52.Style.BackgroundColor = System.Drawing.Color.White
			Me.TextBox52.Style.BorderColor.[Default] = System.Drawing.Color.Silver
			Me.TextBox52.Style.BorderColor.Right = System.Drawing.Color.Silver
			Me.TextBox52.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox52.Style.Color = System.Drawing.Color.Black
			Me.TextBox52.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
			Me.TextBox52.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
			Me.TextBox52.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox52.Value = "= Fields.SegundoPeriodo2"
			Me.TextBox53.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule2})
			Me.TextBox53.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.9114999771118164R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
			Me.TextBox53.Name = "TextBox53"
			Me.TextBox53.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.51859867572784424R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
			Me.TextBox53.Style.BackgroundColor = System.Drawing.Color.White
			Me.TextBox53.Style.BorderColor.[Default] = System.Drawing.Color.Silver
			Me.TextBox53.Style.BorderColor.Right = System.Drawing.Color.Silver
			Me.TextBox53.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox53.Style.Color = System.Drawing.Color.Black
			Me.TextBox53.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
			Me.TextBox53.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
			Me.TextBox53.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox53.Value = "= Fields.PrimeiroPeriodo2"
			Me.TextBox54.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule2})
			Me.TextBox54.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.600099563598633R), Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331R))
			Me.TextBox54.Name = "TextBox54"
			Me.TextBox54.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.51859867572784424R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
			Me.TextBox54.Style.BackgroundColor = System.Drawing.Color.White
			Me.TextBox54.Style.BorderColor.[Default] = System.Drawing.Color.Silver
			Me.TextBox54.Style.BorderColor.Right = System.Drawing.Color.Silver
			Me.TextBox54.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox54.Style.Color = System.Drawing.Color.Black
			Me.TextBox54.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
			Me.TextBox54.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
			Me.TextBox54.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox54.Value = "= Fields.PrimeiroPeriodo3"
			Me.TextBox55.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule2})
			Me.TextBox55.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.118898391723633R), Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331R))
			Me.TextBox55.Name = "TextBox55"
			Me.TextBox55.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.52999979257583618R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
			Me.TextBox55.Style.BackgroundColor = System.Drawing.Color.White
			Me.TextBox55.Style.BorderColor.[Default] = System.Drawing.Color.Silver
			Me.TextBox55.Style.BorderColor.Right = System.Drawing.Color.Silver
			Me.TextBox55.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox55.Style.Color = System.Drawing.Color.Black
			Me.TextBox55.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
			Me.TextBox55.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
			Me.TextBox55.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox55.Value = "= Fields.SegundoPeriodo3"
			Me.TextBox56.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule2})
			Me.TextBox56.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.64909839630127R), Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331R))
			Me.TextBox56.Name = "TextBox56"
			Me.TextBox56.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.52999979257583618R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
			Me.TextBox56.Style.BackgroundColor = System.Drawing.Color.White
			Me.TextBox56.Style.BorderColor.[Default] = System.Drawing.Color.Silver
			Me.TextBox56.Style.BorderColor.Right = System.Drawing.Color.Silver
			Me.TextBox56.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox56.Style.Color = System.Drawing.Color.Black
			Me.TextBox56.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
			Me.TextBox56.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
			Me.TextBox56.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox56.Value = "= Fields.TerceiroPeriodo3"
			Me.TextBox57.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule2})
			Me.TextBox57.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.179298400878906R), Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331R))
			Me.TextBox57.Name = "TextBox57"
			Me.TextBox57.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.52999979257583618R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
			Me.TextBox57.Style.BackgroundColor = System.Drawing.Color.White
			Me.TextBox57.Style.BorderColor.[Default] = System.Drawing.Color.Silver
			Me.TextBox57.Style.BorderColor.Right = System.Drawing.Color.Silver
			Me.TextBox57.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox57.Style.Color = System.Drawing.Color.Black
			Me.TextBox57.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
			Me.TextBox57.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
			Me.TextBox57.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox57.Value = "= Fields.CE3"
			Me.TextBox58.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule2})
			Me.TextBox58.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.709498405456543R), Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331R))
			Me.TextBox58.Name = "TextBox58"
			Me.TextBox58.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.52999979257583618R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
			Me.TextBox58.Style.BackgroundColor = System.Drawing.Color.White
			Me.TextBox58.Style.BorderColor.[Default] = System.Drawing.Color.Silver
			Me.TextBox58.Style.BorderColor.Right = System.Drawing.Color.Silver
			Me.TextBox58.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox58.Style.Color = System.Drawing.Color.Black
			Me.TextBox58.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
			Me.TextBox58.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
			Me.TextBox58.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox58.Value = "= Fields.CI3"
			Me.TextBox59.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule2})
			Me.TextBox59.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.239699363708496R), Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331R))
			Me.TextBox59.Name = "TextBox59"
			Me.TextBox59.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.51999956369400024R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
			Me.TextBox59.Style.BackgroundColor = System.Drawing.Color.White
			Me.TextBox59.Style.BorderColor.[Default] = System.Drawing.Color.Silver
			Me.TextBox59.Style.BorderColor.Right = System.Drawing.Color.Silver
			Me.TextBox59.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox59.Style.Color = System.Drawing.Color.Black
			Me.TextBox59.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
			Me.TextBox59.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
			Me.TextBox59.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox59.Value = "= Fields.FI3"
			Me.TextBox60.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule2})
			Me.TextBox60.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.779900550842285R), Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331R))
			Me.TextBox60.Name = "TextBox60"
			Me.TextBox60.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.51999956369400024R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
			Me.TextBox60.Style.BackgroundColor = System.Drawing.Color.White
			Me.TextBox60.Style.BorderColor.[Default] = System.Drawing.Color.Silver
			Me.TextBox60.Style.BorderColor.Right = System.Drawing.Color.Silver
			Me.TextBox60.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox60.Style.Color = System.Drawing.Color.Black
			Me.TextBox60.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
			Me.TextBox60.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
			Me.TextBox60.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox60.Value = "= Fields.FT3"
			Me.TextBox61.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule2})
			Me.TextBox61.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.311500549316406R), Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331R))
			Me.TextBox61.Name = "TextBox61"
			Me.TextBox61.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.51859867572784424R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
			Me.TextBox61.Style.BackgroundColor = System.Drawing.Color.White
			Me.TextBox61.Style.BorderColor.[Default] = System.Drawing.Color.Silver
			Me.TextBox61.Style.BorderColor.Right = System.Drawing.Color.Silver
			Me.TextBox61.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox61.Style.Color = System.Drawing.Color.Black
			Me.TextBox61.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
			Me.TextBox61.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
			Me.TextBox61.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox61.Value = "= Fields.PrimeiroPeriodo4"
			Me.TextBox62.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule2})
			Me.TextBox62.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.830299377441406R), Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331R))
			Me.TextBox62.Name = "TextBox62"
			Me.TextBox62.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.52999979257583618R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
			Me.TextBox62.Style.BackgroundColor = System.Drawing.Color.White
			Me.TextBox62.Style.BorderColor.[Default] = System.Drawing.Color.Silver
			Me.TextBox62.Style.BorderColor.Right = System.Drawing.Color.Silver
			Me.TextBox62.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox62.Style.Color = System.Drawing.Color.Black
			Me.TextBox62.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
			Me.TextBox62.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
			Me.TextBox62.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox62.Value = "= Fields.SegundoPeriodo4"
			Me.TextBox63.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule2})
			Me.TextBox63.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.36050033569336R), Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331R))
			Me.TextBox63.Name = "TextBox63"
			Me.TextBox63.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.52999979257583618R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
			Me.TextBox63.Style.BackgroundColor = System.Drawing.Color.White
			Me.TextBox63.Style.BorderColor.[Default] = System.Drawing.Color.Silver
			Me.TextBox63.Style.BorderColor.Right = System.Drawing.Color.Silver
			Me.TextBox63.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox63.Style.Color = System.Drawing.Color.Black
			Me.TextBox63.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
			Me.TextBox63.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
			Me.TextBox63.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox63.Value = "= Fields.TerceiroPeriodo4"
			Me.TextBox64.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule2})
			Me.TextBox64.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.89069938659668R), Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331R))
			Me.TextBox64.Name = "TextBox64"
			Me.TextBox64.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.52999979257583618R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
			Me.TextBox64.Style.BackgroundColor = System.Drawing.Color.White
			Me.TextBox64.Style.BorderColor.[Default] = System.Drawing.Color.Silver
			Me.TextBox64.Style.BorderColor.Right = System.Drawing.Color.Silver
			Me.TextBox64.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox64.Style.Color = System.Drawing.Color.Black
			Me.TextBox64.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
			Me.TextBox64.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
			Me.TextBox64.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox64.Value = "= Fields.CE4"
			Me.TextBox65.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule2})
			Me.TextBox65.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.420900344848633R), Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331R))
			Me.TextBox65.Name = "TextBox65"
			Me.TextBox65.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.52999979257583618R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
			Me.TextBox65.Style.BackgroundColor = System.Drawing.Color.White
			Me.TextBox65.Style.BorderColor.[Default] = System.Drawing.Color.Silver
			Me.TextBox65.Style.BorderColor.Right = System.Drawing.Color.Silver
			Me.TextBox65.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox65.Style.Color = System.Drawing.Color.Black
			Me.TextBox65.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
			Me.TextBox65.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
			Me.TextBox65.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox65.Value = "= Fields.CI4"
			Me.TextBox66.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule2})
			Me.TextBox66.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.951101303100586R), Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331R))
			Me.TextBox66.Name = "TextBox66"
			Me.TextBox66.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.51999956369400024R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
			Me.TextBox66.Style.BackgroundColor = System.Drawing.Color.White
			Me.TextBox66.Style.BorderColor.[Default] = System.Drawing.Color.Silver
			Me.TextBox66.Style.BorderColor.Right = System.Drawing.Color.Silver
			Me.TextBox66.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox66.Style.Color = System.Drawing.Color.Black
			Me.TextBox66.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
			Me.TextBox66.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
			Me.TextBox66.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox66.Value = "= Fields.FI4"
			Me.TextBox67.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule2})
			Me.TextBox67.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.47130012512207R), Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331R))
			Me.TextBox67.Name = "TextBox67"
			Me.TextBox67.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.51999956369400024R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
			Me.TextBox67.Style.BackgroundColor = System.Drawing.Color.White
			Me.TextBox67.Style.BorderColor.[Default] = System.Drawing.Color.Silver
			Me.TextBox67.Style.BorderColor.Right = System.Drawing.Color.Silver
			Me.TextBox67.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox67.Style.Color = System.Drawing.Color.Black
			Me.TextBox67.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
			Me.TextBox67.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
			Me.TextBox67.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox67.Value = "= Fields.FT4"
			'
			'ReportHeaderSection1
			'
			Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.5004012584686279R)
			Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.TextBox9, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.TextBox10, Me.TextBox11, Me.TextBox12, Me.TextBox13, Me.TextBox14, Me.TextBox15, Me.TextBox16, Me.TextBox17, Me.TextBox18, Me.TextBox19, Me.TextBox20, Me.TextBox21, Me.TextBox22, Me.TextBox23, Me.TextBox24, Me.TextBox25, Me.TextBox26, Me.TextBox27, Me.TextBox28, Me.TextBox29, Me.TextBox30, Me.TextBox31, Me.TextBox32, Me.TextBox33, Me.TextBox34, Me.TextBox35, Me.TextBox36, Me.TextBox37})
			Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
			'
			'TextBox1
			'
			Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00009992122068069875R), Telerik.Reporting.Drawing.Unit.Cm(0.80000001192092896R))
			Me.TextBox1.Name = "TextBox1"
			Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.1883974075317383R), Telerik.Reporting.Drawing.Unit.Cm(1.6999999284744263R))
			Me.TextBox1.Style.BackgroundColor = System.Drawing.Color.Silver
			Me.TextBox1.Style.BorderColor.[Default] = System.Drawing.Color.Silver
			Me.TextBox1.Style.BorderColor.Right = System.Drawing.Color.White
			Me.TextBox1.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox1.Style.Color = System.Drawing.Color.Navy
			Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
			Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
			Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox1.Value = "DISCIPLINAS"
			'
			'TextBox2
			'
			Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.200098991394043R), Telerik.Reporting.Drawing.Unit.Cm(0.80000001192092896R))
			Me.TextBox2.Name = "TextBox2"
			Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6998000144958496R), Telerik.Reporting.Drawing.Unit.Cm(0.60000008344650269R))
			Me.TextBox2.Style.BackgroundColor = System.Drawing.Color.Silver
			Me.TextBox2.Style.BorderColor.Bottom = System.Drawing.Color.White
			Me.TextBox2.Style.BorderColor.[Default] = System.Drawing.Color.Silver
			Me.TextBox2.Style.BorderColor.Left = System.Drawing.Color.White
			Me.TextBox2.Style.BorderColor.Right = System.Drawing.Color.White
			Me.TextBox2.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox2.Style.Color = System.Drawing.Color.Navy
			Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
			Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
			Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox2.Value = "Ano Escolar {Fields.AnoEscolar_1}"
			'
			'TextBox3
			'
			Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.9000988006591797R), Telerik.Reporting.Drawing.Unit.Cm(0.80000001192092896R))
			Me.TextBox3.Name = "TextBox3"
			Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6998000144958496R), Telerik.Reporting.Drawing.Unit.Cm(0.60000008344650269R))
			Me.TextBox3.Style.BackgroundColor = System.Drawing.Color.Silver
			Me.TextBox3.Style.BorderColor.Bottom = System.Drawing.Color.White
			Me.TextBox3.Style.BorderColor.[Default] = System.Drawing.Color.Silver
			Me.TextBox3.Style.BorderColor.Left = System.Drawing.Color.White
			Me.TextBox3.Style.BorderColor.Right = System.Drawing.Color.White
			Me.TextBox3.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox3.Style.Color = System.Drawing.Color.Navy
			Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
			Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
			Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox3.Value = "Ano Escolar {Fields.AnoEscolar_2}"
			'
			'TextBox4
			'
			Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.600099563598633R), Telerik.Reporting.Drawing.Unit.Cm(0.80000001192092896R))
			Me.TextBox4.Name = "TextBox4"
			Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6998000144958496R), Telerik.Reporting.Drawing.Unit.Cm(0.60000008344650269R))
			Me.TextBox4.Style.BackgroundColor = System.Drawing.Color.Silver
			Me.TextBox4.Style.BorderColor.Bottom = System.Drawing.Color.White
			Me.TextBox4.Style.BorderColor.[Default] = System.Drawing.Color.Silver
			Me.TextBox4.Style.BorderColor.Left = System.Drawing.Color.White
			Me.TextBox4.Style.BorderColor.Right = System.Drawing.Color.White
			Me.TextBox4.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox4.Style.Color = System.Drawing.Color.Navy
			Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
			Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
			Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox4.Value = "Ano Escolar {Fields.AnoEscolar_3}"
			'
			'TextBox5
			'
			Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.30009937286377R), Telerik.Reporting.Drawing.Unit.Cm(0.80000001192092896R))
			Me.TextBox5.Name = "TextBox5"
			Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6998000144958496R), Telerik.Reporting.Drawing.Unit.Cm(0.60000008344650269R))
			Me.TextBox5.Style.BackgroundColor = System.Drawing.Color.Silver
			Me.TextBox5.Style.BorderColor.Bottom = System.Drawing.Color.White
			Me.TextBox5.Style.BorderColor.[Default] = System.Drawing.Color.Silver
			Me.TextBox5.Style.BorderColor.Left = System.Drawing.Color.White
			Me.TextBox5.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox5.Style.Color = System.Drawing.Color.Navy
			Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
			Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
			Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox5.Value = "Ano Escolar {Fields.AnoEscolar_4}"
			'
			'TextBox9
			'
			Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.200098991394043R), Telerik.Reporting.Drawing.Unit.Cm(1.4001998901367188R))
			Me.TextBox9.Name = "TextBox9"
			Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6998000144958496R), Telerik.Reporting.Drawing.Unit.Cm(0.60000008344650269R))
			Me.TextBox9.Style.BackgroundColor = System.Drawing.Color.Silver
			Me.TextBox9.Style.BorderColor.Bottom = System.Drawing.Color.White
			Me.TextBox9.Style.BorderColor.[Default] = System.Drawing.Color.White
			Me.TextBox9.Style.BorderColor.Left = System.Drawing.Color.White
			Me.TextBox9.Style.BorderColor.Right = System.Drawing.Color.White
			Me.TextBox9.Style.BorderColor.Top = System.Drawing.Color.White
			Me.TextBox9.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox9.Style.Color = System.Drawing.Color.Navy
			Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
			Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
			Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox9.Value = "{Fields.Ano_1}, Turma {Fields.Turma_1}, N.º {Fields.Numero_1}"
			'
			'TextBox6
			'
			Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.9000988006591797R), Telerik.Reporting.Drawing.Unit.Cm(1.4001998901367188R))
			Me.TextBox6.Name = "TextBox6"
			Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6998000144958496R), Telerik.Reporting.Drawing.Unit.Cm(0.60000008344650269R))
			Me.TextBox6.Style.BackgroundColor = System.Drawing.Color.Silver
			Me.TextBox6.Style.BorderColor.[Default] = System.Drawing.Color.White
			Me.TextBox6.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox6.Style.Color = System.Drawing.Color.Navy
			Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
			Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
			Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox6.Value = "{Fields.Ano_2}, Turma {Fields.Turma_2}, N.º {Fields.Numero_2}"
			'
			'TextBox7
			'
			Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.600099563598633R), Telerik.Reporting.Drawing.Unit.Cm(1.4001998901367188R))
			Me.TextBox7.Name = "TextBox7"
			Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6998000144958496R), Telerik.Reporting.Drawing.Unit.Cm(0.60000008344650269R))
			Me.TextBox7.Style.BackgroundColor = System.Drawing.Color.Silver
			Me.TextBox7.Style.BorderColor.[Default] = System.Drawing.Color.White
			Me.TextBox7.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox7.Style.Color = System.Drawing.Color.Navy
			Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
			Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
			Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox7.Value = "{Fields.Ano_3}, Turma {Fields.Turma_3}, N.º {Fields.Numero_3}"
			'
			'TextBox8
			'
			Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.300199508666992R), Telerik.Reporting.Drawing.Unit.Cm(1.4002001285552979R))
			Me.TextBox8.Name = "TextBox8"
			Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6998000144958496R), Telerik.Reporting.Drawing.Unit.Cm(0.60000008344650269R))
			Me.TextBox8.Style.BackgroundColor = System.Drawing.Color.Silver
			Me.TextBox8.Style.BorderColor.Bottom = System.Drawing.Color.White
			Me.TextBox8.Style.BorderColor.[Default] = System.Drawing.Color.Silver
			Me.TextBox8.Style.BorderColor.Left = System.Drawing.Color.White
			Me.TextBox8.Style.BorderColor.Top = System.Drawing.Color.White
			Me.TextBox8.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox8.Style.Color = System.Drawing.Color.Navy
			Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
			Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
			Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox8.Value = "{Fields.Ano_4}, Turma {Fields.Turma_4}, N.º {Fields.Numero_4}"
			'
			'TextBox10
			'
			Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.200098991394043R), Telerik.Reporting.Drawing.Unit.Cm(1.9999997615814209R))
			Me.TextBox10.Name = "TextBox10"
			Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.51859885454177856R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
			Me.TextBox10.Style.BackgroundColor = System.Drawing.Color.Silver
			Me.TextBox10.Style.BorderColor.[Default] = System.Drawing.Color.Silver
			Me.TextBox10.Style.BorderColor.Left = System.Drawing.Color.White
			Me.TextBox10.Style.BorderColor.Right = System.Drawing.Color.White
			Me.TextBox10.Style.BorderColor.Top = System.Drawing.Color.White
			Me.TextBox10.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox10.Style.Color = System.Drawing.Color.Navy
			Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
			Me.TextBox10.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
			Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
			Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox10.Value = "1ºP"
			'
			'TextBox11
			'
			Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.718897819519043R), Telerik.Reporting.Drawing.Unit.Cm(2.0004010200500488R))
			Me.TextBox11.Name = "TextBox11"
			Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.52999997138977051R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
			Me.TextBox11.Style.BackgroundColor = System.Drawing.Color.Silver
			Me.TextBox11.Style.BorderColor.[Default] = System.Drawing.Color.Silver
			Me.TextBox11.Style.BorderColor.Left = System.Drawing.Color.White
			Me.TextBox11.Style.BorderColor.Right = System.Drawing.Color.White
			Me.TextBox11.Style.BorderColor.Top = System.Drawing.Color.White
			Me.TextBox11.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox11.Style.Color = System.Drawing.Color.Navy
			Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
			Me.TextBox11.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
			Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
			Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox11.Value = "2ºP"
			'
			'TextBox12
			'
			Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.2490978240966797R), Telerik.Reporting.Drawing.Unit.Cm(1.9999997615814209R))
			Me.TextBox12.Name = "TextBox12"
			Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.52999997138977051R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
			Me.TextBox12.Style.BackgroundColor = System.Drawing.Color.Silver
			Me.TextBox12.Style.BorderColor.[Default] = System.Drawing.Color.Silver
			Me.TextBox12.Style.BorderColor.Left = System.Drawing.Color.White
			Me.TextBox12.Style.BorderColor.Right = System.Drawing.Color.White
			Me.TextBox12.Style.BorderColor.Top = System.Drawing.Color.White
			Me.TextBox12.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox12.Style.Color = System.Drawing.Color.Navy
			Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
			Me.TextBox12.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
			Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
			Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox12.Value = "3ºP"
			'
			'TextBox13
			'
			Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.7792983055114746R), Telerik.Reporting.Drawing.Unit.Cm(1.9999997615814209R))
			Me.TextBox13.Name = "TextBox13"
			Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.52999997138977051R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
			Me.TextBox13.Style.BackgroundColor = System.Drawing.Color.Silver
			Me.TextBox13.Style.BorderColor.[Default] = System.Drawing.Color.Silver
			Me.TextBox13.Style.BorderColor.Left = System.Drawing.Color.White
			Me.TextBox13.Style.BorderColor.Right = System.Drawing.Color.White
			Me.TextBox13.Style.BorderColor.Top = System.Drawing.Color.White
			Me.TextBox13.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox13.Style.Color = System.Drawing.Color.Navy
			Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
			Me.TextBox13.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
			Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
			Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox13.Value = "CE1"
			'
			'TextBox14
			'
			Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.309498310089111R), Telerik.Reporting.Drawing.Unit.Cm(1.9999997615814209R))
			Me.TextBox14.Name = "TextBox14"
			Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.52999997138977051R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
			Me.TextBox14.Style.BackgroundColor = System.Drawing.Color.Silver
			Me.TextBox14.Style.BorderColor.[Default] = System.Drawing.Color.Silver
			Me.TextBox14.Style.BorderColor.Left = System.Drawing.Color.White
			Me.TextBox14.Style.BorderColor.Right = System.Drawing.Color.White
			Me.TextBox14.Style.BorderColor.Top = System.Drawing.Color.White
			Me.TextBox14.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox14.Style.Color = System.Drawing.Color.Navy
			Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
			Me.TextBox14.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
			Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
			Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox14.Value = "CE2"
			'
			'TextBox15
			'
			Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.8396987915039063R), Telerik.Reporting.Drawing.Unit.Cm(2.0004010200500488R))
			Me.TextBox15.Name = "TextBox15"
			Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.52999997138977051R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
			Me.TextBox15.Style.BackgroundColor = System.Drawing.Color.Silver
			Me.TextBox15.Style.BorderColor.[Default] = System.Drawing.Color.Silver
			Me.TextBox15.Style.BorderColor.Left = System.Drawing.Color.White
			Me.TextBox15.Style.BorderColor.Right = System.Drawing.Color.White
			Me.TextBox15.Style.BorderColor.Top = System.Drawing.Color.White
			Me.TextBox15.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox15.Style.Color = System.Drawing.Color.Navy
			Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
			Me.TextBox15.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
			Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
			Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox15.Value = "CI"
			'
			'TextBox16
			'
			Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.369898796081543R), Telerik.Reporting.Drawing.Unit.Cm(1.9999997615814209R))
			Me.TextBox16.Name = "TextBox16"
			Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.52999997138977051R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
			Me.TextBox16.Style.BackgroundColor = System.Drawing.Color.Silver
			Me.TextBox16.Style.BorderColor.[Default] = System.Drawing.Color.Silver
			Me.TextBox16.Style.BorderColor.Left = System.Drawing.Color.White
			Me.TextBox16.Style.BorderColor.Right = System.Drawing.Color.White
			Me.TextBox16.Style.BorderColor.Top = System.Drawing.Color.White
			Me.TextBox16.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox16.Style.Color = System.Drawing.Color.Navy
			Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
			Me.TextBox16.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
			Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
			Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox16.Value = "FT"
			'
			'TextBox17
			'
			Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.079898834228516R), Telerik.Reporting.Drawing.Unit.Cm(2.0004012584686279R))
			Me.TextBox17.Name = "TextBox17"
			Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.51999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
			Me.TextBox17.Style.BackgroundColor = System.Drawing.Color.Silver
			Me.TextBox17.Style.BorderColor.[Default] = System.Drawing.Color.Silver
			Me.TextBox17.Style.BorderColor.Left = System.Drawing.Color.White
			Me.TextBox17.Style.BorderColor.Right = System.Drawing.Color.White
			Me.TextBox17.Style.BorderColor.Top = System.Drawing.Color.White
			Me.TextBox17.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox17.Style.Color = System.Drawing.Color.Navy
			Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
			Me.TextBox17.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
			Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
			Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox17.Value = "FT"
			'
			'TextBox18
			'
			Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.559699058532715R), Telerik.Reporting.Drawing.Unit.Cm(2.0004012584686279R))
			Me.TextBox18.Name = "TextBox18"
			Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.51999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
			Me.TextBox18.Style.BackgroundColor = System.Drawing.Color.Silver
			Me.TextBox18.Style.BorderColor.[Default] = System.Drawing.Color.Silver
			Me.TextBox18.Style.BorderColor.Left = System.Drawing.Color.White
			Me.TextBox18.Style.BorderColor.Right = System.Drawing.Color.White
			Me.TextBox18.Style.BorderColor.Top = System.Drawing.Color.White
			Me.TextBox18.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox18.Style.Color = System.Drawing.Color.Navy
			Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
			Me.TextBox18.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
			Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
			Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox18.Value = "CI"
			'
			'TextBox19
			'
			Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.029499053955078R), Telerik.Reporting.Drawing.Unit.Cm(2.0004012584686279R))
			Me.TextBox19.Name = "TextBox19"
			Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.52999997138977051R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
			Me.TextBox19.Style.BackgroundColor = System.Drawing.Color.Silver
			Me.TextBox19.Style.BorderColor.[Default] = System.Drawing.Color.Silver
			Me.TextBox19.Style.BorderColor.Left = System.Drawing.Color.White
			Me.TextBox19.Style.BorderColor.Right = System.Drawing.Color.White
			Me.TextBox19.Style.BorderColor.Top = System.Drawing.Color.White
			Me.TextBox19.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox19.Style.Color = System.Drawing.Color.Navy
			Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
			Me.TextBox19.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
			Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
			Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox19.Value = "CE2"
			'
			'TextBox20
			'
			Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.4992990493774414R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
			Me.TextBox20.Name = "TextBox20"
			Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.52999997138977051R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
			Me.TextBox20.Style.BackgroundColor = System.Drawing.Color.Silver
			Me.TextBox20.Style.BorderColor.[Default] = System.Drawing.Color.Silver
			Me.TextBox20.Style.BorderColor.Left = System.Drawing.Color.White
			Me.TextBox20.Style.BorderColor.Right = System.Drawing.Color.White
			Me.TextBox20.Style.BorderColor.Top = System.Drawing.Color.White
			Me.TextBox20.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox20.Style.Color = System.Drawing.Color.Navy
			Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
			Me.TextBox20.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
			Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
			Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox20.Value = "CE1"
			'
			'TextBox21
			'
			Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.9690990447998047R), Telerik.Reporting.Drawing.Unit.Cm(2.0004012584686279R))
			Me.TextBox21.Name = "TextBox21"
			Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.52999997138977051R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
			Me.TextBox21.Style.BackgroundColor = System.Drawing.Color.Silver
			Me.TextBox21.Style.BorderColor.[Default] = System.Drawing.Color.Silver
			Me.TextBox21.Style.BorderColor.Left = System.Drawing.Color.White
			Me.TextBox21.Style.BorderColor.Right = System.Drawing.Color.White
			Me.TextBox21.Style.BorderColor.Top = System.Drawing.Color.White
			Me.TextBox21.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox21.Style.Color = System.Drawing.Color.Navy
			Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
			Me.TextBox21.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
			Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
			Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox21.Value = "3ºP"
			'
			'TextBox22
			'
			Me.TextBox22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.4388980865478516R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
			Me.TextBox22.Name = "TextBox22"
			Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.52999997138977051R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
			Me.TextBox22.Style.BackgroundColor = System.Drawing.Color.Silver
			Me.TextBox22.Style.BorderColor.[Default] = System.Drawing.Color.Silver
			Me.TextBox22.Style.BorderColor.Left = System.Drawing.Color.White
			Me.TextBox22.Style.BorderColor.Right = System.Drawing.Color.White
			Me.TextBox22.Style.BorderColor.Top = System.Drawing.Color.White
			Me.TextBox22.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox22.Style.Color = System.Drawing.Color.Navy
			Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
			Me.TextBox22.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
			Me.TextBox22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
			Me.TextBox22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox22.Value = "2ºP"
			'
			'TextBox23
			'
			Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.9000988006591797R), Telerik.Reporting.Drawing.Unit.Cm(2.0004012584686279R))
			Me.TextBox23.Name = "TextBox23"
			Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.52999997138977051R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
			Me.TextBox23.Style.BackgroundColor = System.Drawing.Color.Silver
			Me.TextBox23.Style.BorderColor.[Default] = System.Drawing.Color.Silver
			Me.TextBox23.Style.BorderColor.Left = System.Drawing.Color.White
			Me.TextBox23.Style.BorderColor.Right = System.Drawing.Color.White
			Me.TextBox23.Style.BorderColor.Top = System.Drawing.Color.White
			Me.TextBox23.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox23.Style.Color = System.Drawing.Color.Navy
			Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
			Me.TextBox23.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
			Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
			Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox23.Value = "1ºP"
			'
			'TextBox24
			'
			Me.TextBox24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.608696937561035R), Telerik.Reporting.Drawing.Unit.Cm(2.0004010200500488R))
			Me.TextBox24.Name = "TextBox24"
			Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.52999997138977051R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
			Me.TextBox24.Style.BackgroundColor = System.Drawing.Color.Silver
			Me.TextBox24.Style.BorderColor.[Default] = System.Drawing.Color.Silver
			Me.TextBox24.Style.BorderColor.Left = System.Drawing.Color.White
			Me.TextBox24.Style.BorderColor.Right = System.Drawing.Color.White
			Me.TextBox24.Style.BorderColor.Top = System.Drawing.Color.White
			Me.TextBox24.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox24.Style.Color = System.Drawing.Color.Navy
			Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
			Me.TextBox24.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
			Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
			Me.TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox24.Value = "1ºP"
			'
			'TextBox25
			'
			Me.TextBox25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.138896942138672R), Telerik.Reporting.Drawing.Unit.Cm(2.0004010200500488R))
			Me.TextBox25.Name = "TextBox25"
			Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.52999997138977051R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
			Me.TextBox25.Style.BackgroundColor = System.Drawing.Color.Silver
			Me.TextBox25.Style.BorderColor.[Default] = System.Drawing.Color.Silver
			Me.TextBox25.Style.BorderColor.Left = System.Drawing.Color.White
			Me.TextBox25.Style.BorderColor.Right = System.Drawing.Color.White
			Me.TextBox25.Style.BorderColor.Top = System.Drawing.Color.White
			Me.TextBox25.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox25.Style.Color = System.Drawing.Color.Navy
			Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
			Me.TextBox25.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
			Me.TextBox25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
			Me.TextBox25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox25.Value = "2ºP"
			'
			'TextBox26
			'
			Me.TextBox26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.669096946716309R), Telerik.Reporting.Drawing.Unit.Cm(2.0004010200500488R))
			Me.TextBox26.Name = "TextBox26"
			Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.52999997138977051R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
			Me.TextBox26.Style.BackgroundColor = System.Drawing.Color.Silver
			Me.TextBox26.Style.BorderColor.[Default] = System.Drawing.Color.Silver
			Me.TextBox26.Style.BorderColor.Left = System.Drawing.Color.White
			Me.TextBox26.Style.BorderColor.Right = System.Drawing.Color.White
			Me.TextBox26.Style.BorderColor.Top = System.Drawing.Color.White
			Me.TextBox26.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox26.Style.Color = System.Drawing.Color.Navy
			Me.TextBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
			Me.TextBox26.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
			Me.TextBox26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
			Me.TextBox26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox26.Value = "3ºP"
			'
			'TextBox27
			'
			Me.TextBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.199296951293945R), Telerik.Reporting.Drawing.Unit.Cm(2.0004010200500488R))
			Me.TextBox27.Name = "TextBox27"
			Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.52999997138977051R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
			Me.TextBox27.Style.BackgroundColor = System.Drawing.Color.Silver
			Me.TextBox27.Style.BorderColor.[Default] = System.Drawing.Color.Silver
			Me.TextBox27.Style.BorderColor.Left = System.Drawing.Color.White
			Me.TextBox27.Style.BorderColor.Right = System.Drawing.Color.White
			Me.TextBox27.Style.BorderColor.Top = System.Drawing.Color.White
			Me.TextBox27.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox27.Style.Color = System.Drawing.Color.Navy
			Me.TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
			Me.TextBox27.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
			Me.TextBox27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
			Me.TextBox27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox27.Value = "CE1"
			'
			'TextBox28
			'
			Me.TextBox28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.729497909545898R), Telerik.Reporting.Drawing.Unit.Cm(2.0004010200500488R))
			Me.TextBox28.Name = "TextBox28"
			Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.52999997138977051R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
			Me.TextBox28.Style.BackgroundColor = System.Drawing.Color.Silver
			Me.TextBox28.Style.BorderColor.[Default] = System.Drawing.Color.Silver
			Me.TextBox28.Style.BorderColor.Left = System.Drawing.Color.White
			Me.TextBox28.Style.BorderColor.Right = System.Drawing.Color.White
			Me.TextBox28.Style.BorderColor.Top = System.Drawing.Color.White
			Me.TextBox28.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox28.Style.Color = System.Drawing.Color.Navy
			Me.TextBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
			Me.TextBox28.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
			Me.TextBox28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
			Me.TextBox28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox28.Value = "CE2"
			'
			'TextBox29
			'
			Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.259697914123535R), Telerik.Reporting.Drawing.Unit.Cm(2.0004010200500488R))
			Me.TextBox29.Name = "TextBox29"
			Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.51999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
			Me.TextBox29.Style.BackgroundColor = System.Drawing.Color.Silver
			Me.TextBox29.Style.BorderColor.[Default] = System.Drawing.Color.Silver
			Me.TextBox29.Style.BorderColor.Left = System.Drawing.Color.White
			Me.TextBox29.Style.BorderColor.Right = System.Drawing.Color.White
			Me.TextBox29.Style.BorderColor.Top = System.Drawing.Color.White
			Me.TextBox29.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox29.Style.Color = System.Drawing.Color.Navy
			Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
			Me.TextBox29.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
			Me.TextBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
			Me.TextBox29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox29.Value = "CI"
			'
			'TextBox30
			'
			Me.TextBox30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.779898643493652R), Telerik.Reporting.Drawing.Unit.Cm(2.0004010200500488R))
			Me.TextBox30.Name = "TextBox30"
			Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.51999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
			Me.TextBox30.Style.BackgroundColor = System.Drawing.Color.Silver
			Me.TextBox30.Style.BorderColor.[Default] = System.Drawing.Color.Silver
			Me.TextBox30.Style.BorderColor.Left = System.Drawing.Color.White
			Me.TextBox30.Style.BorderColor.Right = System.Drawing.Color.White
			Me.TextBox30.Style.BorderColor.Top = System.Drawing.Color.White
			Me.TextBox30.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox30.Style.Color = System.Drawing.Color.Navy
			Me.TextBox30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
			Me.TextBox30.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
			Me.TextBox30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
			Me.TextBox30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox30.Value = "FT"
			'
			'TextBox31
			'
			Me.TextBox31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.30009937286377R), Telerik.Reporting.Drawing.Unit.Cm(2.0004010200500488R))
			Me.TextBox31.Name = "TextBox31"
			Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.52999997138977051R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
			Me.TextBox31.Style.BackgroundColor = System.Drawing.Color.Silver
			Me.TextBox31.Style.BorderColor.[Default] = System.Drawing.Color.Silver
			Me.TextBox31.Style.BorderColor.Left = System.Drawing.Color.White
			Me.TextBox31.Style.BorderColor.Right = System.Drawing.Color.White
			Me.TextBox31.Style.BorderColor.Top = System.Drawing.Color.White
			Me.TextBox31.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox31.Style.Color = System.Drawing.Color.Navy
			Me.TextBox31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
			Me.TextBox31.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
			Me.TextBox31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
			Me.TextBox31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox31.Value = "1ºP"
			'
			'TextBox32
			'
			Me.TextBox32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.830299377441406R), Telerik.Reporting.Drawing.Unit.Cm(2.0004010200500488R))
			Me.TextBox32.Name = "TextBox32"
			Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.52999997138977051R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
			Me.TextBox32.Style.BackgroundColor = System.Drawing.Color.Silver
			Me.TextBox32.Style.BorderColor.[Default] = System.Drawing.Color.Silver
			Me.TextBox32.Style.BorderColor.Left = System.Drawing.Color.White
			Me.TextBox32.Style.BorderColor.Right = System.Drawing.Color.White
			Me.TextBox32.Style.BorderColor.Top = System.Drawing.Color.White
			Me.TextBox32.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox32.Style.Color = System.Drawing.Color.Navy
			Me.TextBox32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
			Me.TextBox32.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
			Me.TextBox32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
			Me.TextBox32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox32.Value = "2ºP"
			'
			'TextBox33
			'
			Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.36050033569336R), Telerik.Reporting.Drawing.Unit.Cm(2.0004010200500488R))
			Me.TextBox33.Name = "TextBox33"
			Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.52999997138977051R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
			Me.TextBox33.Style.BackgroundColor = System.Drawing.Color.Silver
			Me.TextBox33.Style.BorderColor.[Default] = System.Drawing.Color.Silver
			Me.TextBox33.Style.BorderColor.Left = System.Drawing.Color.White
			Me.TextBox33.Style.BorderColor.Right = System.Drawing.Color.White
			Me.TextBox33.Style.BorderColor.Top = System.Drawing.Color.White
			Me.TextBox33.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox33.Style.Color = System.Drawing.Color.Navy
			Me.TextBox33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
			Me.TextBox33.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
			Me.TextBox33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
			Me.TextBox33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox33.Value = "3ºP"
			'
			'TextBox34
			'
			Me.TextBox34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.89069938659668R), Telerik.Reporting.Drawing.Unit.Cm(2.0004010200500488R))
			Me.TextBox34.Name = "TextBox34"
			Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.52999997138977051R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
			Me.TextBox34.Style.BackgroundColor = System.Drawing.Color.Silver
			Me.TextBox34.Style.BorderColor.[Default] = System.Drawing.Color.Silver
			Me.TextBox34.Style.BorderColor.Left = System.Drawing.Color.White
			Me.TextBox34.Style.BorderColor.Right = System.Drawing.Color.White
			Me.TextBox34.Style.BorderColor.Top = System.Drawing.Color.White
			Me.TextBox34.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox34.Style.Color = System.Drawing.Color.Navy
			Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
			Me.TextBox34.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
			Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
			Me.TextBox34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox34.Value = "CE1"
			'
			'TextBox35
			'
			Me.TextBox35.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.420900344848633R), Telerik.Reporting.Drawing.Unit.Cm(2.0004010200500488R))
			Me.TextBox35.Name = "TextBox35"
			Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.52999997138977051R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
			Me.TextBox35.Style.BackgroundColor = System.Drawing.Color.Silver
			Me.TextBox35.Style.BorderColor.[Default] = System.Drawing.Color.Silver
			Me.TextBox35.Style.BorderColor.Left = System.Drawing.Color.White
			Me.TextBox35.Style.BorderColor.Right = System.Drawing.Color.White
			Me.TextBox35.Style.BorderColor.Top = System.Drawing.Color.White
			Me.TextBox35.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox35.Style.Color = System.Drawing.Color.Navy
			Me.TextBox35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
			Me.TextBox35.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
			Me.TextBox35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
			Me.TextBox35.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox35.Value = "CE2"
			'
			'TextBox36
			'
			Me.TextBox36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.951099395751953R), Telerik.Reporting.Drawing.Unit.Cm(2.0004010200500488R))
			Me.TextBox36.Name = "TextBox36"
			Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.51999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
			Me.TextBox36.Style.BackgroundColor = System.Drawing.Color.Silver
			Me.TextBox36.Style.BorderColor.[Default] = System.Drawing.Color.Silver
			Me.TextBox36.Style.BorderColor.Left = System.Drawing.Color.White
			Me.TextBox36.Style.BorderColor.Right = System.Drawing.Color.White
			Me.TextBox36.Style.BorderColor.Top = System.Drawing.Color.White
			Me.TextBox36.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox36.Style.Color = System.Drawing.Color.Navy
			Me.TextBox36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
			Me.TextBox36.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
			Me.TextBox36.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
			Me.TextBox36.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox36.Value = "CI"
			'
			'TextBox37
			'
			Me.TextBox37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.47130012512207R), Telerik.Reporting.Drawing.Unit.Cm(2.0004010200500488R))
			Me.TextBox37.Name = "TextBox37"
			Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.51999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
			Me.TextBox37.Style.BackgroundColor = System.Drawing.Color.Silver
			Me.TextBox37.Style.BorderColor.[Default] = System.Drawing.Color.Silver
			Me.TextBox37.Style.BorderColor.Left = System.Drawing.Color.White
			Me.TextBox37.Style.BorderColor.Top = System.Drawing.Color.White
			Me.TextBox37.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox37.Style.Color = System.Drawing.Color.Navy
			Me.TextBox37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
			Me.TextBox37.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
			Me.TextBox37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
			Me.TextBox37.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox37.Value = "FT"
			'
			'ReportFooterSection1
			'
			Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.9993987083435059R)
			Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox38, Me.TextBox68, Me.TextBox69, Me.TextBox70, Me.TextBox71, Me.TextBox72, Me.TextBox73, Me.TextBox74, Me.TextBox75, Me.TextBox76, Me.TextBox77})
			Me.ReportFooterSection1.Name = "ReportFooterSection1"
			'
			'TextBox38
			'
			Me.TextBox38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
			Me.TextBox38.Name = "TextBox38"
			Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
			Me.TextBox38.Style.BorderColor.[Default] = System.Drawing.Color.Silver
			Me.TextBox38.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox38.Value = ""
			'
			'TextBox68
			'
			Me.TextBox68.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00009992122068069875R), Telerik.Reporting.Drawing.Unit.Cm(0.29939872026443481R))
			Me.TextBox68.Name = "TextBox68"
			Me.TextBox68.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.1883974075317383R), Telerik.Reporting.Drawing.Unit.Cm(0.60000008344650269R))
			Me.TextBox68.Style.BackgroundColor = System.Drawing.Color.Navy
			Me.TextBox68.Style.BorderColor.[Default] = System.Drawing.Color.Navy
			Me.TextBox68.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox68.Style.Color = System.Drawing.Color.White
			Me.TextBox68.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
			Me.TextBox68.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
			Me.TextBox68.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox68.Value = "Resultado Final de Ano/Ciclo"
			'
			'TextBox69
			'
			Me.TextBox69.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.200098991394043R), Telerik.Reporting.Drawing.Unit.Cm(0.29939872026443481R))
			Me.TextBox69.Name = "TextBox69"
			Me.TextBox69.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6998000144958496R), Telerik.Reporting.Drawing.Unit.Cm(0.60000008344650269R))
			Me.TextBox69.Style.BackgroundColor = System.Drawing.Color.White
			Me.TextBox69.Style.BorderColor.[Default] = System.Drawing.Color.Navy
			Me.TextBox69.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox69.Style.Color = System.Drawing.Color.Navy
			Me.TextBox69.Style.Font.Bold = True
			Me.TextBox69.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
			Me.TextBox69.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
			Me.TextBox69.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox69.Value = "= Fields.ClassificacaoFinal_1"
			'
			'TextBox70
			'
			Me.TextBox70.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.9000988006591797R), Telerik.Reporting.Drawing.Unit.Cm(0.29939872026443481R))
			Me.TextBox70.Name = "TextBox70"
			Me.TextBox70.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6998000144958496R), Telerik.Reporting.Drawing.Unit.Cm(0.60000008344650269R))
			Me.TextBox70.Style.BackgroundColor = System.Drawing.Color.White
			Me.TextBox70.Style.BorderColor.[Default] = System.Drawing.Color.Navy
			Me.TextBox70.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox70.Style.Color = System.Drawing.Color.Navy
			Me.TextBox70.Style.Font.Bold = True
			Me.TextBox70.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
			Me.TextBox70.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
			Me.TextBox70.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox70.Value = "= Fields.ClassificacaoFinal_2"
			'
			'TextBox71
			'
			Me.TextBox71.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.608696937561035R), Telerik.Reporting.Drawing.Unit.Cm(0.29939872026443481R))
			Me.TextBox71.Name = "TextBox71"
			Me.TextBox71.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6998000144958496R), Telerik.Reporting.Drawing.Unit.Cm(0.60000008344650269R))
			Me.TextBox71.Style.BackgroundColor = System.Drawing.Color.White
			Me.TextBox71.Style.BorderColor.[Default] = System.Drawing.Color.Navy
			Me.TextBox71.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox71.Style.Color = System.Drawing.Color.Navy
			Me.TextBox71.Style.Font.Bold = True
			Me.TextBox71.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
			Me.TextBox71.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
			Me.TextBox71.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox71.Value = "= Fields.ClassificacaoFinal_3"
			'
			'TextBox72
			'
			Me.TextBox72.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.311500549316406R), Telerik.Reporting.Drawing.Unit.Cm(0.29939872026443481R))
			Me.TextBox72.Name = "TextBox72"
			Me.TextBox72.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6797995567321777R), Telerik.Reporting.Drawing.Unit.Cm(0.60000008344650269R))
			Me.TextBox72.Style.BackgroundColor = System.Drawing.Color.White
			Me.TextBox72.Style.BorderColor.[Default] = System.Drawing.Color.Navy
			Me.TextBox72.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox72.Style.Color = System.Drawing.Color.Navy
			Me.TextBox72.Style.Font.Bold = True
			Me.TextBox72.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
			Me.TextBox72.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
			Me.TextBox72.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox72.Value = "= Fields.ClassificacaoFinal_4"
			'
			'ObjectDataSource1
			'
			Me.ObjectDataSource1.DataSource = GetType(Formula)
			Me.ObjectDataSource1.Name = "ObjectDataSource1"
			'
			'TextBox73
			'
			Me.TextBox73.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.292916297912598R), Telerik.Reporting.Drawing.Unit.Cm(0.99939876794815063R))
			Me.TextBox73.Name = "TextBox73"
			Me.TextBox73.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6797995567321777R), Telerik.Reporting.Drawing.Unit.Cm(0.60000008344650269R))
			Me.TextBox73.Style.BackgroundColor = System.Drawing.Color.White
			Me.TextBox73.Style.BorderColor.[Default] = System.Drawing.Color.Navy
			Me.TextBox73.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox73.Style.Color = System.Drawing.Color.Navy
			Me.TextBox73.Style.Font.Bold = True
			Me.TextBox73.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
			Me.TextBox73.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
			Me.TextBox73.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox73.Value = ""
			'
			'TextBox74
			'
			Me.TextBox74.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.588749885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.99939876794815063R))
			Me.TextBox74.Name = "TextBox74"
			Me.TextBox74.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6998000144958496R), Telerik.Reporting.Drawing.Unit.Cm(0.60000008344650269R))
			Me.TextBox74.Style.BackgroundColor = System.Drawing.Color.White
			Me.TextBox74.Style.BorderColor.[Default] = System.Drawing.Color.Navy
			Me.TextBox74.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox74.Style.Color = System.Drawing.Color.Navy
			Me.TextBox74.Style.Font.Bold = True
			Me.TextBox74.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
			Me.TextBox74.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
			Me.TextBox74.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox74.Value = ""
			'
			'TextBox75
			'
			Me.TextBox75.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.8845829963684082R), Telerik.Reporting.Drawing.Unit.Cm(0.99939876794815063R))
			Me.TextBox75.Name = "TextBox75"
			Me.TextBox75.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6998000144958496R), Telerik.Reporting.Drawing.Unit.Cm(0.60000008344650269R))
			Me.TextBox75.Style.BackgroundColor = System.Drawing.Color.White
			Me.TextBox75.Style.BorderColor.[Default] = System.Drawing.Color.Navy
			Me.TextBox75.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox75.Style.Color = System.Drawing.Color.Navy
			Me.TextBox75.Style.Font.Bold = True
			Me.TextBox75.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
			Me.TextBox75.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
			Me.TextBox75.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox75.Value = ""
			'
			'TextBox76
			'
			Me.TextBox76.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.200098991394043R), Telerik.Reporting.Drawing.Unit.Cm(0.99939876794815063R))
			Me.TextBox76.Name = "TextBox76"
			Me.TextBox76.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6801176071166992R), Telerik.Reporting.Drawing.Unit.Cm(0.60000008344650269R))
			Me.TextBox76.Style.BackgroundColor = System.Drawing.Color.White
			Me.TextBox76.Style.BorderColor.[Default] = System.Drawing.Color.Navy
			Me.TextBox76.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox76.Style.Color = System.Drawing.Color.Navy
			Me.TextBox76.Style.Font.Bold = True
			Me.TextBox76.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
			Me.TextBox76.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
			Me.TextBox76.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox76.Value = ""
			'
			'TextBox77
			'
			Me.TextBox77.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.99939876794815063R))
			Me.TextBox77.Name = "TextBox77"
			Me.TextBox77.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.1883974075317383R), Telerik.Reporting.Drawing.Unit.Cm(0.60000008344650269R))
			Me.TextBox77.Style.BackgroundColor = System.Drawing.Color.Navy
			Me.TextBox77.Style.BorderColor.[Default] = System.Drawing.Color.Navy
			Me.TextBox77.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
			Me.TextBox77.Style.Color = System.Drawing.Color.White
			Me.TextBox77.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
			Me.TextBox77.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
			Me.TextBox77.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
			Me.TextBox77.Value = "Rubrica"
			'
			'RelatorioEB15_Sec
			'
			Me.DataSource = Me.ObjectDataSource1
			Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail, Me.ReportHeaderSection1, Me.ReportFooterSection1})
			Me.Name = "RelatorioEB15_Sec"
			Me.PageSettings.Margins.Bottom = Telerik.Reporting.Drawing.Unit.Mm(0R)
			Me.PageSettings.Margins.Left = Telerik.Reporting.Drawing.Unit.Mm(10R)
			Me.PageSettings.Margins.Right = Telerik.Reporting.Drawing.Unit.Mm(10R)
			Me.PageSettings.Margins.Top = Telerik.Reporting.Drawing.Unit.Mm(0R)
			Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
			Me.Style.BackgroundColor = System.Drawing.Color.White
			styleRule8.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
			styleRule8.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2R)
			styleRule8.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2R)
			Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule8})
			Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19R)
			CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

		End Sub



	End Class
End Namespace

Namespace Relatorios.Alunos.EB012__
    Partial Public Class Relatorio
        Inherits Telerik.Reporting.Report
        Private Sub InitializeComponentPart8()
            Me.TextBox157.Style.BackgroundColor = System.Drawing.Color.White
            Me.TextBox157.Style.BorderColor.Default = System.Drawing.Color.Navy
            Me.TextBox157.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox157.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox157.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox157.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox157.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5!)
            Me.TextBox157.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0!)
            Me.TextBox157.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5!)
            Me.TextBox157.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5!)
            Me.TextBox157.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5!)
            Me.TextBox157.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
            Me.TextBox157.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox157.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox157.StyleName = ""
            Me.TextBox157.Value = "= Fields.ResultadoFinal3"
            '
            'TextBox156
            '
            Me.TextBox156.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.25660228729248R), Telerik.Reporting.Drawing.Unit.Cm(4.900001049041748R))
            Me.TextBox156.Name = "TextBox156"
            Me.TextBox156.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4916605949401855R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox156.Style.BackgroundColor = System.Drawing.Color.White
            Me.TextBox156.Style.BorderColor.Default = System.Drawing.Color.Navy
            Me.TextBox156.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox156.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox156.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox156.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox156.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
            Me.TextBox156.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
            Me.TextBox156.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox156.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox156.StyleName = ""
            Me.TextBox156.Value = "= Fields.ResultadoFinal4"
            '
            'TextBox29
            '
            Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.2563024759292603R), Telerik.Reporting.Drawing.Unit.Cm(4.100000381469727R))
            Me.TextBox29.Name = "TextBox29"
            Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.487295150756836R), Telerik.Reporting.Drawing.Unit.Cm(0.6002005934715271R))
            Me.TextBox29.Style.BackgroundColor = System.Drawing.Color.Navy
            Me.TextBox29.Style.BorderColor.Default = System.Drawing.Color.Navy
            Me.TextBox29.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox29.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox29.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox29.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox29.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
            Me.TextBox29.Style.Color = System.Drawing.Color.White
            Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
            Me.TextBox29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox29.StyleName = ""
            Me.TextBox29.Value = "Faltas (Dias)"
            '
            'TextBox6
            '
            Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.7484652996063232R), Telerik.Reporting.Drawing.Unit.Cm(4.100000381469727R))
            Me.TextBox6.Name = "TextBox6"
            Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4995992183685303R), Telerik.Reporting.Drawing.Unit.Cm(0.3000003695487976R))
            Me.TextBox6.Style.BackgroundColor = System.Drawing.Color.White
            Me.TextBox6.Style.BorderColor.Default = System.Drawing.Color.Navy
            Me.TextBox6.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox6.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox6.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox6.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
            Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
            Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox6.StyleName = ""
            Me.TextBox6.Value = "= Fields.TotalFaltas"
            '
            'TextBox5
            '
            Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.745098114013672R), Telerik.Reporting.Drawing.Unit.Cm(4.100000381469727R))
            Me.TextBox5.Name = "TextBox5"
            Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.506675958633423R), Telerik.Reporting.Drawing.Unit.Cm(0.3000003695487976R))
            Me.TextBox5.Style.BackgroundColor = System.Drawing.Color.White
            Me.TextBox5.Style.BorderColor.Default = System.Drawing.Color.Navy
            Me.TextBox5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox5.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox5.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox5.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
            Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
            Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox5.StyleName = ""
            Me.TextBox5.Value = "= Fields.TotalFaltas3"
            '
            'TextBox3
            '
            Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.263182163238525R), Telerik.Reporting.Drawing.Unit.Cm(4.100000381469727R))
            Me.TextBox3.Name = "TextBox3"
            Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4817163944244385R), Telerik.Reporting.Drawing.Unit.Cm(0.3000003695487976R))
            Me.TextBox3.Style.BackgroundColor = System.Drawing.Color.White
            Me.TextBox3.Style.BorderColor.Default = System.Drawing.Color.Navy
            Me.TextBox3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox3.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox3.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox3.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
            Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
            Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox3.StyleName = ""
            Me.TextBox3.Value = "= Fields.TotalFaltas2"
            '
            'TextBox1
            '
            Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.25660228729248R), Telerik.Reporting.Drawing.Unit.Cm(4.100000381469727R))
            Me.TextBox1.Name = "TextBox1"
            Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.49165940284729R), Telerik.Reporting.Drawing.Unit.Cm(0.3000003695487976R))
            Me.TextBox1.Style.BackgroundColor = System.Drawing.Color.White
            Me.TextBox1.Style.BorderColor.Default = System.Drawing.Color.Navy
            Me.TextBox1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
            Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
            Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox1.StyleName = ""
            Me.TextBox1.Value = "= Fields.TotalFaltas4"
            '
            'TextBox223
            '
            Me.TextBox223.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.743798017501831R), Telerik.Reporting.Drawing.Unit.Cm(4.400200843811035R))
            Me.TextBox223.Name = "TextBox223"
            Me.TextBox223.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5080764293670654R), Telerik.Reporting.Drawing.Unit.Cm(0.3000003695487976R))
            Me.TextBox223.Style.BackgroundColor = System.Drawing.Color.White
            Me.TextBox223.Style.BorderColor.Default = System.Drawing.Color.Navy
            Me.TextBox223.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox223.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox223.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox223.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox223.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
            Me.TextBox223.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
            Me.TextBox223.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox223.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox223.StyleName = ""
            Me.TextBox223.Value = "= Fields.Injustificadas"
            '
            'TextBox221
            '
            Me.TextBox221.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.263182163238525R), Telerik.Reporting.Drawing.Unit.Cm(4.400200843811035R))
            Me.TextBox221.Name = "TextBox221"
            Me.TextBox221.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4817168712615967R), Telerik.Reporting.Drawing.Unit.Cm(0.3000003695487976R))
            Me.TextBox221.Style.BackgroundColor = System.Drawing.Color.White
            Me.TextBox221.Style.BorderColor.Default = System.Drawing.Color.Navy
            Me.TextBox221.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox221.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox221.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox221.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox221.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
            Me.TextBox221.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
            Me.TextBox221.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox221.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox221.StyleName = ""
            Me.TextBox221.Value = "= Fields.Injustificadas2"
            '
            'TextBox222
            '
            Me.TextBox222.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.749666213989258R), Telerik.Reporting.Drawing.Unit.Cm(4.400200843811035R))
            Me.TextBox222.Name = "TextBox222"
            Me.TextBox222.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4975383281707764R), Telerik.Reporting.Drawing.Unit.Cm(0.3000003695487976R))
            Me.TextBox222.Style.BackgroundColor = System.Drawing.Color.White
            Me.TextBox222.Style.BorderColor.Default = System.Drawing.Color.Navy
            Me.TextBox222.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox222.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox222.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox222.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox222.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
            Me.TextBox222.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
            Me.TextBox222.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox222.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox222.StyleName = ""
            Me.TextBox222.Value = "= Fields.Injustificadas3"
            '
            'TextBox220
            '
            Me.TextBox220.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.251972198486328R), Telerik.Reporting.Drawing.Unit.Cm(4.400200843811035R))
            Me.TextBox220.Name = "TextBox220"
            Me.TextBox220.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4962894916534424R), Telerik.Reporting.Drawing.Unit.Cm(0.3000003695487976R))
            Me.TextBox220.Style.BackgroundColor = System.Drawing.Color.White
            Me.TextBox220.Style.BorderColor.Default = System.Drawing.Color.Navy
            Me.TextBox220.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox220.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox220.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox220.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox220.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
            Me.TextBox220.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
            Me.TextBox220.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox220.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox220.StyleName = ""
            Me.TextBox220.Value = "= Fields.Injustificadas4"
            '
            'pageFooterSection1
            '
            Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.7000045776367188R)
            Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtMoradaEscola, Me.txtEmailEscola, Me.txtFaxEscola, Me.txtTelfEscola, Me.TextBox28, Me.TextBox27})
            Me.pageFooterSection1.Name = "pageFooterSection1"
            Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
            '
            'txtMoradaEscola
            '
            Me.txtMoradaEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.90000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.10000304132699966R))
            Me.txtMoradaEscola.Name = "txtMoradaEscola"
            Me.txtMoradaEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.189828872680664R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
            Me.txtMoradaEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
            Me.txtMoradaEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtMoradaEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtMoradaEscola.Value = ""
            '
            'txtEmailEscola
            '
            Me.txtEmailEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.99104118347168R), Telerik.Reporting.Drawing.Unit.Cm(1.1054197549819946R))
            Me.txtEmailEscola.Name = "txtEmailEscola"
            Me.txtEmailEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.000097751617432R), Telerik.Reporting.Drawing.Unit.Cm(0.3743058741092682R))
            Me.txtEmailEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
            Me.txtEmailEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.txtEmailEscola.Value = ""
            '
            'txtFaxEscola
            '
            Me.txtFaxEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.090030670166016R), Telerik.Reporting.Drawing.Unit.Cm(0.5762529969215393R))
            Me.txtFaxEscola.Name = "txtFaxEscola"
            Me.txtFaxEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.8999977111816406R), Telerik.Reporting.Drawing.Unit.Cm(0.3999987542629242R))
            Me.txtFaxEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
            Me.txtFaxEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.txtFaxEscola.Style.Visible = True
            Me.txtFaxEscola.Value = ""
            '
            'txtTelfEscola
            '
            Me.txtTelfEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.090028762817383R), Telerik.Reporting.Drawing.Unit.Cm(0.10000304132699966R))
            Me.txtTelfEscola.Name = "txtTelfEscola"
            Me.txtTelfEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
            Me.txtTelfEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
            Me.txtTelfEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.txtTelfEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtTelfEscola.Value = ""
            '
            'TextBox28
            '
            Me.TextBox28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.999586284160614R))
            Me.TextBox28.Name = "TextBox28"
            Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4997997283935547R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
            Me.TextBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
            Me.TextBox28.Value = "= Now()"
            '
            'TextBox27
            '
            Me.TextBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.10000304132699966R))
            Me.TextBox27.Name = "TextBox27"
            Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.8998000621795654R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
            Me.TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
            Me.TextBox27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox27.Value = "= Fields.IDRelatorio"
            '
            'ReportHeaderSection1
            '
            Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(4.1999993324279785R)
            Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox26, Me.PictureBox1, Me.TextBox25, Me.TextBox24, Me.TextBox22, Me.TextBox23, Me.TextBox20, Me.TextBox21, Me.TextBox19, Me.TextBox18, Me.TextBox17, Me.TextBox16, Me.TextBox15, Me.TextBox14, Me.TextBox13, Me.TextBox12, Me.TextBox11, Me.TextBox10, Me.Panel2, Me.TextBox7, Me.Panel1})
            Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
            '
            'TextBox26
            '
            Me.TextBox26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(3.700000047683716R))
            Me.TextBox26.Name = "TextBox26"
            Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.3409723937511444R))
            Me.TextBox26.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox26.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox26.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox26.Value = " "
            '
            'PictureBox1
            '
            Me.PictureBox1.Bindings.Add(New Telerik.Reporting.Binding("Value", "=Fields.FotografiaAluno"))
            Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.19791603088379R), Telerik.Reporting.Drawing.Unit.Cm(1.9802085161209106R))
            Me.PictureBox1.Name = "PictureBox1"
            Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.599999189376831R), Telerik.Reporting.Drawing.Unit.Cm(1.6999995708465576R))
            Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
            '
            'TextBox25
            '
            Me.TextBox25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.874374389648438R), Telerik.Reporting.Drawing.Unit.Cm(3.2766668796539307R))
            Me.TextBox25.Name = "TextBox25"
            Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.099998950958252R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
            Me.TextBox25.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox25.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
            Me.TextBox25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox25.Style.Visible = True
            Me.TextBox25.Value = "= Fields.NomeMae"
            '
            'TextBox24
            '
            Me.TextBox24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.868958473205566R), Telerik.Reporting.Drawing.Unit.Cm(3.2766668796539307R))
            Me.TextBox24.Name = "TextBox24"
            Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8076385259628296R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
            Me.TextBox24.Style.Color = System.Drawing.Color.Navy
            Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
            Me.TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox24.Value = "e de"
            '
            'TextBox22
            '
            Me.TextBox22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.393332481384277R), Telerik.Reporting.Drawing.Unit.Cm(2.641666889190674R))
            Me.TextBox22.Name = "TextBox22"
            Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5977096557617188R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
            Me.TextBox22.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox22.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
            Me.TextBox22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox22.Style.Visible = True
            Me.TextBox22.Value = "= Fields.Freguesia"
            '
            'TextBox23
            '
            Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.99104118347168R), Telerik.Reporting.Drawing.Unit.Cm(2.641666889190674R))
            Me.TextBox23.Name = "TextBox23"
            Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
            Me.TextBox23.Style.Color = System.Drawing.Color.Navy
            Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
            Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox23.Value = "Freguesia"
            '
            'TextBox20
            '
            Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.399582862854004R), Telerik.Reporting.Drawing.Unit.Cm(1.9802085161209106R))
            Me.TextBox20.Name = "TextBox20"
            Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5989668369293213R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
            Me.TextBox20.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox20.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
            Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox20.Style.Visible = True
            Me.TextBox20.Value = "= Fields.DataNascimento"
            '
            'TextBox21
            '
            Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.59958267211914R), Telerik.Reporting.Drawing.Unit.Cm(1.9802085161209106R))
            Me.TextBox21.Name = "TextBox21"
            Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7997993230819702R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
            Me.TextBox21.Style.Color = System.Drawing.Color.Navy
            Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
            Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox21.Style.Visible = True
            Me.TextBox21.Value = "Nascido em"
            '
            'TextBox19
            '
            Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.876596450805664R), Telerik.Reporting.Drawing.Unit.Cm(1.9802085161209106R))
            Me.TextBox19.Name = "TextBox19"
            Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.49777889251709R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
            Me.TextBox19.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox19.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
            Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox19.Style.Visible = True
            Me.TextBox19.Value = "= Fields.NumDocID"
            '
            'TextBox18
            '
            Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.868958473205566R), Telerik.Reporting.Drawing.Unit.Cm(1.9802085161209106R))
            Me.TextBox18.Name = "TextBox18"
            Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0074371099472046R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
            Me.TextBox18.Style.Color = System.Drawing.Color.Navy
            Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
            Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox18.Style.Visible = True
            Me.TextBox18.Value = "= Fields.TipoDocID"
            '
            'TextBox17
            '
            Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.789583206176758R), Telerik.Reporting.Drawing.Unit.Cm(2.641666889190674R))
            Me.TextBox17.Name = "TextBox17"
            Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9997997283935547R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
            Me.TextBox17.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox17.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
            Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox17.Style.Visible = True
            Me.TextBox17.Value = "= Fields.Concelho"
            '
            'TextBox16
            '
            Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.38729190826416R), Telerik.Reporting.Drawing.Unit.Cm(2.641666889190674R))
            Me.TextBox16.Name = "TextBox16"
            Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
            Me.TextBox16.Style.Color = System.Drawing.Color.Navy
            Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
            Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox16.Value = "Concelho"
            '
            'TextBox15
            '
            Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.0956249237060547R), Telerik.Reporting.Drawing.Unit.Cm(3.2766668796539307R))
            Me.TextBox15.Name = "TextBox15"
            Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.699798583984375R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
            Me.TextBox15.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
            Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox15.Style.Visible = True
            Me.TextBox15.Value = "= Fields.NomePai"
            '
            'TextBox14
            '
            Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.748464584350586R), Telerik.Reporting.Drawing.Unit.Cm(2.641666889190674R))
            Me.TextBox14.Name = "TextBox14"
            Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.229043483734131R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
            Me.TextBox14.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox14.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
            Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox14.Style.Visible = True
            Me.TextBox14.Value = "= Fields.Naturalidade"
            '
            'TextBox13
            '
            Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.0956249237060547R), Telerik.Reporting.Drawing.Unit.Cm(1.9802085161209106R))
            Me.TextBox13.Name = "TextBox13"
            Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.699799537658691R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
            Me.TextBox13.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
            Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox13.Style.Visible = True
            Me.TextBox13.Value = "= Fields.NomeAluno"
            '
            'TextBox12
            '
            Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.8785415887832642R), Telerik.Reporting.Drawing.Unit.Cm(3.2766668796539307R))
            Me.TextBox12.Name = "TextBox12"
            Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1925352811813354R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
            Me.TextBox12.Style.Color = System.Drawing.Color.Navy
            Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
            Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox12.Value = "Filho de"
        End Sub
    End Class
End Namespace

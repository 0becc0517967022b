Namespace Relatorios.Alunos
Partial Class EB166
    ''' <summary>
    ''' Required method for telerik Reporting designer support - 
    ''' do not modify the contents of this method with the code editor.
    ''' </summary>
    Private Sub InitializeComponent()
        Dim TableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim FormattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule3 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim Group2 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.txtHora = New Telerik.Reporting.TextBox()
        Me.txtDia = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.txtMoradaEscola = New Telerik.Reporting.TextBox()
        Me.txtIDRelatorio = New Telerik.Reporting.TextBox()
        Me.txtEmailEscola = New Telerik.Reporting.TextBox()
        Me.txtTelfEscola = New Telerik.Reporting.TextBox()
        Me.txtFaxEscola = New Telerik.Reporting.TextBox()
        Me.TextBox66 = New Telerik.Reporting.TextBox()
        Me.TextBox164 = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox5
        '
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0011553764343262R), Telerik.Reporting.Drawing.Unit.Cm(0.70000004768371582R))
        Me.TextBox5.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox5.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox5.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox5.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox5.Style.Color = System.Drawing.Color.Navy
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "Data"
        '
        'TextBox8
        '
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.7243003845214844R), Telerik.Reporting.Drawing.Unit.Cm(0.70000004768371582R))
        Me.TextBox8.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox8.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox8.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox8.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox8.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox8.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox8.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox8.Style.Color = System.Drawing.Color.Navy
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.Value = "Disciplina" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextBox10
        '
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5008672475814819R), Telerik.Reporting.Drawing.Unit.Cm(0.70000004768371582R))
        Me.TextBox10.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox10.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox10.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox10.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox10.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox10.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox10.Style.Color = System.Drawing.Color.Navy
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.Value = "Nº faltas"
        '
        'TextBox12
        '
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5014450550079346R), Telerik.Reporting.Drawing.Unit.Cm(0.70000004768371582R))
        Me.TextBox12.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox12.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox12.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox12.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox12.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox12.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox12.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox12.Style.Color = System.Drawing.Color.Navy
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.Value = "Hora"
        '
        'TextBox14
        '
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.2722325325012207R), Telerik.Reporting.Drawing.Unit.Cm(0.70000004768371582R))
        Me.TextBox14.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox14.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox14.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox14.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox14.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox14.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox14.Style.Color = System.Drawing.Color.Navy
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.Value = "Motivo para a ausência"
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(2.5R)
        Me.groupFooterSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox16, Me.TextBox17, Me.TextBox18, Me.TextBox19, Me.TextBox20})
        Me.groupFooterSection.Name = "groupFooterSection"
        Me.groupFooterSection.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.groupFooterSection.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        '
        'TextBox16
        '
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.7254552841186523R), Telerik.Reporting.Drawing.Unit.Cm(0.064956732094287872R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5008672475814819R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox16.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox16.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox16.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.Value = "= Fields.TotalFaltas"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.2243876457214355R), Telerik.Reporting.Drawing.Unit.Cm(0.064957275986671448R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5008672475814819R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox17.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox17.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.Value = "Total"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.6998990774154663R))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.6000003814697266R), Telerik.Reporting.Drawing.Unit.Cm(0.60000091791152954R))
        Me.TextBox18.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox18.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.Color = System.Drawing.Color.Gray
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.Value = "Data"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.380832672119141R), Telerik.Reporting.Drawing.Unit.Cm(1.6998986005783081R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.6000003814697266R), Telerik.Reporting.Drawing.Unit.Cm(0.60000091791152954R))
        Me.TextBox19.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox19.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox19.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox19.Style.Color = System.Drawing.Color.Gray
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.Value = "Assinatura do(a) encarregado(a) de educação"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.2998995780944824R))
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.6000003814697266R), Telerik.Reporting.Drawing.Unit.Cm(0.39979943633079529R))
        Me.TextBox20.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox20.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox20.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox20.Style.Color = System.Drawing.Color.Gray
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox20.Value = "___/___/_____"
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.groupHeaderSection.Name = "groupHeaderSection"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(5.0R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2, Me.Shape2, Me.Shape1, Me.txtNomeEscola, Me.TextBox6, Me.txtHora, Me.txtDia, Me.TextBox3, Me.Panel1, Me.pbLogoEsquerda, Me.pbLogoDireita, Me.pbLogoCentral})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.8000001907348633R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999799728393555R), Telerik.Reporting.Drawing.Unit.Cm(0.60000014305114746R))
        Me.TextBox2.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox2.Style.Color = System.Drawing.Color.White
        Me.TextBox2.Style.Font.Bold = True
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "= Fields.TituloRelatorio"
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.4295835494995117R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.Shape2.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape2.Style.Color = System.Drawing.Color.Silver
        Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.2972919940948486R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape1.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Shape1.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape1.Style.Color = System.Drawing.Color.Navy
        Me.Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.7945835590362549R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999799728393555R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox6
        '
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.538541316986084R), Telerik.Reporting.Drawing.Unit.Cm(4.1999993324279785R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.7998003959655762R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox6.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox6.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox6.Style.Color = System.Drawing.Color.White
        Me.TextBox6.Style.Font.Bold = False
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "Nome do aluno"
        '
        'txtHora
        '
        Me.txtHora.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.3385424613952637R), Telerik.Reporting.Drawing.Unit.Cm(4.1999998092651367R))
        Me.txtHora.Name = "txtHora"
        Me.txtHora.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.642290115356445R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.txtHora.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtHora.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtHora.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtHora.Style.Color = System.Drawing.Color.Black
        Me.txtHora.Style.Font.Bold = False
        Me.txtHora.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtHora.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtHora.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtHora.Value = "= Fields.Nome"
        '
        'txtDia
        '
        Me.txtDia.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.3385424613952637R), Telerik.Reporting.Drawing.Unit.Cm(3.5513885021209717R))
        Me.txtDia.Name = "txtDia"
        Me.txtDia.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.642290115356445R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.txtDia.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtDia.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDia.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtDia.Style.Color = System.Drawing.Color.Black
        Me.txtDia.Style.Font.Bold = False
        Me.txtDia.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDia.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDia.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDia.Value = "= Fields.DiretorTurma"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.538541316986084R), Telerik.Reporting.Drawing.Unit.Cm(3.5513885021209717R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.7998003959655762R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox3.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox3.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox3.Style.Color = System.Drawing.Color.White
        Me.TextBox3.Style.Font.Bold = False
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "Diretor de turma"
        '
        'Panel1
        '
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox1, Me.TextBox4})
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(-6.3081579959600726E-09R), Telerik.Reporting.Drawing.Unit.Cm(3.5513885021209717R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.0999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(1.148611307144165R))
        Me.Panel1.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.Panel1.Style.Color = System.Drawing.Color.White
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.00000013457403724714823R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.0998997688293457R), Telerik.Reporting.Drawing.Unit.Cm(0.51028525829315186R))
        Me.TextBox1.Style.Color = System.Drawing.Color.Navy
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "= Fields.DataDeXaY"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.64851176738739014R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.0998997688293457R), Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R))
        Me.TextBox4.Style.Color = System.Drawing.Color.Navy
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "= Fields.Turma"
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4233333170413971R), Telerik.Reporting.Drawing.Unit.Cm(0.20000001788139343R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.763749122619629R), Telerik.Reporting.Drawing.Unit.Cm(0.20000001788139343R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoCentral
        '
        Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.5989580154418945R), Telerik.Reporting.Drawing.Unit.Cm(0.20000001788139343R))
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        Me.pbLogoCentral.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(0.472480446100235R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1})
        Me.detail.Name = "detail"
        '
        'Table1
        '
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.ListaDados"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.0011551380157471R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(6.7243003845214844R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5008671283721924R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.5014448165893555R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(6.2722325325012207R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox7)
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox9)
        Me.Table1.Body.SetCellContent(0, 2, Me.TextBox11)
        Me.Table1.Body.SetCellContent(0, 3, Me.TextBox13)
        Me.Table1.Body.SetCellContent(0, 4, Me.TextBox15)
        TableGroup1.Name = "tableGroup"
        TableGroup1.ReportItem = Me.TextBox5
        TableGroup.Name = "tableGroup1"
        TableGroup.ReportItem = Me.TextBox8
        TableGroup8.Name = "tableGroup2"
        TableGroup8.ReportItem = Me.TextBox10
        TableGroup7.Name = "group"
        TableGroup7.ReportItem = Me.TextBox12
        TableGroup2.Name = "group1"
        TableGroup2.ReportItem = Me.TextBox14
        Me.Table1.ColumnGroups.Add(TableGroup1)
        Me.Table1.ColumnGroups.Add(TableGroup)
        Me.Table1.ColumnGroups.Add(TableGroup8)
        Me.Table1.ColumnGroups.Add(TableGroup7)
        Me.Table1.ColumnGroups.Add(TableGroup2)
        Me.Table1.ColumnHeadersPrintOnEveryPage = True
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox7, Me.TextBox9, Me.TextBox11, Me.TextBox13, Me.TextBox15, Me.TextBox5, Me.TextBox8, Me.TextBox10, Me.TextBox12, Me.TextBox14})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.Table1.Name = "Table1"
        TableGroup3.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup3.Name = "detailTableGroup"
        Me.Table1.RowGroups.Add(TableGroup3)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158R))
        '
        'TextBox7
        '
        FormattingRule1.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule1.Style.BorderColor.Top = System.Drawing.Color.Silver
        FormattingRule1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        FormattingRule2.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule2.Style.Color = System.Drawing.Color.Navy
        Me.TextBox7.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1, FormattingRule2})
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0011551380157471R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox7.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox7.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox7.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.Value = "=Fields.Data"
        '
        'TextBox9
        '
        Me.TextBox9.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1, FormattingRule2})
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.7243003845214844R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox9.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox9.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.Value = "=Fields.Disciplina"
        '
        'TextBox11
        '
        Me.TextBox11.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1, FormattingRule2})
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5008672475814819R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox11.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox11.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.Value = "=Fields.Faltas"
        '
        'TextBox13
        '
        Me.TextBox13.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1, FormattingRule2})
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5014450550079346R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox13.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox13.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.Value = "=Fields.Hora"
        '
        'TextBox15
        '
        FormattingRule3.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule3.Style.BorderColor.Top = System.Drawing.Color.Silver
        FormattingRule3.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox15.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.2722325325012207R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox15.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox15.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox15.Style.Color = System.Drawing.Color.Gray
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.Value = "_ _ _ _ _ _ _ _ _ _ _ _ _ _ _ _ _ _ _ _ _"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.5R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtMoradaEscola, Me.txtIDRelatorio, Me.txtEmailEscola, Me.txtTelfEscola, Me.txtFaxEscola, Me.TextBox66, Me.TextBox164})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageFooterSection1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        '
        'txtMoradaEscola
        '
        Me.txtMoradaEscola.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Left Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.txtMoradaEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.0002002716064453R), Telerik.Reporting.Drawing.Unit.Cm(0.020000394433736801R))
        Me.txtMoradaEscola.Name = "txtMoradaEscola"
        Me.txtMoradaEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.959550857543945R), Telerik.Reporting.Drawing.Unit.Cm(0.79687517881393433R))
        Me.txtMoradaEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtMoradaEscola.Style.Font.Bold = False
        Me.txtMoradaEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtMoradaEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMoradaEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        '
        'txtIDRelatorio
        '
        Me.txtIDRelatorio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.020000394433736801R))
        Me.txtIDRelatorio.Name = "txtIDRelatorio"
        Me.txtIDRelatorio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(0.40000021457672119R))
        Me.txtIDRelatorio.Style.Color = System.Drawing.Color.Gray
        Me.txtIDRelatorio.Style.Font.Bold = False
        Me.txtIDRelatorio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtIDRelatorio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtIDRelatorio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtIDRelatorio.Value = "= Fields.NomeRelatorio"
        '
        'txtEmailEscola
        '
        Me.txtEmailEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.600001335144043R), Telerik.Reporting.Drawing.Unit.Cm(0.84475380182266235R))
        Me.txtEmailEscola.Name = "txtEmailEscola"
        Me.txtEmailEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.380833625793457R), Telerik.Reporting.Drawing.Unit.Cm(0.40000021457672119R))
        Me.txtEmailEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtEmailEscola.Style.Font.Bold = False
        Me.txtEmailEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtEmailEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtEmailEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtTelfEscola
        '
        Me.txtTelfEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.959951400756836R), Telerik.Reporting.Drawing.Unit.Cm(0.020000394433736801R))
        Me.txtTelfEscola.Name = "txtTelfEscola"
        Me.txtTelfEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0208816528320312R), Telerik.Reporting.Drawing.Unit.Cm(0.40000021457672119R))
        Me.txtTelfEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtTelfEscola.Style.Font.Bold = False
        Me.txtTelfEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtTelfEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTelfEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtFaxEscola
        '
        Me.txtFaxEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.959951400756836R), Telerik.Reporting.Drawing.Unit.Cm(0.44333371520042419R))
        Me.txtFaxEscola.Name = "txtFaxEscola"
        Me.txtFaxEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0208828449249268R), Telerik.Reporting.Drawing.Unit.Cm(0.37354189157485962R))
        Me.txtFaxEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtFaxEscola.Style.Font.Bold = False
        Me.txtFaxEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtFaxEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFaxEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox66
        '
        Me.TextBox66.Format = "{0:d}"
        Me.TextBox66.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.84475356340408325R))
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4810495376586914R), Telerik.Reporting.Drawing.Unit.Cm(0.40000021457672119R))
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
        Me.TextBox164.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.4812498092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.84475356340408325R))
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox164.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.71875R), Telerik.Reporting.Drawing.Unit.Cm(0.40000021457672119R))
        Me.TextBox164.Style.Color = System.Drawing.Color.Gray
        Me.TextBox164.Style.Font.Bold = False
        Me.TextBox164.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox164.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox164.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox164.Value = "= Now()"
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(Relatorios.Alunos.EB166.Formula)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'EB166
        '
        Me.DataSource = Me.ObjectDataSource1
        Group2.GroupFooter = Me.groupFooterSection
        Group2.GroupHeader = Me.groupHeaderSection
        Group2.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        Group2.Name = "group2"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Group2})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "EB166"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Private WithEvents detail As Telerik.Reporting.DetailSection
    Private WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Private WithEvents TextBox2 As Telerik.Reporting.TextBox
    Private WithEvents Shape2 As Telerik.Reporting.Shape
    Private WithEvents Shape1 As Telerik.Reporting.Shape
    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Private WithEvents txtMoradaEscola As Telerik.Reporting.TextBox
    Private WithEvents txtIDRelatorio As Telerik.Reporting.TextBox
    Private WithEvents txtEmailEscola As Telerik.Reporting.TextBox
    Private WithEvents txtTelfEscola As Telerik.Reporting.TextBox
    Private WithEvents txtFaxEscola As Telerik.Reporting.TextBox
    Private WithEvents TextBox6 As Telerik.Reporting.TextBox
    Private WithEvents txtHora As Telerik.Reporting.TextBox
    Private WithEvents txtDia As Telerik.Reporting.TextBox
    Private WithEvents TextBox3 As Telerik.Reporting.TextBox
    Private WithEvents Panel1 As Telerik.Reporting.Panel
    Private WithEvents TextBox1 As Telerik.Reporting.TextBox
    Private WithEvents TextBox4 As Telerik.Reporting.TextBox
    Private WithEvents Table1 As Telerik.Reporting.Table
    Private WithEvents TextBox7 As Telerik.Reporting.TextBox
    Private WithEvents TextBox9 As Telerik.Reporting.TextBox
    Private WithEvents TextBox11 As Telerik.Reporting.TextBox
    Private WithEvents TextBox13 As Telerik.Reporting.TextBox
    Private WithEvents TextBox15 As Telerik.Reporting.TextBox
    Private WithEvents TextBox5 As Telerik.Reporting.TextBox
    Private WithEvents TextBox8 As Telerik.Reporting.TextBox
    Private WithEvents TextBox10 As Telerik.Reporting.TextBox
    Private WithEvents TextBox12 As Telerik.Reporting.TextBox
    Private WithEvents TextBox14 As Telerik.Reporting.TextBox
    Private WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Private WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection
    Private WithEvents TextBox16 As Telerik.Reporting.TextBox
    Private WithEvents TextBox17 As Telerik.Reporting.TextBox
    Private WithEvents TextBox18 As Telerik.Reporting.TextBox
    Private WithEvents TextBox19 As Telerik.Reporting.TextBox
    Private WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    Private WithEvents TextBox20 As Telerik.Reporting.TextBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    Private WithEvents TextBox66 As Telerik.Reporting.TextBox
    Private WithEvents TextBox164 As Telerik.Reporting.TextBox
End Class
End Namespace

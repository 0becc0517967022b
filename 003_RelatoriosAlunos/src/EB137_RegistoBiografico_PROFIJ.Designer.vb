Namespace Relatorios.Alunos
Partial Class EB137_RegistoBiografico_PROFIJ
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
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
        Dim TableGroup25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup31 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup32 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup33 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim instanceReportSource1 As Telerik.Reporting.InstanceReportSource = New Telerik.Reporting.InstanceReportSource()
        Dim group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group2 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.TextBox44 = New Telerik.Reporting.TextBox()
        Me.txtAnoLetivo1 = New Telerik.Reporting.TextBox()
        Me.TextBox51 = New Telerik.Reporting.TextBox()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.TextBox53 = New Telerik.Reporting.TextBox()
        Me.TextBox54 = New Telerik.Reporting.TextBox()
        Me.TextBox55 = New Telerik.Reporting.TextBox()
        Me.TextBox56 = New Telerik.Reporting.TextBox()
        Me.TextBox57 = New Telerik.Reporting.TextBox()
        Me.TextBox58 = New Telerik.Reporting.TextBox()
        Me.txtAnoLetivo2 = New Telerik.Reporting.TextBox()
        Me.TextBox66 = New Telerik.Reporting.TextBox()
        Me.TextBox67 = New Telerik.Reporting.TextBox()
        Me.TextBox68 = New Telerik.Reporting.TextBox()
        Me.TextBox69 = New Telerik.Reporting.TextBox()
        Me.TextBox70 = New Telerik.Reporting.TextBox()
        Me.TextBox71 = New Telerik.Reporting.TextBox()
        Me.TextBox72 = New Telerik.Reporting.TextBox()
        Me.TextBox73 = New Telerik.Reporting.TextBox()
        Me.txtAnoLetivo3 = New Telerik.Reporting.TextBox()
        Me.SubEB1371 = New Relatorios.Alunos.SubEB137()
        Me.GroupFooterSection1 = New Telerik.Reporting.GroupFooterSection()
        Me.GroupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.Table2 = New Telerik.Reporting.Table()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.TextBox50 = New Telerik.Reporting.TextBox()
        Me.Table3 = New Telerik.Reporting.Table()
        Me.TextBox60 = New Telerik.Reporting.TextBox()
        Me.TextBox61 = New Telerik.Reporting.TextBox()
        Me.TextBox62 = New Telerik.Reporting.TextBox()
        Me.TextBox63 = New Telerik.Reporting.TextBox()
        Me.TextBox64 = New Telerik.Reporting.TextBox()
        Me.TextBox65 = New Telerik.Reporting.TextBox()
        Me.GroupFooterSection2 = New Telerik.Reporting.GroupFooterSection()
        Me.Sub_EB137 = New Telerik.Reporting.SubReport()
        Me.GroupHeaderSection2 = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox93 = New Telerik.Reporting.TextBox()
        Me.TextBox94 = New Telerik.Reporting.TextBox()
        Me.TextBox95 = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.TextBox75 = New Telerik.Reporting.TextBox()
        Me.TextBox76 = New Telerik.Reporting.TextBox()
        Me.TextBox77 = New Telerik.Reporting.TextBox()
        Me.TextBox78 = New Telerik.Reporting.TextBox()
        Me.TextBox79 = New Telerik.Reporting.TextBox()
        Me.TextBox80 = New Telerik.Reporting.TextBox()
        Me.TextBox81 = New Telerik.Reporting.TextBox()
        Me.TextBox82 = New Telerik.Reporting.TextBox()
        Me.TextBox83 = New Telerik.Reporting.TextBox()
        Me.TextBox84 = New Telerik.Reporting.TextBox()
        Me.TextBox85 = New Telerik.Reporting.TextBox()
        Me.TextBox86 = New Telerik.Reporting.TextBox()
        Me.TextBox87 = New Telerik.Reporting.TextBox()
        Me.TextBox88 = New Telerik.Reporting.TextBox()
        Me.TextBox89 = New Telerik.Reporting.TextBox()
        Me.TextBox90 = New Telerik.Reporting.TextBox()
        Me.TextBox91 = New Telerik.Reporting.TextBox()
        Me.TextBox92 = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.txtMoradaEscola = New Telerik.Reporting.TextBox()
        Me.txtNomeMod = New Telerik.Reporting.TextBox()
        Me.pbLogoRodape = New Telerik.Reporting.PictureBox()
        Me.txtEmailEscola = New Telerik.Reporting.TextBox()
        Me.txtTelfEscola = New Telerik.Reporting.TextBox()
        Me.txtFaxEscola = New Telerik.Reporting.TextBox()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.Panel()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.txtResidencia = New Telerik.Reporting.TextBox()
        Me.txtBICC = New Telerik.Reporting.TextBox()
        Me.txtNaturalidade = New Telerik.Reporting.TextBox()
        Me.txtNomePai = New Telerik.Reporting.TextBox()
        Me.txtNome = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.txtNomeMae = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.txtConcelho = New Telerik.Reporting.TextBox()
        Me.txtArquivoIdentificacao = New Telerik.Reporting.TextBox()
        Me.txtDataNascimento = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.txtTipoNivel = New Telerik.Reporting.TextBox()
        Me.txtTelefone = New Telerik.Reporting.TextBox()
        Me.txtCurso = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.txtClassificacaoAnual1 = New Telerik.Reporting.TextBox()
        Me.txtClassificacaoAnual2 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.txtClassificacaoAnual3 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.Panel2 = New Telerik.Reporting.Panel()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.txtClassifProvaAvalFinal = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.txtClassifFinalCurso = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.txtObservacoes = New Telerik.Reporting.TextBox()
        Me.txtChefeServicosAdmin = New Telerik.Reporting.TextBox()
        CType(Me.SubEB1371, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox30
        '
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(5.799999713897705R, Double)), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.TextBox30.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox30.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox30.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox30.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox30.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox30.Style.Color = System.Drawing.Color.Navy
        Me.TextBox30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox30.StyleName = ""
        Me.TextBox30.Value = "Dominios de Formação"
        '
        'TextBox40
        '
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.699999988079071R, Double)), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.TextBox40.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox40.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox40.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox40.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox40.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox40.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox40.Style.Color = System.Drawing.Color.Navy
        Me.TextBox40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox40.StyleName = ""
        Me.TextBox40.Value = "1º P"
        '
        'TextBox31
        '
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.699999988079071R, Double)), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.TextBox31.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox31.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox31.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox31.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox31.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox31.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox31.Style.Color = System.Drawing.Color.Navy
        Me.TextBox31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox31.StyleName = ""
        Me.TextBox31.Value = "2º P"
        '
        'TextBox32
        '
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.699999988079071R, Double)), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.TextBox32.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox32.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox32.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox32.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox32.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox32.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox32.Style.Color = System.Drawing.Color.Navy
        Me.TextBox32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox32.StyleName = ""
        Me.TextBox32.Value = "3º P"
        '
        'TextBox38
        '
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.699999988079071R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4999999403953552R, Double)))
        Me.TextBox38.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox38.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox38.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox38.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox38.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox38.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox38.Style.Color = System.Drawing.Color.Navy
        Me.TextBox38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox38.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox38.StyleName = ""
        Me.TextBox38.Value = "Just."
        '
        'TextBox43
        '
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.699999988079071R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4999999403953552R, Double)))
        Me.TextBox43.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox43.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox43.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox43.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox43.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox43.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox43.Style.Color = System.Drawing.Color.Navy
        Me.TextBox43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox43.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox43.StyleName = ""
        Me.TextBox43.Value = "Injus."
        '
        'TextBox36
        '
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(1.3999998569488525R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5000000596046448R, Double)))
        Me.TextBox36.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox36.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox36.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox36.Style.Color = System.Drawing.Color.Navy
        Me.TextBox36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox36.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox36.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox36.StyleName = ""
        Me.TextBox36.Value = "Faltas"
        '
        'TextBox44
        '
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(3.4999992847442627R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5000000596046448R, Double)))
        Me.TextBox44.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox44.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox44.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox44.Style.Color = System.Drawing.Color.Navy
        Me.TextBox44.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox44.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox44.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox44.StyleName = ""
        Me.TextBox44.Value = "Classificação"
        '
        'txtAnoLetivo1
        '
        Me.txtAnoLetivo1.Name = "txtAnoLetivo1"
        Me.txtAnoLetivo1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(9.300000190734863R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4999999403953552R, Double)))
        Me.txtAnoLetivo1.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtAnoLetivo1.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtAnoLetivo1.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.txtAnoLetivo1.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtAnoLetivo1.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAnoLetivo1.Style.Color = System.Drawing.Color.Navy
        Me.txtAnoLetivo1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAnoLetivo1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAnoLetivo1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAnoLetivo1.StyleName = ""
        Me.txtAnoLetivo1.Value = ""
        '
        'TextBox51
        '
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(5.799999713897705R, Double)), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.TextBox51.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox51.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox51.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox51.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox51.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox51.Style.Color = System.Drawing.Color.Navy
        Me.TextBox51.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox51.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox51.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox51.StyleName = ""
        Me.TextBox51.Value = "Dominios de Formação"
        '
        'TextBox52
        '
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.699999988079071R, Double)), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.TextBox52.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox52.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox52.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox52.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox52.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox52.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox52.Style.Color = System.Drawing.Color.Navy
        Me.TextBox52.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox52.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox52.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox52.StyleName = ""
        Me.TextBox52.Value = "1º P"
        '
        'TextBox53
        '
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.699999988079071R, Double)), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.TextBox53.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox53.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox53.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox53.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox53.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox53.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox53.Style.Color = System.Drawing.Color.Navy
        Me.TextBox53.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox53.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox53.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox53.StyleName = ""
        Me.TextBox53.Value = "2º P"
        '
        'TextBox54
        '
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.699999988079071R, Double)), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.TextBox54.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox54.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox54.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox54.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox54.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox54.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox54.Style.Color = System.Drawing.Color.Navy
        Me.TextBox54.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox54.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox54.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox54.StyleName = ""
        Me.TextBox54.Value = "3º P"
        '
        'TextBox55
        '
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.699999988079071R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4999999403953552R, Double)))
        Me.TextBox55.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox55.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox55.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox55.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox55.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox55.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox55.Style.Color = System.Drawing.Color.Navy
        Me.TextBox55.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox55.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox55.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox55.StyleName = ""
        Me.TextBox55.Value = "Just."
        '
        'TextBox56
        '
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.699999988079071R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4999999403953552R, Double)))
        Me.TextBox56.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox56.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox56.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox56.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox56.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox56.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox56.Style.Color = System.Drawing.Color.Navy
        Me.TextBox56.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox56.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox56.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox56.StyleName = ""
        Me.TextBox56.Value = "Injus."
        '
        'TextBox57
        '
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(1.3999998569488525R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5000000596046448R, Double)))
        Me.TextBox57.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox57.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox57.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox57.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox57.Style.Color = System.Drawing.Color.Navy
        Me.TextBox57.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox57.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox57.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox57.StyleName = ""
        Me.TextBox57.Value = "Faltas"
        '
        'TextBox58
        '
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(3.4999992847442627R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5000000596046448R, Double)))
        Me.TextBox58.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox58.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox58.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox58.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox58.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox58.Style.Color = System.Drawing.Color.Navy
        Me.TextBox58.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox58.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox58.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox58.StyleName = ""
        Me.TextBox58.Value = "Classificação"
        '
        'txtAnoLetivo2
        '
        Me.txtAnoLetivo2.Name = "txtAnoLetivo2"
        Me.txtAnoLetivo2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(9.299999237060547R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4999999403953552R, Double)))
        Me.txtAnoLetivo2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtAnoLetivo2.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtAnoLetivo2.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.txtAnoLetivo2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAnoLetivo2.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAnoLetivo2.Style.Color = System.Drawing.Color.Navy
        Me.txtAnoLetivo2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAnoLetivo2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAnoLetivo2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAnoLetivo2.StyleName = ""
        Me.txtAnoLetivo2.Value = ""
        '
        'TextBox66
        '
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(5.599999904632568R, Double)), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.TextBox66.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox66.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox66.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox66.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox66.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox66.Style.Color = System.Drawing.Color.Navy
        Me.TextBox66.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox66.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox66.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox66.StyleName = ""
        Me.TextBox66.Value = "Dominios de Formação"
        '
        'TextBox67
        '
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.699999988079071R, Double)), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.TextBox67.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox67.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox67.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox67.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox67.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox67.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox67.Style.Color = System.Drawing.Color.Navy
        Me.TextBox67.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox67.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox67.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox67.StyleName = ""
        Me.TextBox67.Value = "1º P"
        '
        'TextBox68
        '
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.699999988079071R, Double)), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.TextBox68.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox68.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox68.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox68.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox68.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox68.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox68.Style.Color = System.Drawing.Color.Navy
        Me.TextBox68.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox68.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox68.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox68.StyleName = ""
        Me.TextBox68.Value = "2º P"
        '
        'TextBox69
        '
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.699999988079071R, Double)), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.TextBox69.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox69.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox69.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox69.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox69.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox69.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox69.Style.Color = System.Drawing.Color.Navy
        Me.TextBox69.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox69.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox69.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox69.StyleName = ""
        Me.TextBox69.Value = "3º P"
        '
        'TextBox70
        '
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.699999988079071R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4999999403953552R, Double)))
        Me.TextBox70.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox70.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox70.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox70.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox70.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox70.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox70.Style.Color = System.Drawing.Color.Navy
        Me.TextBox70.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox70.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox70.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox70.StyleName = ""
        Me.TextBox70.Value = "Just."
        '
        'TextBox71
        '
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.699999988079071R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4999999403953552R, Double)))
        Me.TextBox71.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox71.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox71.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox71.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox71.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox71.Style.Color = System.Drawing.Color.Navy
        Me.TextBox71.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox71.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox71.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox71.StyleName = ""
        Me.TextBox71.Value = "Injus."
        '
        'TextBox72
        '
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(1.3999998569488525R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5000000596046448R, Double)))
        Me.TextBox72.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox72.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox72.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox72.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox72.Style.Color = System.Drawing.Color.Navy
        Me.TextBox72.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox72.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox72.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox72.StyleName = ""
        Me.TextBox72.Value = "Faltas"
        '
        'TextBox73
        '
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(3.4999992847442627R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5000000596046448R, Double)))
        Me.TextBox73.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox73.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox73.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox73.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox73.Style.Color = System.Drawing.Color.Navy
        Me.TextBox73.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox73.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox73.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox73.StyleName = ""
        Me.TextBox73.Value = "Classificação"
        '
        'txtAnoLetivo3
        '
        Me.txtAnoLetivo3.Name = "txtAnoLetivo3"
        Me.txtAnoLetivo3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(9.09999942779541R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4999999403953552R, Double)))
        Me.txtAnoLetivo3.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtAnoLetivo3.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtAnoLetivo3.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.txtAnoLetivo3.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAnoLetivo3.Style.Color = System.Drawing.Color.Navy
        Me.txtAnoLetivo3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAnoLetivo3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAnoLetivo3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAnoLetivo3.StyleName = ""
        Me.txtAnoLetivo3.Value = ""
        '
        'SubEB1371
        '
        Me.SubEB1371.Name = "SubEB137"
        '
        'GroupFooterSection1
        '
        Me.GroupFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(CType(0.19999998807907104R, Double))
        Me.GroupFooterSection1.Name = "GroupFooterSection1"
        '
        'GroupHeaderSection1
        '
        Me.GroupHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.0R)
        Me.GroupHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1, Me.Table2, Me.Table3})
        Me.GroupHeaderSection1.Name = "GroupHeaderSection1"
        '
        'Table1
        '
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(5.800000190734863R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6999996900558472R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6999996900558472R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6999996900558472R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7000000476837158R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7000000476837158R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox33)
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox34)
        Me.Table1.Body.SetCellContent(0, 2, Me.TextBox35)
        Me.Table1.Body.SetCellContent(0, 3, Me.TextBox37)
        Me.Table1.Body.SetCellContent(0, 4, Me.TextBox39)
        Me.Table1.Body.SetCellContent(0, 5, Me.TextBox41)
        TableGroup2.Name = "Group4"
        TableGroup2.ReportItem = Me.TextBox30
        TableGroup4.Name = "Group2"
        TableGroup4.ReportItem = Me.TextBox40
        TableGroup5.Name = "Group3"
        TableGroup5.ReportItem = Me.TextBox31
        TableGroup6.Name = "Group10"
        TableGroup6.ReportItem = Me.TextBox32
        TableGroup8.Name = "Group13"
        TableGroup8.ReportItem = Me.TextBox38
        TableGroup9.Name = "Group14"
        TableGroup9.ReportItem = Me.TextBox43
        TableGroup7.ChildGroups.Add(TableGroup8)
        TableGroup7.ChildGroups.Add(TableGroup9)
        TableGroup7.Name = "Group11"
        TableGroup7.ReportItem = Me.TextBox36
        TableGroup3.ChildGroups.Add(TableGroup4)
        TableGroup3.ChildGroups.Add(TableGroup5)
        TableGroup3.ChildGroups.Add(TableGroup6)
        TableGroup3.ChildGroups.Add(TableGroup7)
        TableGroup3.Name = "Group5"
        TableGroup3.ReportItem = Me.TextBox44
        TableGroup1.ChildGroups.Add(TableGroup2)
        TableGroup1.ChildGroups.Add(TableGroup3)
        TableGroup1.ReportItem = Me.txtAnoLetivo1
        Me.Table1.ColumnGroups.Add(TableGroup1)
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox33, Me.TextBox34, Me.TextBox35, Me.TextBox37, Me.TextBox39, Me.TextBox41, Me.txtAnoLetivo1, Me.TextBox30, Me.TextBox44, Me.TextBox40, Me.TextBox31, Me.TextBox32, Me.TextBox36, Me.TextBox38, Me.TextBox43})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table1.Name = "Table1"
        TableGroup11.Name = "Group1"
        TableGroup10.ChildGroups.Add(TableGroup11)
        TableGroup10.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup10.Name = "DetailGroup"
        Me.Table1.RowGroups.Add(TableGroup10)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        '
        'TextBox33
        '
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(5.799999713897705R, Double)), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox34
        '
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.699999988079071R, Double)), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox35
        '
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.699999988079071R, Double)), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox37
        '
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.699999988079071R, Double)), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox37.StyleName = ""
        '
        'TextBox39
        '
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.699999988079071R, Double)), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox39.StyleName = ""
        '
        'TextBox41
        '
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.699999988079071R, Double)), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox41.StyleName = ""
        '
        'Table2
        '
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(5.799999713897705R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6999997496604919R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6999997496604919R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6999997496604919R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R)))
        Me.Table2.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0R)))
        Me.Table2.Body.SetCellContent(0, 0, Me.TextBox45)
        Me.Table2.Body.SetCellContent(0, 1, Me.TextBox46)
        Me.Table2.Body.SetCellContent(0, 2, Me.TextBox47)
        Me.Table2.Body.SetCellContent(0, 3, Me.TextBox48)
        Me.Table2.Body.SetCellContent(0, 4, Me.TextBox49)
        Me.Table2.Body.SetCellContent(0, 5, Me.TextBox50)
        TableGroup13.Name = "Group4"
        TableGroup13.ReportItem = Me.TextBox51
        TableGroup15.Name = "Group2"
        TableGroup15.ReportItem = Me.TextBox52
        TableGroup16.Name = "Group3"
        TableGroup16.ReportItem = Me.TextBox53
        TableGroup17.Name = "Group10"
        TableGroup17.ReportItem = Me.TextBox54
        TableGroup19.Name = "Group13"
        TableGroup19.ReportItem = Me.TextBox55
        TableGroup20.Name = "Group14"
        TableGroup20.ReportItem = Me.TextBox56
        TableGroup18.ChildGroups.Add(TableGroup19)
        TableGroup18.ChildGroups.Add(TableGroup20)
        TableGroup18.Name = "Group11"
        TableGroup18.ReportItem = Me.TextBox57
        TableGroup14.ChildGroups.Add(TableGroup15)
        TableGroup14.ChildGroups.Add(TableGroup16)
        TableGroup14.ChildGroups.Add(TableGroup17)
        TableGroup14.ChildGroups.Add(TableGroup18)
        TableGroup14.Name = "Group5"
        TableGroup14.ReportItem = Me.TextBox58
        TableGroup12.ChildGroups.Add(TableGroup13)
        TableGroup12.ChildGroups.Add(TableGroup14)
        TableGroup12.ReportItem = Me.txtAnoLetivo2
        Me.Table2.ColumnGroups.Add(TableGroup12)
        Me.Table2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox45, Me.TextBox46, Me.TextBox47, Me.TextBox48, Me.TextBox49, Me.TextBox50, Me.txtAnoLetivo2, Me.TextBox51, Me.TextBox58, Me.TextBox52, Me.TextBox53, Me.TextBox54, Me.TextBox57, Me.TextBox55, Me.TextBox56})
        Me.Table2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(9.300000190734863R, Double)), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table2.Name = "Table2"
        TableGroup22.Name = "Group1"
        TableGroup21.ChildGroups.Add(TableGroup22)
        TableGroup21.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup21.Name = "DetailGroup"
        Me.Table2.RowGroups.Add(TableGroup21)
        Me.Table2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(9.299999237060547R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(2.0R, Double)))
        '
        'TextBox45
        '
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(5.799999713897705R, Double)), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox46
        '
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.699999988079071R, Double)), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox47
        '
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.699999988079071R, Double)), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox48
        '
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.699999988079071R, Double)), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox48.StyleName = ""
        '
        'TextBox49
        '
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.699999988079071R, Double)), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox49.StyleName = ""
        '
        'TextBox50
        '
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.699999988079071R, Double)), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox50.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox50.StyleName = ""
        '
        'Table3
        '
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(CType(5.600000381469727R, Double))))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(CType(0.6999998092651367R, Double))))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(CType(0.6999998092651367R, Double))))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(CType(0.6999998092651367R, Double))))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(CType(0.7000000476837158R, Double))))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(CType(0.7000000476837158R, Double))))
        Me.Table3.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0R)))
        Me.Table3.Body.SetCellContent(0, 0, Me.TextBox60)
        Me.Table3.Body.SetCellContent(0, 1, Me.TextBox61)
        Me.Table3.Body.SetCellContent(0, 2, Me.TextBox62)
        Me.Table3.Body.SetCellContent(0, 3, Me.TextBox63)
        Me.Table3.Body.SetCellContent(0, 4, Me.TextBox64)
        Me.Table3.Body.SetCellContent(0, 5, Me.TextBox65)
        TableGroup24.Name = "Group4"
        TableGroup24.ReportItem = Me.TextBox66
        TableGroup26.Name = "Group2"
        TableGroup26.ReportItem = Me.TextBox67
        TableGroup27.Name = "Group3"
        TableGroup27.ReportItem = Me.TextBox68
        TableGroup28.Name = "Group10"
        TableGroup28.ReportItem = Me.TextBox69
        TableGroup30.Name = "Group13"
        TableGroup30.ReportItem = Me.TextBox70
        TableGroup31.Name = "Group14"
        TableGroup31.ReportItem = Me.TextBox71
        TableGroup29.ChildGroups.Add(TableGroup30)
        TableGroup29.ChildGroups.Add(TableGroup31)
        TableGroup29.Name = "Group11"
        TableGroup29.ReportItem = Me.TextBox72
        TableGroup25.ChildGroups.Add(TableGroup26)
        TableGroup25.ChildGroups.Add(TableGroup27)
        TableGroup25.ChildGroups.Add(TableGroup28)
        TableGroup25.ChildGroups.Add(TableGroup29)
        TableGroup25.Name = "Group5"
        TableGroup25.ReportItem = Me.TextBox73
        TableGroup23.ChildGroups.Add(TableGroup24)
        TableGroup23.ChildGroups.Add(TableGroup25)
        TableGroup23.ReportItem = Me.txtAnoLetivo3
        Me.Table3.ColumnGroups.Add(TableGroup23)
        Me.Table3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox60, Me.TextBox61, Me.TextBox62, Me.TextBox63, Me.TextBox64, Me.TextBox65, Me.txtAnoLetivo3, Me.TextBox66, Me.TextBox73, Me.TextBox67, Me.TextBox68, Me.TextBox69, Me.TextBox72, Me.TextBox70, Me.TextBox71})
        Me.Table3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(18.600000381469727R, Double)), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table3.Name = "Table3"
        TableGroup33.Name = "Group1"
        TableGroup32.ChildGroups.Add(TableGroup33)
        TableGroup32.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup32.Name = "DetailGroup"
        Me.Table3.RowGroups.Add(TableGroup32)
        Me.Table3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(9.09999942779541R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(2.0R, Double)))
        '
        'TextBox60
        '
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(5.599999904632568R, Double)), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox61
        '
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.699999988079071R, Double)), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox62
        '
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.699999988079071R, Double)), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox63
        '
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.699999988079071R, Double)), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox63.StyleName = ""
        '
        'TextBox64
        '
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.699999988079071R, Double)), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox64.StyleName = ""
        '
        'TextBox65
        '
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.699999988079071R, Double)), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox65.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox65.StyleName = ""
        '
        'GroupFooterSection2
        '
        Me.GroupFooterSection2.Height = Telerik.Reporting.Drawing.Unit.Cm(CType(0.9997992515563965R, Double))
        Me.GroupFooterSection2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Sub_EB137})
        Me.GroupFooterSection2.Name = "GroupFooterSection2"
        '
        'Sub_EB137
        '
        Me.Sub_EB137.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.0001000221527647227R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.29979920387268066R, Double)))
        Me.Sub_EB137.Name = "Sub_EB137"
        instanceReportSource1.ReportDocument = Me.SubEB1371
        Me.Sub_EB137.ReportSource = instanceReportSource1
        Me.Sub_EB137.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(27.699703216552734R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.599999725818634R, Double)))
        '
        'GroupHeaderSection2
        '
        Me.GroupHeaderSection2.Height = Telerik.Reporting.Drawing.Unit.Cm(CType(0.4002002477645874R, Double))
        Me.GroupHeaderSection2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox93, Me.TextBox94, Me.TextBox95})
        Me.GroupHeaderSection2.Name = "GroupHeaderSection2"
        Me.GroupHeaderSection2.Style.BackgroundColor = System.Drawing.Color.Silver
        '
        'TextBox93
        '
        Me.TextBox93.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(5.799999713897705R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4000000059604645R, Double)))
        Me.TextBox93.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox93.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox93.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox93.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox93.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox93.Value = "= Fields.TipoFormacao_1"
        '
        'TextBox94
        '
        Me.TextBox94.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(9.300000190734863R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.00020024616969749331R, Double)))
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(5.799999713897705R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4000000059604645R, Double)))
        Me.TextBox94.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox94.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox94.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox94.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox94.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox94.Value = "= Fields.TipoFormacao_1"
        '
        'TextBox95
        '
        Me.TextBox95.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(18.600000381469727R, Double)), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(5.600000858306885R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4000000059604645R, Double)))
        Me.TextBox95.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox95.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox95.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox95.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox95.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox95.Value = "= Fields.TipoFormacao_1"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.3999998569488525R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pbLogoEsquerda, Me.pbLogoDireita, Me.txtNomeEscola, Me.pbLogoCentral, Me.TextBox2})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3968749940395355R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.299999237060547R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.7997997999191284R, Double)))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.299999237060547R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.7997997999191284R, Double)))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(CType(2.2785415649414062R, Double)))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(27.699800491333008R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5000001788139343R, Double)))
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEscola.Value = ""
        '
        'pbLogoCentral
        '
        Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(12.699999809265137R, Double)), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.299999237060547R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.7997997999191284R, Double)))
        Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(CType(2.8870832920074463R, Double)))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(27.700000762939453R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.15000000596046448R, Double)))
        Me.TextBox2.Style.BorderColor.Bottom = System.Drawing.Color.Gray
        Me.TextBox2.Style.BorderColor.Top = System.Drawing.Color.Navy
        Me.TextBox2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox2.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox2.Value = " "
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(CType(0.4000000059604645R, Double))
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox75, Me.TextBox76, Me.TextBox77, Me.TextBox78, Me.TextBox79, Me.TextBox80, Me.TextBox81, Me.TextBox82, Me.TextBox83, Me.TextBox84, Me.TextBox85, Me.TextBox86, Me.TextBox87, Me.TextBox88, Me.TextBox89, Me.TextBox90, Me.TextBox91, Me.TextBox92})
        Me.detail.Name = "detail"
        '
        'TextBox75
        '
        Me.TextBox75.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(5.799999713897705R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4000000059604645R, Double)))
        Me.TextBox75.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox75.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox75.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox75.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox75.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox75.Value = "= Fields.DominioFormacao_1"
        '
        'TextBox76
        '
        Me.TextBox76.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(9.300000190734863R, Double)), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(5.799999713897705R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4000000059604645R, Double)))
        Me.TextBox76.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox76.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox76.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox76.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox76.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox76.Value = "= Fields.DominioFormacao_2"
        '
        'TextBox77
        '
        Me.TextBox77.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(5.800199508666992R, Double)), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.6998001933097839R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4000000059604645R, Double)))
        Me.TextBox77.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox77.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox77.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox77.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox77.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox77.Value = "= Fields.Classif1P_1"
        '
        'TextBox78
        '
        Me.TextBox78.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(6.5002007484436035R, Double)), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.6998001933097839R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4000000059604645R, Double)))
        Me.TextBox78.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox78.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox78.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox78.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox78.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox78.Value = "= Fields.Classif2P_1"
        '
        'TextBox79
        '
        Me.TextBox79.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(7.200201511383057R, Double)), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.6998001933097839R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4000000059604645R, Double)))
        Me.TextBox79.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox79.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox79.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox79.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox79.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox79.Value = "= Fields.Classif3P_1"
        '
        'TextBox80
        '
        Me.TextBox80.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(7.90020227432251R, Double)), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.6998001933097839R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4000000059604645R, Double)))
        Me.TextBox80.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox80.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox80.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox80.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox80.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox80.Value = "= Fields.FaltasJust_1"
        '
        'TextBox81
        '
        Me.TextBox81.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(8.600203514099121R, Double)), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.6995959281921387R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4000000059604645R, Double)))
        Me.TextBox81.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox81.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox81.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox81.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox81.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox81.Value = "= Fields.FaltasInjust_1"
        '
        'TextBox82
        '
        Me.TextBox82.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(17.900197982788086R, Double)), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.6998026371002197R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4000000059604645R, Double)))
        Me.TextBox82.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox82.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox82.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox82.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox82.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox82.Value = "= Fields.FaltasInjust_2"
        '
        'TextBox83
        '
        Me.TextBox83.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(17.200197219848633R, Double)), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.699798583984375R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4000000059604645R, Double)))
        Me.TextBox83.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox83.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox83.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox83.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox83.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox83.Value = "= Fields.FaltasJust_2"
        '
        'TextBox84
        '
        Me.TextBox84.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(16.500198364257812R, Double)), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.699798583984375R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4000000059604645R, Double)))
        Me.TextBox84.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox84.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox84.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox84.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox84.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox84.Value = "= Fields.Classif3P_2"
        '
        'TextBox85
        '
        Me.TextBox85.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(15.800199508666992R, Double)), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.699798583984375R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4000000059604645R, Double)))
        Me.TextBox85.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox85.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox85.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox85.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox85.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox85.Value = "= Fields.Classif2P_2"
        '
        'TextBox86
        '
        Me.TextBox86.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(15.100200653076172R, Double)), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.699798583984375R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4000000059604645R, Double)))
        Me.TextBox86.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox86.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox86.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox86.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox86.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox86.Value = "= Fields.Classif1P_2"
        '
        'TextBox87
        '
        Me.TextBox87.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(18.600200653076172R, Double)), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(5.5998005867004395R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4000000059604645R, Double)))
        Me.TextBox87.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox87.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox87.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox87.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox87.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox87.Value = "= Fields.DominioFormacao_3"
        '
        'TextBox88
        '
        Me.TextBox88.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(24.200000762939453R, Double)), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.699798583984375R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4000000059604645R, Double)))
        Me.TextBox88.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox88.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox88.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox88.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox88.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox88.Value = "= Fields.Classif1P_3"
        '
        'TextBox89
        '
        Me.TextBox89.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(24.900001525878906R, Double)), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.699798583984375R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4000000059604645R, Double)))
        Me.TextBox89.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox89.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox89.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox89.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox89.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox89.Value = "= Fields.Classif2P_3"
        '
        'TextBox90
        '
        Me.TextBox90.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(25.600200653076172R, Double)), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.699798583984375R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4000000059604645R, Double)))
        Me.TextBox90.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox90.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox90.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox90.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox90.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox90.Value = "= Fields.Classif3P_3"
        '
        'TextBox91
        '
        Me.TextBox91.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(26.299999237060547R, Double)), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.699798583984375R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4000000059604645R, Double)))
        Me.TextBox91.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox91.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox91.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox91.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox91.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox91.Value = "= Fields.FaltasJust_3"
        '
        'TextBox92
        '
        Me.TextBox92.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(27.000202178955078R, Double)), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.699798583984375R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4000000059604645R, Double)))
        Me.TextBox92.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox92.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox92.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox92.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox92.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox92.Value = "= Fields.FaltasInjust_3"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(CType(1.7000011205673218R, Double))
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtMoradaEscola, Me.txtNomeMod, Me.pbLogoRodape, Me.txtEmailEscola, Me.txtTelfEscola, Me.txtFaxEscola})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.pageFooterSection1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'txtMoradaEscola
        '
        Me.txtMoradaEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(CType(0.6000005006790161R, Double)))
        Me.txtMoradaEscola.Name = "txtMoradaEscola"
        Me.txtMoradaEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(88.82191467285156R), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4000002145767212R, Double)))
        Me.txtMoradaEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtMoradaEscola.Style.Font.Bold = False
        Me.txtMoradaEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtMoradaEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Justify
        Me.txtMoradaEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMoradaEscola.Value = ""
        '
        'txtNomeMod
        '
        Me.txtNomeMod.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.09729218482971191R))
        Me.txtNomeMod.Name = "txtNomeMod"
        Me.txtNomeMod.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(88.82292175292969R), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4000002145767212R, Double)))
        Me.txtNomeMod.Style.Color = System.Drawing.Color.Gray
        Me.txtNomeMod.Style.Font.Bold = False
        Me.txtNomeMod.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtNomeMod.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNomeMod.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeMod.Value = ""
        '
        'pbLogoRodape
        '
        Me.pbLogoRodape.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.19999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.09729218482971191R))
        Me.pbLogoRodape.Name = "pbLogoRodape"
        Me.pbLogoRodape.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(5.300000190734863R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.949999988079071R, Double)))
        Me.pbLogoRodape.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'txtEmailEscola
        '
        Me.txtEmailEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.119792938232422R), Telerik.Reporting.Drawing.Unit.Cm(1.105417013168335R))
        Me.txtEmailEscola.Name = "txtEmailEscola"
        Me.txtEmailEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(95.0R), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4000002145767212R, Double)))
        Me.txtEmailEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtEmailEscola.Style.Font.Bold = False
        Me.txtEmailEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtEmailEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtEmailEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEmailEscola.Value = ""
        '
        'txtTelfEscola
        '
        Me.txtTelfEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.119792938232422R), Telerik.Reporting.Drawing.Unit.Cm(0.10000035166740417R))
        Me.txtTelfEscola.Name = "txtTelfEscola"
        Me.txtTelfEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(95.0R), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4000002145767212R, Double)))
        Me.txtTelfEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtTelfEscola.Style.Font.Bold = False
        Me.txtTelfEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtTelfEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTelfEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTelfEscola.Value = ""
        '
        'txtFaxEscola
        '
        Me.txtFaxEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.119792938232422R), Telerik.Reporting.Drawing.Unit.Cm(0.6027086973190308R))
        Me.txtFaxEscola.Name = "txtFaxEscola"
        Me.txtFaxEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(95.0R), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4000002145767212R, Double)))
        Me.txtFaxEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtFaxEscola.Style.Font.Bold = False
        Me.txtFaxEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtFaxEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFaxEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFaxEscola.Value = ""
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(CType(3.700000047683716R, Double))
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox1, Me.TextBox3, Me.TextBox4})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(9.300000190734863R, Double)), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(18.399799346923828R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.599999725818634R, Double)))
        Me.TextBox1.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox1.Style.Color = System.Drawing.Color.White
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "REGISTO BIOGRÁFICO"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(9.30000114440918R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.599999725818634R, Double)))
        Me.TextBox3.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox3.Style.Color = System.Drawing.Color.White
        Me.TextBox3.Style.Font.Bold = False
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "Programa Formativo de Inserção de Jovens  - PROFIJ"
        '
        'TextBox4
        '
        Me.TextBox4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox6, Me.TextBox7, Me.TextBox12, Me.TextBox15, Me.TextBox16, Me.txtResidencia, Me.txtBICC, Me.txtNaturalidade, Me.txtNomePai, Me.txtNome, Me.TextBox10, Me.txtNomeMae, Me.TextBox19, Me.TextBox20, Me.txtConcelho, Me.txtArquivoIdentificacao, Me.txtDataNascimento, Me.TextBox23, Me.TextBox24, Me.TextBox26, Me.TextBox28, Me.txtTipoNivel, Me.txtTelefone, Me.txtCurso})
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(CType(0.8999999761581421R, Double)))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(27.699800491333008R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(2.5999999046325684R, Double)))
        Me.TextBox4.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox4.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox4.Style.Color = System.Drawing.Color.White
        '
        'TextBox6
        '
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.09999994933605194R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.0999998152256012R, Double)))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(1.0206249952316284R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4000000059604645R, Double)))
        Me.TextBox6.Style.Color = System.Drawing.Color.Navy
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "Nome:"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.09999941289424896R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5999999642372131R, Double)))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(1.4000002145767212R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4000000059604645R, Double)))
        Me.TextBox7.Style.Color = System.Drawing.Color.Navy
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.Value = "Filho de :"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.09999941289424896R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.1000001430511475R, Double)))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(1.6999999284744263R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4000000059604645R, Double)))
        Me.TextBox12.Style.Color = System.Drawing.Color.Navy
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.Value = "Natural de :"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.0802074745297432R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.600000262260437R, Double)))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(3.1195919513702393R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4000000059604645R, Double)))
        Me.TextBox15.Style.Color = System.Drawing.Color.Navy
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.Value = "BI/Cartão do Cidadão :"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.09999941289424896R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(2.0999999046325684R, Double)))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(1.6999999284744263R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4000000059604645R, Double)))
        Me.TextBox16.Style.Color = System.Drawing.Color.Navy
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.Value = "Residente :"
        '
        'txtResidencia
        '
        Me.txtResidencia.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(1.7999999523162842R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(2.0999999046325684R, Double)))
        Me.txtResidencia.Name = "txtResidencia"
        Me.txtResidencia.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(5.999799728393555R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4000000059604645R, Double)))
        Me.txtResidencia.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtResidencia.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtResidencia.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtResidencia.Value = ""
        '
        'txtBICC
        '
        Me.txtBICC.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(3.200000047683716R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.600000262260437R, Double)))
        Me.txtBICC.Name = "txtBICC"
        Me.txtBICC.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(4.599999904632568R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4000000059604645R, Double)))
        Me.txtBICC.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtBICC.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtBICC.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtBICC.Value = ""
        '
        'txtNaturalidade
        '
        Me.txtNaturalidade.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(1.7999999523162842R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.1000001430511475R, Double)))
        Me.txtNaturalidade.Name = "txtNaturalidade"
        Me.txtNaturalidade.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(5.999799728393555R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4000000059604645R, Double)))
        Me.txtNaturalidade.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNaturalidade.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNaturalidade.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNaturalidade.Value = ""
        '
        'txtNomePai
        '
        Me.txtNomePai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(1.4999998807907104R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.6000005006790161R, Double)))
        Me.txtNomePai.Name = "txtNomePai"
        Me.txtNomePai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(6.299800395965576R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4000000059604645R, Double)))
        Me.txtNomePai.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNomePai.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNomePai.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomePai.Value = ""
        '
        'txtNome
        '
        Me.txtNome.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(1.120825171470642R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.0999998152256012R, Double)))
        Me.txtNome.Name = "txtNome"
        Me.txtNome.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(26.47917366027832R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4000000059604645R, Double)))
        Me.txtNome.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNome.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNome.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNome.Value = ""
        '
        'TextBox10
        '
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(7.8000006675720215R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5999994277954102R, Double)))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(1.0000003576278687R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4000003933906555R, Double)))
        Me.TextBox10.Style.Color = System.Drawing.Color.Navy
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.Value = "e de :"
        '
        'txtNomeMae
        '
        Me.txtNomeMae.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(8.800000190734863R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5999994277954102R, Double)))
        Me.txtNomeMae.Name = "txtNomeMae"
        Me.txtNomeMae.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(7.099799156188965R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4000000059604645R, Double)))
        Me.txtNomeMae.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNomeMae.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNomeMae.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeMae.Value = ""
        '
        'TextBox19
        '
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(8.200000762939453R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.100000262260437R, Double)))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(1.960099458694458R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4000000059604645R, Double)))
        Me.TextBox19.Style.Color = System.Drawing.Color.Navy
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.Value = "Concelho de :"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(8.200000762939453R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.600000023841858R, Double)))
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(3.3999993801116943R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4000000059604645R, Double)))
        Me.TextBox20.Style.Color = System.Drawing.Color.Navy
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox20.Value = "Arquivo de Identificação :"
        '
        'txtConcelho
        '
        Me.txtConcelho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(10.160300254821777R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.100000262260437R, Double)))
        Me.txtConcelho.Name = "txtConcelho"
        Me.txtConcelho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(5.739500045776367R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4000000059604645R, Double)))
        Me.txtConcelho.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtConcelho.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtConcelho.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtConcelho.Value = ""
        '
        'txtArquivoIdentificacao
        '
        Me.txtArquivoIdentificacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(11.6043701171875R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.600000023841858R, Double)))
        Me.txtArquivoIdentificacao.Name = "txtArquivoIdentificacao"
        Me.txtArquivoIdentificacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(4.295432090759277R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4000000059604645R, Double)))
        Me.txtArquivoIdentificacao.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtArquivoIdentificacao.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtArquivoIdentificacao.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtArquivoIdentificacao.Value = "TextBox5"
        '
        'txtDataNascimento
        '
        Me.txtDataNascimento.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(9.900001525878906R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(2.1000001430511475R, Double)))
        Me.txtDataNascimento.Name = "txtDataNascimento"
        Me.txtDataNascimento.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(5.999799728393555R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4000000059604645R, Double)))
        Me.txtDataNascimento.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDataNascimento.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtDataNascimento.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDataNascimento.Value = ""
        '
        'TextBox23
        '
        Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(8.200000762939453R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(2.1000001430511475R, Double)))
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(1.6999999284744263R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4000000059604645R, Double)))
        Me.TextBox23.Style.Color = System.Drawing.Color.Navy
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox23.Value = "Nascido a :"
        '
        'TextBox24
        '
        Me.TextBox24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(16.399999618530273R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.6000005006790161R, Double)))
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(1.2000013589859009R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4000000059604645R, Double)))
        Me.TextBox24.Style.Color = System.Drawing.Color.Navy
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox24.Value = "Curso :"
        '
        'TextBox26
        '
        Me.TextBox26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(16.399999618530273R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.1000001430511475R, Double)))
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(1.6999999284744263R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4000000059604645R, Double)))
        Me.TextBox26.Style.Color = System.Drawing.Color.Navy
        Me.TextBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox26.Value = "NÍvel/Tipo :"
        '
        'TextBox28
        '
        Me.TextBox28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(16.399999618530273R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(2.0999999046325684R, Double)))
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(1.6999999284744263R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4000000059604645R, Double)))
        Me.TextBox28.Style.Color = System.Drawing.Color.Navy
        Me.TextBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox28.Value = "Telefone :"
        '
        'txtTipoNivel
        '
        Me.txtTipoNivel.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(18.100196838378906R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.1000001430511475R, Double)))
        Me.txtTipoNivel.Name = "txtTipoNivel"
        Me.txtTipoNivel.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(9.49980354309082R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4000000059604645R, Double)))
        Me.txtTipoNivel.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTipoNivel.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtTipoNivel.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTipoNivel.Value = ""
        '
        'txtTelefone
        '
        Me.txtTelefone.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(18.100196838378906R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(2.0999999046325684R, Double)))
        Me.txtTelefone.Name = "txtTelefone"
        Me.txtTelefone.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(5.999799728393555R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4000000059604645R, Double)))
        Me.txtTelefone.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTelefone.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtTelefone.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTelefone.Value = ""
        '
        'txtCurso
        '
        Me.txtCurso.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(17.600200653076172R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5999994277954102R, Double)))
        Me.txtCurso.Name = "txtCurso"
        Me.txtCurso.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(9.999799728393555R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4000000059604645R, Double)))
        Me.txtCurso.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtCurso.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtCurso.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCurso.Value = ""
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(Relatorios.Alunos.EB137_RegistoBiografico_PROFIJ.Formula)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(CType(2.8999998569488525R, Double))
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel1, Me.Panel2})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        '
        'Panel1
        '
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox5, Me.txtClassificacaoAnual1, Me.txtClassificacaoAnual2, Me.TextBox11, Me.txtClassificacaoAnual3, Me.TextBox14})
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(27.699800491333008R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.49999934434890747R, Double)))
        Me.Panel1.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.Panel1.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(5.800000190734863R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.49999934434890747R, Double)))
        Me.TextBox5.Style.Color = System.Drawing.Color.Navy
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "Classificação Anual do Curso"
        '
        'txtClassificacaoAnual1
        '
        Me.txtClassificacaoAnual1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(5.800000190734863R, Double)), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtClassificacaoAnual1.Name = "txtClassificacaoAnual1"
        Me.txtClassificacaoAnual1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(3.49979829788208R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.49999934434890747R, Double)))
        Me.txtClassificacaoAnual1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtClassificacaoAnual1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtClassificacaoAnual1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtClassificacaoAnual1.Value = ""
        '
        'txtClassificacaoAnual2
        '
        Me.txtClassificacaoAnual2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(15.000198364257812R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.00010012308484874666R, Double)))
        Me.txtClassificacaoAnual2.Name = "txtClassificacaoAnual2"
        Me.txtClassificacaoAnual2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(3.5998003482818604R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4998992085456848R, Double)))
        Me.txtClassificacaoAnual2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtClassificacaoAnual2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtClassificacaoAnual2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtClassificacaoAnual2.Value = ""
        '
        'TextBox11
        '
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(9.300000190734863R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.00010012308484874666R, Double)))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(5.699996471405029R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4998992085456848R, Double)))
        Me.TextBox11.Style.Color = System.Drawing.Color.Navy
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.Value = "Classificação Anual do Curso"
        '
        'txtClassificacaoAnual3
        '
        Me.txtClassificacaoAnual3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(24.2002010345459R, Double)), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtClassificacaoAnual3.Name = "txtClassificacaoAnual3"
        Me.txtClassificacaoAnual3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(3.499799966812134R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.49999934434890747R, Double)))
        Me.txtClassificacaoAnual3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtClassificacaoAnual3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtClassificacaoAnual3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtClassificacaoAnual3.Value = ""
        '
        'TextBox14
        '
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(18.600000381469727R, Double)), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(5.600001335144043R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.49999934434890747R, Double)))
        Me.TextBox14.Style.Color = System.Drawing.Color.Navy
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.Value = "Classificação Anual do Curso"
        '
        'Panel2
        '
        Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox8, Me.txtClassifProvaAvalFinal, Me.TextBox13, Me.txtClassifFinalCurso, Me.TextBox18, Me.txtObservacoes, Me.txtChefeServicosAdmin})
        Me.Panel2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.7000000476837158R, Double)))
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(27.699800491333008R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(2.0006957054138184R, Double)))
        Me.Panel2.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.Panel2.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox8
        '
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.00010012308484874666R, Double)))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(5.5R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.49999934434890747R, Double)))
        Me.TextBox8.Style.Color = System.Drawing.Color.Navy
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Justify
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.Value = "Classificação da Prova de Avaliação Final:"
        '
        'txtClassifProvaAvalFinal
        '
        Me.txtClassifProvaAvalFinal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(5.500200271606445R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.00010012308484874666R, Double)))
        Me.txtClassifProvaAvalFinal.Name = "txtClassifProvaAvalFinal"
        Me.txtClassifProvaAvalFinal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(22.19949722290039R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.49999934434890747R, Double)))
        Me.txtClassifProvaAvalFinal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtClassifProvaAvalFinal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Justify
        Me.txtClassifProvaAvalFinal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtClassifProvaAvalFinal.Value = ""
        '
        'TextBox13
        '
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5002989172935486R, Double)))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(3.799999952316284R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.49999934434890747R, Double)))
        Me.TextBox13.Style.Color = System.Drawing.Color.Navy
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Justify
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.Value = "Classificação Final do Curso:"
        '
        'txtClassifFinalCurso
        '
        Me.txtClassifFinalCurso.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(3.8002007007598877R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5002989172935486R, Double)))
        Me.txtClassifFinalCurso.Name = "txtClassifFinalCurso"
        Me.txtClassifFinalCurso.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(23.89949607849121R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.49999934434890747R, Double)))
        Me.txtClassifFinalCurso.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtClassifFinalCurso.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Justify
        Me.txtClassifFinalCurso.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtClassifFinalCurso.Value = ""
        '
        'TextBox18
        '
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.0004976987838745R, Double)))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.0999999046325684R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.49999934434890747R, Double)))
        Me.TextBox18.Style.Color = System.Drawing.Color.Navy
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Justify
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.Value = "Observações:"
        '
        'txtObservacoes
        '
        Me.txtObservacoes.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.1002004146575928R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.0004976987838745R, Double)))
        Me.txtObservacoes.Name = "txtObservacoes"
        Me.txtObservacoes.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(25.59980010986328R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.49999934434890747R, Double)))
        Me.txtObservacoes.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtObservacoes.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Justify
        Me.txtObservacoes.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtObservacoes.Value = ""
        '
        'txtChefeServicosAdmin
        '
        Me.txtChefeServicosAdmin.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.00020024616969749331R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.5006964206695557R, Double)))
        Me.txtChefeServicosAdmin.Name = "txtChefeServicosAdmin"
        Me.txtChefeServicosAdmin.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(27.69949722290039R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.49999934434890747R, Double)))
        Me.txtChefeServicosAdmin.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtChefeServicosAdmin.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Justify
        Me.txtChefeServicosAdmin.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtChefeServicosAdmin.Value = ""
        '
        'EB137_RegistoBiografico_PROFIJ
        '
        Me.DataSource = Me.ObjectDataSource1
        group1.GroupFooter = Me.GroupFooterSection1
        group1.GroupHeader = Me.GroupHeaderSection1
        group1.Name = "Group1"
        group2.GroupFooter = Me.GroupFooterSection2
        group2.GroupHeader = Me.GroupHeaderSection2
        group2.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.TipoFormacao_1"))
        group2.Name = "Group2"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group1, group2})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.GroupHeaderSection1, Me.GroupFooterSection1, Me.GroupHeaderSection2, Me.GroupFooterSection2, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportHeaderSection1, Me.ReportFooterSection1})
        Me.Name = "RelatorioEB137_RegistoBiografico_PROFIJ"
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Mm(277.0R)
        CType(Me.SubEB1371, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
End Namespace

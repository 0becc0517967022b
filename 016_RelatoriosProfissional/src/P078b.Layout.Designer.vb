Partial Class P078b
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponent()
        Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.pbLogoMinTrabalho = New Telerik.Reporting.PictureBox()
        Me.pbLogoMinEducacao = New Telerik.Reporting.PictureBox()
        Me.pbLogoSoMinTrabalho = New Telerik.Reporting.PictureBox()
        Me.pbLogoSoMinEducacao = New Telerik.Reporting.PictureBox()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.TextBox56 = New Telerik.Reporting.TextBox()
        Me.TextBox57 = New Telerik.Reporting.TextBox()
        Me.TextBox58 = New Telerik.Reporting.TextBox()
        Me.TextBox59 = New Telerik.Reporting.TextBox()
        Me.TextBox60 = New Telerik.Reporting.TextBox()
        Me.TextBox61 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox78 = New Telerik.Reporting.TextBox()
        Me.TextBox84 = New Telerik.Reporting.TextBox()
        Me.TextBox83 = New Telerik.Reporting.TextBox()
        Me.TextBox81 = New Telerik.Reporting.TextBox()
        Me.TextBox88 = New Telerik.Reporting.TextBox()
        Me.TextBox87 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox500 = New Telerik.Reporting.TextBox()
        Me.TextBox501 = New Telerik.Reporting.TextBox()
        Me.TextBox502 = New Telerik.Reporting.TextBox()
        Me.TextBox503 = New Telerik.Reporting.TextBox()
        Me.TextBox504 = New Telerik.Reporting.TextBox()
        Me.TextBox505 = New Telerik.Reporting.TextBox()
        Me.TextBox506 = New Telerik.Reporting.TextBox()
        Me.TextBox507 = New Telerik.Reporting.TextBox()
        Me.TextBox508 = New Telerik.Reporting.TextBox()
        Me.TextBox509 = New Telerik.Reporting.TextBox()
        Me.TextBox510 = New Telerik.Reporting.TextBox()
        Me.TextBox511 = New Telerik.Reporting.TextBox()
        Me.TextBox512 = New Telerik.Reporting.TextBox()
        Me.TextBox513 = New Telerik.Reporting.TextBox()
        Me.TextBox514 = New Telerik.Reporting.TextBox()
        Me.TextBox515 = New Telerik.Reporting.TextBox()
        Me.TextBox516 = New Telerik.Reporting.TextBox()
        Me.TextBox517 = New Telerik.Reporting.TextBox()
        Me.TextBox518 = New Telerik.Reporting.TextBox()
        Me.TextBox519 = New Telerik.Reporting.TextBox()
        Me.TextBox520 = New Telerik.Reporting.TextBox()
        Me.TextBox521 = New Telerik.Reporting.TextBox()
        Me.TextBox522 = New Telerik.Reporting.TextBox()
        Me.TextBox523 = New Telerik.Reporting.TextBox()
        Me.TextBox524 = New Telerik.Reporting.TextBox()
        Me.TextBox525 = New Telerik.Reporting.TextBox()
        Me.TextBox526 = New Telerik.Reporting.TextBox()
        Me.TextBox527 = New Telerik.Reporting.TextBox()
        Me.TextBox528 = New Telerik.Reporting.TextBox()
        Me.TextBox529 = New Telerik.Reporting.TextBox()
        Me.TextBox530 = New Telerik.Reporting.TextBox()
        Me.TextBox531 = New Telerik.Reporting.TextBox()
        Me.TextBox532 = New Telerik.Reporting.TextBox()
        Me.Panel6 = New Telerik.Reporting.Panel()
        Me.TextBox533 = New Telerik.Reporting.TextBox()
        Me.TextBox534 = New Telerik.Reporting.TextBox()
        Me.TextBox535 = New Telerik.Reporting.TextBox()
        Me.Panel7 = New Telerik.Reporting.Panel()
        Me.TextBox536 = New Telerik.Reporting.TextBox()
        Me.TextBox537 = New Telerik.Reporting.TextBox()
        Me.TextBox538 = New Telerik.Reporting.TextBox()
        Me.TextBox539 = New Telerik.Reporting.TextBox()
        Me.Panel9 = New Telerik.Reporting.Panel()
        Me.Panel8 = New Telerik.Reporting.Panel()
        Me.Panel5 = New Telerik.Reporting.Panel()
        Me.TextBox540 = New Telerik.Reporting.TextBox()
        Me.TextBox541 = New Telerik.Reporting.TextBox()
        Me.TextBox542 = New Telerik.Reporting.TextBox()
        Me.TextBox543 = New Telerik.Reporting.TextBox()
        Me.TextBox544 = New Telerik.Reporting.TextBox()
        Me.TextBox545 = New Telerik.Reporting.TextBox()
        Me.TextBox546 = New Telerik.Reporting.TextBox()
        Me.TextBox547 = New Telerik.Reporting.TextBox()
        Me.TextBox548 = New Telerik.Reporting.TextBox()
        Me.TextBox549 = New Telerik.Reporting.TextBox()
        Me.TextBox550 = New Telerik.Reporting.TextBox()
        Me.TextBox551 = New Telerik.Reporting.TextBox()
        Me.TextBox552 = New Telerik.Reporting.TextBox()
        Me.TextBox553 = New Telerik.Reporting.TextBox()
        Me.TextBox554 = New Telerik.Reporting.TextBox()
        Me.TextBox555 = New Telerik.Reporting.TextBox()
        Me.Panel10 = New Telerik.Reporting.Panel()
        Me.TextBox556 = New Telerik.Reporting.TextBox()
        Me.Panel2 = New Telerik.Reporting.Panel()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pbLogoRodape = New Telerik.Reporting.PictureBox()
        Me.txtEscolaLicenciada = New Telerik.Reporting.TextBox()
        Me.txtEmpresa = New Telerik.Reporting.TextBox()
        Me.txtNomeMod = New Telerik.Reporting.TextBox()
        Me.PageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(1.7R))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.2R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(1.7R))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoMinTrabalho
        '
        Me.pbLogoMinTrabalho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pbLogoMinTrabalho.Name = "pbLogoMinTrabalho"
        Me.pbLogoMinTrabalho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.pbLogoMinTrabalho.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoMinEducacao
        '
        Me.pbLogoMinEducacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pbLogoMinEducacao.Name = "pbLogoMinEducacao"
        Me.pbLogoMinEducacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.pbLogoMinEducacao.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoSoMinTrabalho
        '
        Me.pbLogoSoMinTrabalho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pbLogoSoMinTrabalho.Name = "pbLogoSoMinTrabalho"
        Me.pbLogoSoMinTrabalho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.pbLogoSoMinTrabalho.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoSoMinEducacao
        '
        Me.pbLogoSoMinEducacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pbLogoSoMinEducacao.Name = "pbLogoSoMinEducacao"
        Me.pbLogoSoMinEducacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.pbLogoSoMinEducacao.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.8R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEscola.Value = ""
        '
        'TextBox56
        '
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox56.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox56.Style.Font.Bold = True
        Me.TextBox56.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox56.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox56.Value = "Módulo"
        '
        'TextBox57
        '
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox57.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox57.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox57.Value = "= Fields.NumModulo_Disc1"
        '
        'TextBox58
        '
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox58.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox58.Style.Font.Bold = True
        Me.TextBox58.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox58.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox58.Value = "Class."
        '
        'TextBox59
        '
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox59.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox59.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox59.Value = "= GetValue(Fields.ClassificacaoModulo_Disc1)"
        '
        'TextBox60
        '
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.15R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox60.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox60.Style.Font.Bold = True
        Me.TextBox60.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox60.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox60.Value = "Data"
        '
        'TextBox61
        '
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.15R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox61.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox61.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox61.Value = "= Fields.DataModulo_Disc1"
        '
        'TextBox7
        '
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox7.Style.Font.Bold = True
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.Value = "Módulo"
        '
        'TextBox78
        '
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox78.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox78.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox78.Value = "= Fields.NumModulo_Disc2"
        '
        'TextBox84
        '
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox84.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox84.Style.Font.Bold = True
        Me.TextBox84.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox84.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox84.Value = "Class."
        '
        'TextBox83
        '
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox83.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox83.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox83.Value = "= GetValue(Fields.ClassificacaoModulo_Disc2)"
        '
        'TextBox81
        '
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.15R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox81.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox81.Style.Font.Bold = True
        Me.TextBox81.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox81.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox81.Value = "Data"
        '
        'TextBox88
        '
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.15R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox88.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox88.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox88.Value = "= Fields.DataModulo_Disc2"
        '
        'TextBox87
        '
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox87.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox87.Style.Font.Bold = True
        Me.TextBox87.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox87.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox87.Value = "Módulo"
        '
        'TextBox3
        '
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "= Fields.NumModulo_Disc3"
        '
        'TextBox5
        '
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox5.Style.Font.Bold = True
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "Class."
        '
        'TextBox500
        '
        Me.TextBox500.Name = "TextBox500"
        Me.TextBox500.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox500.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox500.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox500.Value = "= GetValue(Fields.ClassificacaoModulo_Disc3)"
        '
        'TextBox501
        '
        Me.TextBox501.Name = "TextBox501"
        Me.TextBox501.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.15R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox501.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox501.Style.Font.Bold = True
        Me.TextBox501.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox501.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox501.Value = "Data"
        '
        'TextBox502
        '
        Me.TextBox502.Name = "TextBox502"
        Me.TextBox502.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.15R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox502.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox502.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox502.Value = "= Fields.DataModulo_Disc3"
        '
        'TextBox503
        '
        Me.TextBox503.Name = "TextBox503"
        Me.TextBox503.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox503.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox503.Style.Font.Bold = True
        Me.TextBox503.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox503.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox503.Value = "Módulo"
        '
        'TextBox504
        '
        Me.TextBox504.Name = "TextBox504"
        Me.TextBox504.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox504.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox504.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox504.Value = "= Fields.NumModulo_Disc4"
        '
        'TextBox505
        '
        Me.TextBox505.Name = "TextBox505"
        Me.TextBox505.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox505.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox505.Style.Font.Bold = True
        Me.TextBox505.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox505.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox505.Value = "Class."
        '
        'TextBox506
        '
        Me.TextBox506.Name = "TextBox506"
        Me.TextBox506.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox506.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox506.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox506.Value = "= GetValue(Fields.ClassificacaoModulo_Disc4)"
        '
        'TextBox507
        '
        Me.TextBox507.Name = "TextBox507"
        Me.TextBox507.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.15R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox507.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox507.Style.Font.Bold = True
        Me.TextBox507.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox507.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox507.Value = "Data"
        '
        'TextBox508
        '
        Me.TextBox508.Name = "TextBox508"
        Me.TextBox508.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.15R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox508.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox508.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox508.Value = "= Fields.DataModulo_Disc4"
        '
        'TextBox509
        '
        Me.TextBox509.Name = "TextBox509"
        Me.TextBox509.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox509.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox509.Style.Font.Bold = True
        Me.TextBox509.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox509.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox509.Value = "Módulo"
        '
        'TextBox510
        '
        Me.TextBox510.Name = "TextBox510"
        Me.TextBox510.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox510.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox510.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox510.Value = "= Fields.NumModulo_Disc5"
        '
        'TextBox511
        '
        Me.TextBox511.Name = "TextBox511"
        Me.TextBox511.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox511.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox511.Style.Font.Bold = True
        Me.TextBox511.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox511.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox511.Value = "Class."
        '
        'TextBox512
        '
        Me.TextBox512.Name = "TextBox512"
        Me.TextBox512.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox512.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox512.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox512.Value = "= GetValue(Fields.ClassificacaoModulo_Disc5)"
        '
        'TextBox513
        '
        Me.TextBox513.Name = "TextBox513"
        Me.TextBox513.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.15R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox513.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox513.Style.Font.Bold = True
        Me.TextBox513.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox513.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox513.Value = "Data"
        '
        'TextBox514
        '
        Me.TextBox514.Name = "TextBox514"
        Me.TextBox514.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.15R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox514.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox514.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox514.Value = "= Fields.DataModulo_Disc5"
        '
        'TextBox515
        '
        Me.TextBox515.Name = "TextBox515"
        Me.TextBox515.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox515.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox515.Style.Font.Bold = True
        Me.TextBox515.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox515.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox515.Value = "Módulo"
        '
        'TextBox516
        '
        Me.TextBox516.Name = "TextBox516"
        Me.TextBox516.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox516.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox516.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox516.Value = "= Fields.NumModulo_Disc6"
        '
        'TextBox517
        '
        Me.TextBox517.Name = "TextBox517"
        Me.TextBox517.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox517.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox517.Style.Font.Bold = True
        Me.TextBox517.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox517.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox517.Value = "Class."
        '
        'TextBox518
        '
        Me.TextBox518.Name = "TextBox518"
        Me.TextBox518.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox518.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox518.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox518.Value = "= GetValue(Fields.ClassificacaoModulo_Disc6)"
        '
        'TextBox519
        '
        Me.TextBox519.Name = "TextBox519"
        Me.TextBox519.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.15R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox519.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox519.Style.Font.Bold = True
        Me.TextBox519.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox519.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox519.Value = "Data"
        '
        'TextBox520
        '
        Me.TextBox520.Name = "TextBox520"
        Me.TextBox520.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.15R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox520.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox520.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox520.Value = "= Fields.DataModulo_Disc6"
        '
        'Table1
        '
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.RegistosIndividuaisPercursoEscolar"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.2R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.15R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.2R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.15R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.2R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.15R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.2R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.15R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.2R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.15R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.2R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.15R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox57)
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox59)
        Me.Table1.Body.SetCellContent(0, 2, Me.TextBox61)
        Me.Table1.Body.SetCellContent(0, 3, Me.TextBox78)
        Me.Table1.Body.SetCellContent(0, 4, Me.TextBox83)
        Me.Table1.Body.SetCellContent(0, 5, Me.TextBox88)
        Me.Table1.Body.SetCellContent(0, 6, Me.TextBox3)
        Me.Table1.Body.SetCellContent(0, 7, Me.TextBox500)
        Me.Table1.Body.SetCellContent(0, 8, Me.TextBox502)
        Me.Table1.Body.SetCellContent(0, 9, Me.TextBox504)
        Me.Table1.Body.SetCellContent(0, 10, Me.TextBox506)
        Me.Table1.Body.SetCellContent(0, 11, Me.TextBox508)
        Me.Table1.Body.SetCellContent(0, 12, Me.TextBox510)
        Me.Table1.Body.SetCellContent(0, 13, Me.TextBox512)
        Me.Table1.Body.SetCellContent(0, 14, Me.TextBox514)
        Me.Table1.Body.SetCellContent(0, 15, Me.TextBox516)
        Me.Table1.Body.SetCellContent(0, 16, Me.TextBox518)
        Me.Table1.Body.SetCellContent(0, 17, Me.TextBox520)
        tableGroup1.Name = "group1"
        tableGroup1.ReportItem = Me.TextBox56
        Me.Table1.ColumnGroups.Add(tableGroup1)
        tableGroup2.Name = "group2"
        tableGroup2.ReportItem = Me.TextBox58
        Me.Table1.ColumnGroups.Add(tableGroup2)
        tableGroup3.Name = "group3"
        tableGroup3.ReportItem = Me.TextBox60
        Me.Table1.ColumnGroups.Add(tableGroup3)
        tableGroup4.Name = "group4"
        tableGroup4.ReportItem = Me.TextBox7
        Me.Table1.ColumnGroups.Add(tableGroup4)
        tableGroup5.Name = "group5"
        tableGroup5.ReportItem = Me.TextBox84
        Me.Table1.ColumnGroups.Add(tableGroup5)
        tableGroup6.Name = "group6"
        tableGroup6.ReportItem = Me.TextBox81
        Me.Table1.ColumnGroups.Add(tableGroup6)
        tableGroup7.Name = "group7"
        tableGroup7.ReportItem = Me.TextBox87
        Me.Table1.ColumnGroups.Add(tableGroup7)
        tableGroup8.Name = "group8"
        tableGroup8.ReportItem = Me.TextBox5
        Me.Table1.ColumnGroups.Add(tableGroup8)
        tableGroup9.Name = "group9"
        tableGroup9.ReportItem = Me.TextBox501
        Me.Table1.ColumnGroups.Add(tableGroup9)
        tableGroup10.Name = "group10"
        tableGroup10.ReportItem = Me.TextBox503
        Me.Table1.ColumnGroups.Add(tableGroup10)
        tableGroup11.Name = "group11"
        tableGroup11.ReportItem = Me.TextBox505
        Me.Table1.ColumnGroups.Add(tableGroup11)
        tableGroup12.Name = "group12"
        tableGroup12.ReportItem = Me.TextBox507
        Me.Table1.ColumnGroups.Add(tableGroup12)
        tableGroup13.Name = "group13"
        tableGroup13.ReportItem = Me.TextBox509
        Me.Table1.ColumnGroups.Add(tableGroup13)
        tableGroup14.Name = "group14"
        tableGroup14.ReportItem = Me.TextBox511
        Me.Table1.ColumnGroups.Add(tableGroup14)
        tableGroup15.Name = "group15"
        tableGroup15.ReportItem = Me.TextBox513
        Me.Table1.ColumnGroups.Add(tableGroup15)
        tableGroup16.Name = "group16"
        tableGroup16.ReportItem = Me.TextBox515
        Me.Table1.ColumnGroups.Add(tableGroup16)
        tableGroup17.Name = "group17"
        tableGroup17.ReportItem = Me.TextBox517
        Me.Table1.ColumnGroups.Add(tableGroup17)
        tableGroup18.Name = "group18"
        tableGroup18.ReportItem = Me.TextBox519
        Me.Table1.ColumnGroups.Add(tableGroup18)
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox56, Me.TextBox58, Me.TextBox60, Me.TextBox7, Me.TextBox84, Me.TextBox81, Me.TextBox87, Me.TextBox5, Me.TextBox501, Me.TextBox503, Me.TextBox505, Me.TextBox507, Me.TextBox509, Me.TextBox511, Me.TextBox513, Me.TextBox515, Me.TextBox517, Me.TextBox519, Me.TextBox57, Me.TextBox59, Me.TextBox61, Me.TextBox78, Me.TextBox83, Me.TextBox88, Me.TextBox3, Me.TextBox500, Me.TextBox502, Me.TextBox504, Me.TextBox506, Me.TextBox508, Me.TextBox510, Me.TextBox512, Me.TextBox514, Me.TextBox516, Me.TextBox518, Me.TextBox520})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table1.Name = "Table1"
        tableGroup19.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        tableGroup19.Name = "detailTableGroup"
        Me.Table1.RowGroups.Add(tableGroup19)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.9R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        '
        'TextBox521
        '
        Me.TextBox521.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox521.Name = "TextBox521"
        Me.TextBox521.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.TextBox521.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox521.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox521.Value = "= Fields.Disciplina7"
        '
        'TextBox522
        '
        Me.TextBox522.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox522.Name = "TextBox522"
        Me.TextBox522.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.TextBox522.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox522.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox522.Value = "= Fields.NF_Disc7"
        '
        'TextBox523
        '
        Me.TextBox523.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox523.Name = "TextBox523"
        Me.TextBox523.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.TextBox523.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox523.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox523.Value = "= Fields.Disciplina8"
        '
        'TextBox524
        '
        Me.TextBox524.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox524.Name = "TextBox524"
        Me.TextBox524.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.TextBox524.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox524.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox524.Value = "= Fields.NF_Disc8"
        '
        'TextBox525
        '
        Me.TextBox525.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.TextBox525.Name = "TextBox525"
        Me.TextBox525.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.TextBox525.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox525.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox525.Value = "= Fields.Disciplina9"
        '
        'TextBox526
        '
        Me.TextBox526.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.TextBox526.Name = "TextBox526"
        Me.TextBox526.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.TextBox526.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox526.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox526.Value = "= Fields.NF_Disc9"
        '
        'TextBox527
        '
        Me.TextBox527.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.TextBox527.Name = "TextBox527"
        Me.TextBox527.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.TextBox527.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox527.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox527.Value = "= Fields.Disciplina10"
        '
        'TextBox528
        '
        Me.TextBox528.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.TextBox528.Name = "TextBox528"
        Me.TextBox528.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.TextBox528.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox528.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox528.Value = "= Fields.NF_Disc10"
        '
        'TextBox529
        '
        Me.TextBox529.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        Me.TextBox529.Name = "TextBox529"
        Me.TextBox529.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.TextBox529.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox529.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox529.Value = "= Fields.Disciplina11"
        '
        'TextBox530
        '
        Me.TextBox530.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        Me.TextBox530.Name = "TextBox530"
        Me.TextBox530.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.TextBox530.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox530.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox530.Value = "= Fields.NF_Disc11"
        '
        'TextBox531
        '
        Me.TextBox531.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.5R))
        Me.TextBox531.Name = "TextBox531"
        Me.TextBox531.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.TextBox531.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox531.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox531.Value = "= Fields.Disciplina12"
        '
        'TextBox532
        '
        Me.TextBox532.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(2.5R))
        Me.TextBox532.Name = "TextBox532"
        Me.TextBox532.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.TextBox532.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox532.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox532.Value = "= Fields.NF_Disc12"
        '
        'Panel6
        '
        Me.Panel6.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox521, Me.TextBox522, Me.TextBox523, Me.TextBox524, Me.TextBox525, Me.TextBox526, Me.TextBox527, Me.TextBox528, Me.TextBox529, Me.TextBox530, Me.TextBox531, Me.TextBox532})
        Me.Panel6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(3.0R))
        '
        'TextBox533
        '
        Me.TextBox533.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox533.Name = "TextBox533"
        Me.TextBox533.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.5R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.TextBox533.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox533.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox533.Value = "Prova de Aptidão Profissional:"
        '
        'TextBox534
        '
        Me.TextBox534.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox534.Name = "TextBox534"
        Me.TextBox534.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.TextBox534.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox534.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox534.Value = "{Fields.NotaPAP}  {Fields.ValoresNotaPAP}"
        '
        'TextBox535
        '
        Me.TextBox535.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox535.Name = "TextBox535"
        Me.TextBox535.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.TextBox535.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox535.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox535.Value = "= Fields.NomePAP"
        '
        'Panel7
        '
        Me.Panel7.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox533, Me.TextBox534, Me.TextBox535})
        Me.Panel7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        '
        'TextBox536
        '
        Me.TextBox536.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox536.Name = "TextBox536"
        Me.TextBox536.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.5R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.TextBox536.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox536.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox536.Value = "Formação em Contexto de Trabalho:"
        '
        'TextBox537
        '
        Me.TextBox537.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox537.Name = "TextBox537"
        Me.TextBox537.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.TextBox537.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox537.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox537.Value = "{Fields.NotaFCT}  {Fields.ValoresNotaFCT}"
        '
        'TextBox538
        '
        Me.TextBox538.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox538.Name = "TextBox538"
        Me.TextBox538.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.TextBox538.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox538.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox538.Value = "Horas:"
        '
        'TextBox539
        '
        Me.TextBox539.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox539.Name = "TextBox539"
        Me.TextBox539.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.5R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.TextBox539.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox539.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox539.Value = "{Fields.HorasFCT} {Fields.h_horasFCT}"
        '
        'Panel9
        '
        Me.Panel9.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox536, Me.TextBox537, Me.TextBox538, Me.TextBox539})
        Me.Panel9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        '
        'Panel8
        '
        Me.Panel8.Items.AddRange(New Telerik.Reporting.ReportItemBase() {})
        Me.Panel8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        '
        'Panel5
        '
        Me.Panel5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel6, Me.Panel7, Me.Panel9, Me.Panel8})
        Me.Panel5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.5R))
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(5.0R))
        '
        'TextBox540
        '
        Me.TextBox540.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox540.Name = "TextBox540"
        Me.TextBox540.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.5R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.TextBox540.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox540.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox540.Value = "Classificação final do curso:"
        '
        'TextBox541
        '
        Me.TextBox541.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox541.Name = "TextBox541"
        Me.TextBox541.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.5R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.TextBox541.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox541.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox541.Value = "{Fields.NotaFinalCurso}  {Fields.ValoresNotaFinalCurso}"
        '
        'TextBox542
        '
        Me.TextBox542.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox542.Name = "TextBox542"
        Me.TextBox542.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.5R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.TextBox542.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox542.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox542.Value = "Data de conclusão:"
        '
        'TextBox543
        '
        Me.TextBox543.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox543.Name = "TextBox543"
        Me.TextBox543.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.5R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.TextBox543.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox543.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox543.Value = "= Fields.DataConclusaoCurso"
        '
        'TextBox544
        '
        Me.TextBox544.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.TextBox544.Name = "TextBox544"
        Me.TextBox544.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.5R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.TextBox544.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox544.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox544.Value = "Data do diploma:"
        '
        'TextBox545
        '
        Me.TextBox545.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.5R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.TextBox545.Name = "TextBox545"
        Me.TextBox545.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.5R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.TextBox545.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox545.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox545.Value = "= Fields.DataDiploma"
        '
        'TextBox546
        '
        Me.TextBox546.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.TextBox546.Name = "TextBox546"
        Me.TextBox546.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.5R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.TextBox546.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox546.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox546.Value = "Transferência:"
        '
        'TextBox547
        '
        Me.TextBox547.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.5R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.TextBox547.Name = "TextBox547"
        Me.TextBox547.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.5R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.TextBox547.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox547.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox547.Value = "{Fields.DataTransferencia} {Fields.EscolaTransferencia}"
        '
        'TextBox548
        '
        Me.TextBox548.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        Me.TextBox548.Name = "TextBox548"
        Me.TextBox548.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.5R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.TextBox548.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox548.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox548.Value = "Matrícula:"
        '
        'TextBox549
        '
        Me.TextBox549.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.5R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        Me.TextBox549.Name = "TextBox549"
        Me.TextBox549.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.5R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.TextBox549.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox549.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox549.Value = "= Fields.DataMatricula"
        '
        'TextBox550
        '
        Me.TextBox550.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.5R))
        Me.TextBox550.Name = "TextBox550"
        Me.TextBox550.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.5R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.TextBox550.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox550.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox550.Value = "Renovações:"
        '
        'TextBox551
        '
        Me.TextBox551.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.5R), Telerik.Reporting.Drawing.Unit.Cm(2.5R))
        Me.TextBox551.Name = "TextBox551"
        Me.TextBox551.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.5R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.TextBox551.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox551.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox551.Value = "{Fields.DataRenovacaoMatr1} {Fields.DataRenovacaoMatr2}"
        '
        'TextBox552
        '
        Me.TextBox552.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.0R))
        Me.TextBox552.Name = "TextBox552"
        Me.TextBox552.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.5R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.TextBox552.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox552.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox552.Value = "Observações:"
        '
        'TextBox553
        '
        Me.TextBox553.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.5R), Telerik.Reporting.Drawing.Unit.Cm(3.0R))
        Me.TextBox553.Name = "TextBox553"
        Me.TextBox553.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.5R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.TextBox553.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox553.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox553.Value = "= Fields.Observacoes"
        '
        'TextBox554
        '
        Me.TextBox554.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.5R))
        Me.TextBox554.Name = "TextBox554"
        Me.TextBox554.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.5R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.TextBox554.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox554.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox554.Value = ""
        '
        'TextBox555
        '
        Me.TextBox555.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.5R), Telerik.Reporting.Drawing.Unit.Cm(3.5R))
        Me.TextBox555.Name = "TextBox555"
        Me.TextBox555.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.5R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.TextBox555.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox555.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox555.Value = "= Fields.CargoDireccao"
        '
        'Panel10
        '
        Me.Panel10.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox540, Me.TextBox541, Me.TextBox542, Me.TextBox543, Me.TextBox544, Me.TextBox545, Me.TextBox546, Me.TextBox547, Me.TextBox548, Me.TextBox549, Me.TextBox550, Me.TextBox551, Me.TextBox552, Me.TextBox553, Me.TextBox554, Me.TextBox555})
        Me.Panel10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(9.0R))
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(4.0R))
        '
        'TextBox556
        '
        Me.TextBox556.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox556.Name = "TextBox556"
        Me.TextBox556.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.TextBox556.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox556.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox556.Value = "= Fields.IDRelatorio"
        '
        'Panel2
        '
        Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox556})
        Me.Panel2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(13.2R))
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(14.0R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1, Me.Panel5, Me.Panel10, Me.Panel2})
        Me.detail.Name = "detail"
        '
        'pbLogoRodape
        '
        Me.pbLogoRodape.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.pbLogoRodape.Name = "pbLogoRodape"
        Me.pbLogoRodape.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.pbLogoRodape.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'txtEscolaLicenciada
        '
        Me.txtEscolaLicenciada.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.1R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtEscolaLicenciada.Name = "txtEscolaLicenciada"
        Me.txtEscolaLicenciada.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtEscolaLicenciada.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtEscolaLicenciada.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEscolaLicenciada.Value = ""
        '
        'txtEmpresa
        '
        Me.txtEmpresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.2R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtEmpresa.Name = "txtEmpresa"
        Me.txtEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtEmpresa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtEmpresa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEmpresa.Value = ""
        '
        'txtNomeMod
        '
        Me.txtNomeMod.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.299999999999999R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtNomeMod.Name = "txtNomeMod"
        Me.txtNomeMod.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtNomeMod.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNomeMod.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeMod.Value = ""
        '
        'PageFooterSection1
        '
        Me.PageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.6R)
        Me.PageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pbLogoRodape, Me.txtEscolaLicenciada, Me.txtEmpresa, Me.txtNomeMod})
        Me.PageFooterSection1.Name = "PageFooterSection1"
        '
        'P078b
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail, Me.PageFooterSection1})
        Me.Name = "P078b"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

    Friend WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Friend WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Friend WithEvents pbLogoMinTrabalho As Telerik.Reporting.PictureBox
    Friend WithEvents pbLogoMinEducacao As Telerik.Reporting.PictureBox
    Friend WithEvents pbLogoSoMinTrabalho As Telerik.Reporting.PictureBox
    Friend WithEvents pbLogoSoMinEducacao As Telerik.Reporting.PictureBox
    Friend WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Friend WithEvents Table1 As Telerik.Reporting.Table
    Friend WithEvents TextBox500 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox501 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox502 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox503 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox504 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox505 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox506 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox507 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox508 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox509 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox510 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox511 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox512 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox513 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox514 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox515 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox516 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox517 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox518 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox519 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox520 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox521 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox522 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox523 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox524 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox525 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox526 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox527 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox528 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox529 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox530 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox531 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox532 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox533 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox534 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox535 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox536 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox537 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox538 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox539 As Telerik.Reporting.TextBox
    Friend WithEvents Panel5 As Telerik.Reporting.Panel
    Friend WithEvents TextBox540 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox541 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox542 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox543 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox544 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox545 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox546 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox547 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox548 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox549 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox550 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox551 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox552 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox553 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox554 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox555 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox556 As Telerik.Reporting.TextBox
    Friend WithEvents detail As Telerik.Reporting.DetailSection
End Class

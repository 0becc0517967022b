Imports System.Drawing
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos.EB184
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart19()
        Me.TextBox431.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox431.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox431.Style.Color = System.Drawing.Color.White
        Me.TextBox431.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox431.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox431.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox431.Value = "CE"
        '
        'TextBox432
        '
        Me.TextBox432.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.0009021759033203R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox432.Name = "TextBox432"
        Me.TextBox432.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox432.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox432.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox432.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox432.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox432.Style.Color = System.Drawing.Color.White
        Me.TextBox432.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox432.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox432.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox432.Value = "CI"
        '
        'TextBox433
        '
        Me.TextBox433.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5011024475097656R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox433.Name = "TextBox433"
        Me.TextBox433.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox433.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox433.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox433.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox433.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox433.Style.Color = System.Drawing.Color.White
        Me.TextBox433.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox433.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox433.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox433.Value = "FT"
        '
        'TextBox434
        '
        Me.TextBox434.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.001302480697632R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox434.Name = "TextBox434"
        Me.TextBox434.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5R), Telerik.Reporting.Drawing.Unit.Cm(0.5421955585479736R))
        Me.TextBox434.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox434.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox434.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox434.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox434.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox434.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox434.Style.Color = System.Drawing.Color.White
        Me.TextBox434.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox434.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox434.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox434.Value = "FI"
        '
        'Panel44
        '
        Me.Panel44.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox435, Me.TextBox436, Me.TextBox437, Me.TextBox438, Me.TextBox439, Me.TextBox440})
        Me.Panel44.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0017037073848769069R), Telerik.Reporting.Drawing.Unit.Cm(0.00030036925454623997R))
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.499699115753174R), Telerik.Reporting.Drawing.Unit.Cm(1.19979989528656R))
        Me.Panel44.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Panel44.Style.BorderColor.Default = System.Drawing.Color.White
        Me.Panel44.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel44.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.Panel44.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.4000000059604645R)
        Me.Panel44.StyleName = ""
        '
        'TextBox435
        '
        Me.TextBox435.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4515352249145508R), Telerik.Reporting.Drawing.Unit.Cm(0.5998002290725708R))
        Me.TextBox435.Name = "TextBox435"
        Me.TextBox435.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0491664409637451R), Telerik.Reporting.Drawing.Unit.Cm(0.5998998284339905R))
        Me.TextBox435.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox435.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox435.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox435.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox435.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox435.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox435.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox435.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox435.Style.Color = System.Drawing.Color.White
        Me.TextBox435.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox435.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox435.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox435.Value = ",Turma"
        '
        'TextBox436
        '
        Me.TextBox436.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.5998002290725708R))
        Me.TextBox436.Name = "TextBox436"
        Me.TextBox436.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000002026557922R), Telerik.Reporting.Drawing.Unit.Cm(0.5998998284339905R))
        Me.TextBox436.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox436.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox436.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox436.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox436.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox436.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox436.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox436.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox436.Style.Color = System.Drawing.Color.White
        Me.TextBox436.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox436.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox436.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox436.Value = "Ano"
        '
        'TextBox437
        '
        Me.TextBox437.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.6003003120422363R), Telerik.Reporting.Drawing.Unit.Cm(0.6797975301742554R))
        Me.TextBox437.Name = "TextBox437"
        Me.TextBox437.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7490296363830566R), Telerik.Reporting.Drawing.Unit.Cm(0.40000036358833313R))
        Me.TextBox437.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox437.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox437.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox437.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox437.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox437.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox437.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox437.Style.Color = System.Drawing.Color.White
        Me.TextBox437.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox437.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox437.Value = " "
        '
        'TextBox438
        '
        Me.TextBox438.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.500901937484741R), Telerik.Reporting.Drawing.Unit.Cm(0.6797972321510315R))
        Me.TextBox438.Name = "TextBox438"
        Me.TextBox438.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7973931431770325R), Telerik.Reporting.Drawing.Unit.Cm(0.40000036358833313R))
        Me.TextBox438.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox438.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox438.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox438.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox438.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox438.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox438.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox438.Style.Color = System.Drawing.Color.White
        Me.TextBox438.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox438.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox438.Value = " "
        '
        'TextBox439
        '
        Me.TextBox439.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0015809758333489299R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox439.Name = "TextBox439"
        Me.TextBox439.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4987200498580933R), Telerik.Reporting.Drawing.Unit.Cm(0.5995001196861267R))
        Me.TextBox439.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox439.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox439.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox439.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox439.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox439.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox439.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox439.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox439.Style.Color = System.Drawing.Color.White
        Me.TextBox439.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox439.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox439.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox439.Value = "Ano Escolar "
        '
        'TextBox440
        '
        Me.TextBox440.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.500501036643982R), Telerik.Reporting.Drawing.Unit.Cm(0.09984990209341049R))
        Me.TextBox440.Name = "TextBox440"
        Me.TextBox440.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7977938652038574R), Telerik.Reporting.Drawing.Unit.Cm(0.39999982714653015R))
        Me.TextBox440.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox440.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox440.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox440.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox440.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox440.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox440.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox440.Style.Color = System.Drawing.Color.White
        Me.TextBox440.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox440.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox440.Value = " "
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.425694465637207R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pbLogoEsquerda, Me.pbLogoDireita, Me.pbLogoCentral, Me.txtNomeEscola, Me.Shape1, Me.Shape2})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3968749940395355R), Telerik.Reporting.Drawing.Unit.Cm(2.5232631983840292E-08R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.763749122619629R), Telerik.Reporting.Drawing.Unit.Cm(2.5232631983840292E-08R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoCentral
        '
        Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.598958015441895R), Telerik.Reporting.Drawing.Unit.Cm(2.5232631983840292E-08R))
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Left Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.587499976158142R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999797821044922R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEscola.Value = ""
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.0902082920074463R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape1.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Shape1.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape1.Style.Color = System.Drawing.Color.Navy
        Me.Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.2224998474121094R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.Shape2.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape2.Style.Color = System.Drawing.Color.Silver
        Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1R)
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.detail.Name = "detail"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.4893760681152344R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtIDRelatorio, Me.txtTelfEscola, Me.txtFaxEscola, Me.txtEmailEscola, Me.txtMoradaEscola, Me.TextBox66})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'txtIDRelatorio
        '
        Me.txtIDRelatorio.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtIDRelatorio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(-6.833837939979048E-09R))
        Me.txtIDRelatorio.Name = "txtIDRelatorio"
        Me.txtIDRelatorio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9950079917907715R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtIDRelatorio.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtIDRelatorio.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtIDRelatorio.Style.Color = System.Drawing.Color.Gray
        Me.txtIDRelatorio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtIDRelatorio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtIDRelatorio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtIDRelatorio.Value = "= Fields.IDRelatorio"
        '
        'txtTelfEscola
        '
        Me.txtTelfEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtTelfEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.001874923706055R), Telerik.Reporting.Drawing.Unit.Cm(-6.833837939979048E-09R))
        Me.txtTelfEscola.Name = "txtTelfEscola"
        Me.txtTelfEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.996683120727539R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtTelfEscola.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTelfEscola.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtTelfEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtTelfEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtTelfEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTelfEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTelfEscola.Value = ""
        '
        'txtFaxEscola
        '
        Me.txtFaxEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtFaxEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.001874923706055R), Telerik.Reporting.Drawing.Unit.Cm(0.4762499928474426R))
        Me.txtFaxEscola.Name = "txtFaxEscola"
        Me.txtFaxEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.99666690826416R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtFaxEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtFaxEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtFaxEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFaxEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFaxEscola.Value = ""
        '
        'txtEmailEscola
        '
        Me.txtEmailEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtEmailEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.498541831970215R), Telerik.Reporting.Drawing.Unit.Cm(1.0318747758865356R))
        Me.txtEmailEscola.Name = "txtEmailEscola"
        Me.txtEmailEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.495026588439941R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtEmailEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtEmailEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtEmailEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtEmailEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEmailEscola.Value = ""
        '
        'txtMoradaEscola
        '
        Me.txtMoradaEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtMoradaEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.995208263397217R), Telerik.Reporting.Drawing.Unit.Cm(-6.833837939979048E-09R))
        Me.txtMoradaEscola.Name = "txtMoradaEscola"
        Me.txtMoradaEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11R), Telerik.Reporting.Drawing.Unit.Cm(0.9027083516120911R))
        Me.txtMoradaEscola.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMoradaEscola.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtMoradaEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtMoradaEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtMoradaEscola.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.txtMoradaEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMoradaEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtMoradaEscola.Value = ""
        '
        'TextBox66
        '
        Me.TextBox66.Format = "{0:d}"
        Me.TextBox66.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.0318747758865356R))
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.09999942779541R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.TextBox66.Style.Color = System.Drawing.Color.Gray
        Me.TextBox66.Style.Font.Bold = False
        Me.TextBox66.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox66.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox66.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox66.Value = "Impresso em: {Now()}"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(4.179999828338623R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox26, Me.PictureBox1, Me.TextBox25, Me.TextBox24, Me.TextBox22, Me.TextBox23, Me.TextBox20, Me.TextBox21, Me.TextBox19, Me.TextBox18, Me.TextBox17, Me.TextBox16, Me.TextBox15, Me.TextBox14, Me.TextBox13, Me.TextBox12, Me.TextBox11, Me.TextBox10, Me.Panel2, Me.TextBox7, Me.Panel1})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'TextBox26
        '
        Me.TextBox26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.8666670322418213R))
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19R), Telerik.Reporting.Drawing.Unit.Cm(0.2291666567325592R))
        Me.TextBox26.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox26.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox26.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox26.Value = " "
        '
        'PictureBox1
        '
        Me.PictureBox1.Bindings.Add(New Telerik.Reporting.Binding("Value", "=Fields.FotografiaAluno"))
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.145000457763672R), Telerik.Reporting.Drawing.Unit.Cm(2.1468758583068848R))
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.599999189376831R), Telerik.Reporting.Drawing.Unit.Cm(1.6999995708465576R))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'TextBox25
        '
        Me.TextBox25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.847916603088379R), Telerik.Reporting.Drawing.Unit.Cm(3.4433341026306152R))
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.124176979064941R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox25.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox25.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox25.Style.Visible = True
        Me.TextBox25.Value = "= Fields.NomeMae"
        '
        'TextBox24
        '
        Me.TextBox24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.868958473205566R), Telerik.Reporting.Drawing.Unit.Cm(3.4433341026306152R))
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8076385259628296R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox24.Style.Color = System.Drawing.Color.Navy
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox24.Value = "e de"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.366874694824219R), Telerik.Reporting.Drawing.Unit.Cm(2.8083343505859375R))
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5977096557617188R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox22.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox22.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox22.Style.Visible = True
        Me.TextBox22.Value = "= Fields.Freguesia"
        '
        'TextBox23
        '
        Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.964583396911621R), Telerik.Reporting.Drawing.Unit.Cm(2.8083343505859375R))
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox23.Style.Color = System.Drawing.Color.Navy
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox23.Value = "Freguesia"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.373124122619629R), Telerik.Reporting.Drawing.Unit.Cm(2.1468758583068848R))
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5989668369293213R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox20.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox20.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox20.Style.Visible = True
        Me.TextBox20.Value = "= Fields.DataNascimento"
        '
        'TextBox21
        '
        Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.573124885559082R), Telerik.Reporting.Drawing.Unit.Cm(2.1468758583068848R))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7997993230819702R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox21.Style.Color = System.Drawing.Color.Navy
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox21.Style.Visible = True
        Me.TextBox21.Value = "Nascido em"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.876595497131348R), Telerik.Reporting.Drawing.Unit.Cm(2.1468758583068848R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.49777889251709R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox19.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox19.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.Style.Visible = True
        Me.TextBox19.Value = "= Fields.NumDocID"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.868958473205566R), Telerik.Reporting.Drawing.Unit.Cm(2.1468758583068848R))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0074371099472046R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox18.Style.Color = System.Drawing.Color.Navy
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.Style.Visible = True
        Me.TextBox18.Value = "= Fields.TipoDocID"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.789583206176758R), Telerik.Reporting.Drawing.Unit.Cm(2.8083343505859375R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9997997283935547R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox17.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox17.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.Style.Visible = True
        Me.TextBox17.Value = "= Fields.Concelho"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.38729190826416R), Telerik.Reporting.Drawing.Unit.Cm(2.8083343505859375R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox16.Style.Color = System.Drawing.Color.Navy
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.Value = "Concelho"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.0956249237060547R), Telerik.Reporting.Drawing.Unit.Cm(3.4433341026306152R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.699798583984375R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox15.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.Style.Visible = True
        Me.TextBox15.Value = "= Fields.NomePai"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.7306249141693115R), Telerik.Reporting.Drawing.Unit.Cm(2.8083343505859375R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.229043483734131R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox14.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox14.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.Style.Visible = True
        Me.TextBox14.Value = "= Fields.Naturalidade"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.0956249237060547R), Telerik.Reporting.Drawing.Unit.Cm(2.1468758583068848R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.699799537658691R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox13.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.Style.Visible = True
        Me.TextBox13.Value = "= Fields.NomeAluno"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.8520833253860474R), Telerik.Reporting.Drawing.Unit.Cm(3.4433341026306152R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1925352811813354R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox12.Style.Color = System.Drawing.Color.Navy
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.Value = "Filho de"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.7727082967758179R), Telerik.Reporting.Drawing.Unit.Cm(2.8083343505859375R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8671873807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox11.Style.Color = System.Drawing.Color.Navy
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
    End Sub
End Class
End Namespace

Namespace Relatorios.Alunos.S003b_PFE_PFES
Partial Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart3()
        Dim tableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group32 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group38 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group42 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group56 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group57 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group58 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group61 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group64 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group77 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group78 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group79 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group82 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group85 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group31 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group34 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group40 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group46 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group47 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group48 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group49 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group52 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group55 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group98 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group101 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.10209584236145R), Telerik.Reporting.Drawing.Unit.Cm(0.8999997973442078R))
        TextBox8.Style.BackgroundColor = System.Drawing.Color.LightGray
        TextBox8.Style.BorderColor.[Default] = System.Drawing.Color.White
        TextBox8.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox8.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox8.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox8.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
        TextBox8.Style.BorderWidth.[Default] = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        TextBox8.Style.Color = System.Drawing.Color.Navy
        TextBox8.Style.Font.Name = "Arial"
        TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox8.Value = "Averbamentos"
        TextBox16.Name = "TextBox16"
        TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9409388303756714R), Telerik.Reporting.Drawing.Unit.Cm(0.8999997973442078R))
        TextBox16.Style.BackgroundColor = System.Drawing.Color.LightGray
        TextBox16.Style.BorderColor.[Default] = System.Drawing.Color.White
        TextBox16.Style.BorderColor.Right = System.Drawing.Color.LightGray
        TextBox16.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox16.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox16.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        TextBox16.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
        TextBox16.Style.Color = System.Drawing.Color.Navy
        TextBox16.Style.Font.Name = "Arial"
        TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox16.Value = "Nº Proc."
        TextBox67.Name = "TextBox67"
        TextBox67.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.069000244140625R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        TextBox67.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
        TextBox67.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        TextBox17.Name = "TextBox17"
        TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9499998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        TextBox17.Style.BackgroundColor = System.Drawing.Color.LightGray
        TextBox17.Style.BorderColor.[Default] = System.Drawing.Color.White
        TextBox17.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox17.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        TextBox17.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox17.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox17.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
        TextBox17.Style.Color = System.Drawing.Color.Navy
        TextBox17.Style.Font.Name = "Arial"
        TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox17.Value = "= Fields.Disc1"
        TextBox18.Name = "TextBox18"
        TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9499998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        TextBox18.Style.BackgroundColor = System.Drawing.Color.LightGray
        TextBox18.Style.BorderColor.[Default] = System.Drawing.Color.White
        TextBox18.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox18.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        TextBox18.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox18.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox18.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
        TextBox18.Style.Color = System.Drawing.Color.Navy
        TextBox18.Style.Font.Name = "Arial"
        TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox18.Value = "= Fields.Disc2"
        TextBox19.Name = "TextBox19"
        TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9499998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        TextBox19.Style.BackgroundColor = System.Drawing.Color.LightGray
        TextBox19.Style.BorderColor.[Default] = System.Drawing.Color.White
        TextBox19.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox19.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        TextBox19.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox19.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox19.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
        TextBox19.Style.Color = System.Drawing.Color.Navy
        TextBox19.Style.Font.Name = "Arial"
        TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox19.Value = "= Fields.Disc3"
        TextBox21.Name = "TextBox21"
        TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9499998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        TextBox21.Style.BackgroundColor = System.Drawing.Color.LightGray
        TextBox21.Style.BorderColor.[Default] = System.Drawing.Color.White
        TextBox21.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox21.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        TextBox21.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox21.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox21.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
        TextBox21.Style.Color = System.Drawing.Color.Navy
        TextBox21.Style.Font.Name = "Arial"
        TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox21.Value = "= Fields.Disc4"
        TextBox25.Name = "TextBox25"
        TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9499998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        TextBox25.Style.BackgroundColor = System.Drawing.Color.LightGray
        TextBox25.Style.BorderColor.[Default] = System.Drawing.Color.White
        TextBox25.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox25.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        TextBox25.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox25.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox25.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
        TextBox25.Style.Color = System.Drawing.Color.Navy
        TextBox25.Style.Font.Name = "Arial"
        TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        TextBox25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox25.Value = "= Fields.Disc5"
        TextBox26.Name = "TextBox26"
        TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9499998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        TextBox26.Style.BackgroundColor = System.Drawing.Color.LightGray
        TextBox26.Style.BorderColor.[Default] = System.Drawing.Color.White
        TextBox26.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox26.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        TextBox26.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox26.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox26.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
        TextBox26.Style.Color = System.Drawing.Color.Navy
        TextBox26.Style.Font.Name = "Arial"
        TextBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        TextBox26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox26.Value = "= Fields.Disc6"
        TextBox27.Name = "TextBox27"
        TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9499998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        TextBox27.Style.BackgroundColor = System.Drawing.Color.LightGray
        TextBox27.Style.BorderColor.[Default] = System.Drawing.Color.White
        TextBox27.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox27.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        TextBox27.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox27.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox27.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
        TextBox27.Style.Color = System.Drawing.Color.Navy
        TextBox27.Style.Font.Name = "Arial"
        TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        TextBox27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox27.Value = "= Fields.Disc7"
        TextBox28.Name = "TextBox28"
        TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9500001668930054R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        TextBox28.Style.BackgroundColor = System.Drawing.Color.LightGray
        TextBox28.Style.BorderColor.[Default] = System.Drawing.Color.White
        TextBox28.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox28.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        TextBox28.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox28.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox28.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
        TextBox28.Style.Color = System.Drawing.Color.Navy
        TextBox28.Style.Font.Name = "Arial"
        TextBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        TextBox28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox28.Value = "= Fields.Disc8"
        TextBox64.Name = "TextBox64"
        TextBox64.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9500001668930054R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        TextBox64.Style.BackgroundColor = System.Drawing.Color.LightGray
        TextBox64.Style.BorderColor.[Default] = System.Drawing.Color.White
        TextBox64.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox64.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        TextBox64.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox64.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox64.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
        TextBox64.Style.Color = System.Drawing.Color.Navy
        TextBox64.Style.Font.Name = "Arial"
        TextBox64.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        TextBox64.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox64.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox64.Value = "= Fields.Disc9"
        TextBox66.Name = "TextBox66"
        TextBox66.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9500001668930054R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        TextBox66.Style.BackgroundColor = System.Drawing.Color.LightGray
        TextBox66.Style.BorderColor.[Default] = System.Drawing.Color.White
        TextBox66.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox66.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        TextBox66.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox66.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox66.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
        TextBox66.Style.Color = System.Drawing.Color.Navy
        TextBox66.Style.Font.Name = "Arial"
        TextBox66.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        TextBox66.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox66.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox66.Value = "= Fields.Disc10"
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.5999999046325684R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtNomeEscola, Me.pbLogoCentral, Me.TextBox2, Me.pbLogoEsquerda, Me.pbLogoDireita, Me.TextBox4})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.490208148956299R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.699800491333008R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.699999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.299999237060547R), Telerik.Reporting.Drawing.Unit.Cm(1.7997997999191284R))
        Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.TextBox2.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.TextBox2.CanGrow = False
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.1781246662139893R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.699800491333008R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.TextBox2.Style.BorderColor.Bottom = System.Drawing.Color.Gray
        Me.TextBox2.Style.BorderColor.Top = System.Drawing.Color.Navy
        Me.TextBox2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox2.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox2.Value = " "
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.299999237060547R), Telerik.Reporting.Drawing.Unit.Cm(1.7997997999191284R))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.299999237060547R), Telerik.Reporting.Drawing.Unit.Cm(1.7997997999191284R))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.TextBox4.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.TextBox4.CanGrow = False
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.3106167316436768R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.699800491333008R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.TextBox4.Style.BorderColor.Bottom = System.Drawing.Color.Gray
        Me.TextBox4.Style.BorderColor.Top = System.Drawing.Color.Gray
        Me.TextBox4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox4.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox4.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox4.Value = " "
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(1.299999713897705R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1})
        Me.detail.Name = "detail"
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.ListaDados"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(10.810776710510254R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(40.70232009887695R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(6.501889228820801R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(6.501889228820801R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(6.501889228820801R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(6.501889228820801R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(6.501889228820801R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(6.501882553100586R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(6.501877784729004R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(6.501877784729004R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(6.501877784729004R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(6.501877784729004R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(6.501877784729004R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(6.501877784729004R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(6.501877784729004R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(6.501882553100586R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(6.501882553100586R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(6.501882553100586R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(6.501882553100586R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(6.50188684463501R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(6.50188684463501R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(6.50188684463501R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(6.501882553100586R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(6.50188684463501R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(6.501887798309326R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(6.50188684463501R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(6.50188684463501R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(6.50188684463501R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(6.50188684463501R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(6.50188684463501R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(6.501884460449219R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(6.501884460449219R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(21.020952224731445R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(9.409384727478027R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.3999999165534973R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox138)
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox140)
        Me.Table1.Body.SetCellContent(0, 2, Me.TextBox126)
        Me.Table1.Body.SetCellContent(0, 3, Me.TextBox125)
        Me.Table1.Body.SetCellContent(0, 4, Me.TextBox124)
        Me.Table1.Body.SetCellContent(0, 5, Me.TextBox113)
        Me.Table1.Body.SetCellContent(0, 6, Me.TextBox114)
        Me.Table1.Body.SetCellContent(0, 7, Me.TextBox115)
        Me.Table1.Body.SetCellContent(0, 8, Me.TextBox163)
        Me.Table1.Body.SetCellContent(0, 9, Me.TextBox153)
        Me.Table1.Body.SetCellContent(0, 10, Me.TextBox158)
        Me.Table1.Body.SetCellContent(0, 11, Me.TextBox166)
        Me.Table1.Body.SetCellContent(0, 12, Me.TextBox169)
        Me.Table1.Body.SetCellContent(0, 13, Me.TextBox173)
        Me.Table1.Body.SetCellContent(0, 32, Me.TextBox227)
        Me.Table1.Body.SetCellContent(0, 33, Me.TextBox231)
        Me.Table1.Body.SetCellContent(0, 14, Me.TextBox40)
        Me.Table1.Body.SetCellContent(0, 15, Me.TextBox14)
        Me.Table1.Body.SetCellContent(0, 16, Me.TextBox24)
        Me.Table1.Body.SetCellContent(0, 17, Me.TextBox45)
        Me.Table1.Body.SetCellContent(0, 18, Me.TextBox47)
        Me.Table1.Body.SetCellContent(0, 19, Me.TextBox48)
        Me.Table1.Body.SetCellContent(0, 20, Me.TextBox55)
        Me.Table1.Body.SetCellContent(0, 21, Me.TextBox56)
        Me.Table1.Body.SetCellContent(0, 22, Me.TextBox99)
        Me.Table1.Body.SetCellContent(0, 23, Me.TextBox60)
        Me.Table1.Body.SetCellContent(0, 26, Me.TextBox34)
        Me.Table1.Body.SetCellContent(0, 29, Me.TextBox53)
        Me.Table1.Body.SetCellContent(0, 24, Me.TextBox61)
        Me.Table1.Body.SetCellContent(0, 27, Me.TextBox42)
        Me.Table1.Body.SetCellContent(0, 30, Me.TextBox59)
        Me.Table1.Body.SetCellContent(0, 25, Me.TextBox62)
        Me.Table1.Body.SetCellContent(0, 28, Me.TextBox49)
        Me.Table1.Body.SetCellContent(0, 31, Me.TextBox63)
        tableGroup.Name = "tableGroup"
        tableGroup.ReportItem = Me.TextBox143
        tableGroup1.Name = "tableGroup1"
        tableGroup1.ReportItem = Me.TextBox137
        group5.Name = "group5"
        group5.ReportItem = Me.TextBox20
        group3.Name = "group3"
        group3.ReportItem = Me.TextBox30
        group7.Name = "group7"
        group7.ReportItem = Me.TextBox31
        group2.ChildGroups.Add(group5)
        group2.ChildGroups.Add(group3)
        group2.ChildGroups.Add(group7)
        group2.Name = "group2"
        group2.ReportItem = Me.TextBox12
        tableGroup2.ChildGroups.Add(group2)
        tableGroup2.Name = "tableGroup2"
        tableGroup2.ReportItem = Me.TextBox11
        group4.Name = "group4"
        group4.ReportItem = Me.TextBox141
        group9.Name = "group9"
        group9.ReportItem = Me.TextBox142
        group14.Name = "group14"
        group14.ReportItem = Me.TextBox145
        group1.ChildGroups.Add(group4)
        group1.ChildGroups.Add(group9)
        group1.ChildGroups.Add(group14)
        group1.Name = "group1"
        group1.ReportItem = Me.TextBox139
        tableGroup3.ChildGroups.Add(group1)
        tableGroup3.Name = "group"
        tableGroup3.ReportItem = Me.TextBox144
        group11.Name = "group11"
        group11.ReportItem = Me.TextBox150
        group17.Name = "group17"
        group17.ReportItem = Me.TextBox156
        group23.Name = "group23"
        group23.ReportItem = Me.TextBox152
        group8.ChildGroups.Add(group11)
        group8.ChildGroups.Add(group17)
        group8.ChildGroups.Add(group23)
        group8.Name = "group8"
        group8.ReportItem = Me.TextBox154
        group6.ChildGroups.Add(group8)
        group6.Name = "group6"
        group6.ReportItem = Me.TextBox151
        group20.Name = "group20"
        group20.ReportItem = Me.TextBox170
        group26.Name = "group26"
        group26.ReportItem = Me.TextBox168
        group32.Name = "group32"
        group32.ReportItem = Me.TextBox171
        group15.ChildGroups.Add(group20)
        group15.ChildGroups.Add(group26)
        group15.ChildGroups.Add(group32)
        group15.Name = "group15"
        group15.ReportItem = Me.TextBox176
        group12.ChildGroups.Add(group15)
        group12.Name = "group12"
        group12.ReportItem = Me.TextBox167
        group30.Name = "group30"
        group30.ReportItem = Me.TextBox78
        group38.Name = "group38"
        group38.ReportItem = Me.TextBox80
        group42.Name = "group42"
        group42.ReportItem = Me.TextBox82
        group24.ChildGroups.Add(group30)
        group24.ChildGroups.Add(group38)
        group24.ChildGroups.Add(group42)
        group24.Name = "group24"
        group24.ReportItem = Me.TextBox36
        group21.ChildGroups.Add(group24)
        group21.Name = "group21"
        group21.ReportItem = Me.TextBox15
        group58.Name = "group58"
        group58.ReportItem = Me.TextBox13
        group61.Name = "group61"
        group61.ReportItem = Me.TextBox23
        group64.Name = "group64"
        group64.ReportItem = Me.TextBox38
        group57.ChildGroups.Add(group58)
        group57.ChildGroups.Add(group61)
        group57.ChildGroups.Add(group64)
        group57.Name = "group57"
        group57.ReportItem = Me.TextBox10
        group56.ChildGroups.Add(group57)
        group56.Name = "group56"
        group56.ReportItem = Me.TextBox9
        group79.Name = "group79"
        group79.ReportItem = Me.TextBox79
        group82.Name = "group82"
        group82.ReportItem = Me.TextBox81
        group85.Name = "group85"
        group85.ReportItem = Me.TextBox83
        group78.ChildGroups.Add(group79)
        group78.ChildGroups.Add(group82)
        group78.ChildGroups.Add(group85)
        group78.Name = "group78"
        group78.ReportItem = Me.TextBox37
        group77.ChildGroups.Add(group78)
        group77.Name = "group77"
        group77.ReportItem = Me.TextBox22
        group16.Name = "group16"
        group16.ReportItem = Me.TextBox50
        group22.Name = "group22"
        group22.ReportItem = Me.TextBox52
        group28.Name = "group28"
        group28.ReportItem = Me.TextBox57
        group13.ChildGroups.Add(group16)
        group13.ChildGroups.Add(group22)
        group13.ChildGroups.Add(group28)
        group13.Name = "group13"
        group13.ReportItem = Me.TextBox43
        group10.ChildGroups.Add(group13)
        group10.Name = "group10"
        group10.ReportItem = Me.TextBox35
        group34.Name = "group34"
        group34.ReportItem = Me.TextBox33
        group40.Name = "group40"
        group40.ReportItem = Me.TextBox41
        group46.Name = "group46"
        group46.ReportItem = Me.TextBox46
        group31.ChildGroups.Add(group34)
        group31.ChildGroups.Add(group40)
        group31.ChildGroups.Add(group46)
        group31.Name = "group31"
        group31.ReportItem = Me.TextBox32
        group29.ChildGroups.Add(group31)
        group29.Name = "group29"
        group29.ReportItem = Me.TextBox29
        group49.Name = "group49"
        group49.ReportItem = Me.TextBox51
        group52.Name = "group52"
        group52.ReportItem = Me.TextBox54
        group55.Name = "group55"
        group55.ReportItem = Me.TextBox58
        group48.ChildGroups.Add(group49)
        group48.ChildGroups.Add(group52)
        group48.ChildGroups.Add(group55)
        group48.Name = "group48"
        group48.ReportItem = Me.TextBox44
        group47.ChildGroups.Add(group48)
        group47.Name = "group47"
        group47.ReportItem = Me.TextBox39
        group98.Name = "group98"
        group98.ReportItem = Me.TextBox8
        group101.Name = "group101"
        group101.ReportItem = Me.TextBox16
        Me.Table1.ColumnGroups.Add(tableGroup)
        Me.Table1.ColumnGroups.Add(tableGroup1)
        Me.Table1.ColumnGroups.Add(tableGroup2)
        Me.Table1.ColumnGroups.Add(tableGroup3)
        Me.Table1.ColumnGroups.Add(group6)
        Me.Table1.ColumnGroups.Add(group12)
        Me.Table1.ColumnGroups.Add(group21)
        Me.Table1.ColumnGroups.Add(group56)
        Me.Table1.ColumnGroups.Add(group77)
        Me.Table1.ColumnGroups.Add(group10)
        Me.Table1.ColumnGroups.Add(group29)
        Me.Table1.ColumnGroups.Add(group47)
        Me.Table1.ColumnGroups.Add(group98)
        Me.Table1.ColumnGroups.Add(group101)
        Me.Table1.ColumnHeadersPrintOnEveryPage = True
        Me.Table1.Docking = Telerik.Reporting.DockingStyle.Fill
    End Sub
End Class
End Namespace

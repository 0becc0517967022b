Imports System.ComponentModel
Imports System.Drawing
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos.EB008
    Partial Public Class Relatorio
        Inherits Telerik.Reporting.Report

        #Region " Component Designer generated code "
        Private Sub InitializeComponentPart13()
            Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Relatorio))
            Dim group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
            Dim group2 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
            Dim group3 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
            Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
            '
            'Panel40
            '
            Me.Panel40.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(18.591022491455078R), Unit.Cm(0.39999926090240479R))
            '
            'TextBox44
            '
            Me.TextBox44.Docking = Telerik.Reporting.DockingStyle.Left
            Me.TextBox44.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(0R), Unit.Cm(0R))
            Me.TextBox44.Name = "TextBox44"
            Me.TextBox44.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(2.4855902194976807R), Unit.Cm(0.40000036358833313R))
            Me.TextBox44.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
            Me.TextBox44.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox44.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox44.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox44.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox44.Style.Color = System.Drawing.Color.Navy
            Me.TextBox44.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox44.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
            Me.TextBox44.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            resources.ApplyResources(Me.TextBox44, "TextBox44")
            '
            'txtGrauParentesco
            '
            Me.txtGrauParentesco.Docking = Telerik.Reporting.DockingStyle.Left
            Me.txtGrauParentesco.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(2.4855902194976807R), Unit.Cm(0R))
            Me.txtGrauParentesco.Name = "txtGrauParentesco"
            Me.txtGrauParentesco.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(6.612087726593018R), Unit.Cm(0.39999979734420776R))
            Me.txtGrauParentesco.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
            Me.txtGrauParentesco.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtGrauParentesco.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtGrauParentesco.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.txtGrauParentesco.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtGrauParentesco.Style.Color = System.Drawing.Color.Black
            Me.txtGrauParentesco.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.txtGrauParentesco.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
            Me.txtGrauParentesco.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            resources.ApplyResources(Me.txtGrauParentesco, "txtGrauParentesco")
            '
            'TextBox140
            '
            Me.TextBox140.Docking = Telerik.Reporting.DockingStyle.Left
            Me.TextBox140.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(9.0976781845092773R), Unit.Cm(0R))
            Me.TextBox140.Name = "TextBox140"
            Me.TextBox140.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(9.4700002670288086R), Unit.Cm(0.39999926090240479R))
            Me.TextBox140.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
            Me.TextBox140.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox140.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox140.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox140.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox140.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            resources.ApplyResources(Me.TextBox140, "TextBox140")
            '
            'Panel60
            '
            Me.Panel60.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox156, Me.txtResidenciaEE, Me.TextBox166})
            Me.Panel60.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(0.4133356511592865R), Unit.Cm(1.203128457069397R))
            Me.Panel60.Name = "Panel60"
            Me.Panel60.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(18.59238624572754R), Unit.Cm(0.4000014066696167R))
            '
            'TextBox156
            '
            Me.TextBox156.Docking = Telerik.Reporting.DockingStyle.Left
            Me.TextBox156.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(0R), Unit.Cm(0R))
            Me.TextBox156.Name = "TextBox156"
            Me.TextBox156.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(1.497285008430481R), Unit.Cm(0.4000014066696167R))
            Me.TextBox156.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
            Me.TextBox156.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox156.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox156.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox156.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox156.Style.Color = System.Drawing.Color.Navy
            Me.TextBox156.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox156.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
            Me.TextBox156.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            resources.ApplyResources(Me.TextBox156, "TextBox156")
            '
            'txtResidenciaEE
            '
            Me.txtResidenciaEE.Docking = Telerik.Reporting.DockingStyle.Left
            Me.txtResidenciaEE.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(1.497285008430481R), Unit.Cm(0R))
            Me.txtResidenciaEE.Name = "txtResidenciaEE"
            Me.txtResidenciaEE.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(7.594464302062988R), Unit.Cm(0.4000014066696167R))
            Me.txtResidenciaEE.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
            Me.txtResidenciaEE.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtResidenciaEE.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtResidenciaEE.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.txtResidenciaEE.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtResidenciaEE.Style.Color = System.Drawing.Color.Black
            Me.txtResidenciaEE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.txtResidenciaEE.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
            Me.txtResidenciaEE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            resources.ApplyResources(Me.txtResidenciaEE, "txtResidenciaEE")
            '
            'TextBox166
            '
            Me.TextBox166.Docking = Telerik.Reporting.DockingStyle.Left
            Me.TextBox166.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(9.09174919128418R), Unit.Cm(0R))
            Me.TextBox166.Name = "TextBox166"
            Me.TextBox166.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(9.4700002670288086R), Unit.Cm(0.4000014066696167R))
            Me.TextBox166.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
            Me.TextBox166.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox166.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox166.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox166.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox166.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            resources.ApplyResources(Me.TextBox166, "TextBox166")
            '
            'Panel61
            '
            Me.Panel61.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox167, Me.txtCodigoPostalEE, Me.TextBox169})
            Me.Panel61.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(0.4082380533218384R), Unit.Cm(1.6088100671768188R))
            Me.Panel61.Name = "Panel61"
            Me.Panel61.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(18.59748649597168R), Unit.Cm(0.39662307500839233R))
            '
            'TextBox167
            '
            Me.TextBox167.Docking = Telerik.Reporting.DockingStyle.Left
            Me.TextBox167.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(0R), Unit.Cm(0R))
            Me.TextBox167.Name = "TextBox167"
            Me.TextBox167.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(1.497285008430481R), Unit.Cm(0.39662307500839233R))
            Me.TextBox167.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
            Me.TextBox167.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox167.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox167.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox167.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox167.Style.Color = System.Drawing.Color.Navy
            Me.TextBox167.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox167.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
            Me.TextBox167.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            resources.ApplyResources(Me.TextBox167, "TextBox167")
            '
            'txtCodigoPostalEE
            '
            Me.txtCodigoPostalEE.Docking = Telerik.Reporting.DockingStyle.Left
            Me.txtCodigoPostalEE.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(1.497285008430481R), Unit.Cm(0R))
            Me.txtCodigoPostalEE.Name = "txtCodigoPostalEE"
            Me.txtCodigoPostalEE.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(7.599559783935547R), Unit.Cm(0.39662307500839233R))
            Me.txtCodigoPostalEE.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
            Me.txtCodigoPostalEE.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtCodigoPostalEE.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtCodigoPostalEE.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.txtCodigoPostalEE.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtCodigoPostalEE.Style.Color = System.Drawing.Color.Black
            Me.txtCodigoPostalEE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.txtCodigoPostalEE.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
            Me.txtCodigoPostalEE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            resources.ApplyResources(Me.txtCodigoPostalEE, "txtCodigoPostalEE")
            '
            'TextBox169
            '
            Me.TextBox169.Docking = Telerik.Reporting.DockingStyle.Left
            Me.TextBox169.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(9.096844673156738R), Unit.Cm(0R))
            Me.TextBox169.Name = "TextBox169"
            Me.TextBox169.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(9.4700002670288086R), Unit.Cm(0.39662307500839233R))
            Me.TextBox169.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
            Me.TextBox169.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox169.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox169.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox169.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox169.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            resources.ApplyResources(Me.TextBox169, "TextBox169")
            '
            'TextBox71
            '
            Me.TextBox71.Name = "TextBox71"
            Me.TextBox71.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(9.49994945526123R), Unit.Cm(3.5999999046325684R))
            '
            'TextBox19
            '
            Me.TextBox19.Name = "TextBox19"
            Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(9.49994945526123R), Unit.Cm(2.8000004291534424R))
            '
            'TextBox20
            '
            Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(7.999797821044922R), Unit.Cm(6.099999904632568R))
            Me.TextBox20.Name = "TextBox20"
            Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(9.49994945526123R), Unit.Cm(1.9999991655349731R))
            '
            'TextBox4
            '
            Me.TextBox4.Name = "TextBox4"
            Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(9.49994945526123R), Unit.Cm(3.5999996662139893R))
            Me.TextBox4.StyleName = ""
            '
            'TextBox7
            '
            Me.TextBox7.Name = "TextBox7"
            Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(9.49994945526123R), Unit.Cm(2.799999952316284R))
            Me.TextBox7.StyleName = ""
            '
            'pageFooterSection1
            '
            Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Mm(16.99998664855957R)
            Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_Impressao, Me.TextBox111, Me.txtIDRelatorio, Me.txtTelfEscola, Me.txtFaxEscola, Me.txtEmailEscola, Me.txtMoradaEScola})
            Me.pageFooterSection1.Name = "pageFooterSection1"
            Me.pageFooterSection1.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.pageFooterSection1.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            '
            'txt_Impressao
            '
            Me.txt_Impressao.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(0.005156338680535555R), Unit.Cm(0.7000003457069397R))
            Me.txt_Impressao.Name = "txt_Impressao"
            Me.txt_Impressao.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(1.9997998476028442R), Unit.Cm(0.49990004301071167R))
            Me.txt_Impressao.Style.Color = System.Drawing.Color.Gray
            Me.txt_Impressao.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.txt_Impressao.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            resources.ApplyResources(Me.txt_Impressao, "txt_Impressao")
            '
            'TextBox111
            '
            Me.TextBox111.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(2.0049540996551514R), Unit.Cm(0.7000003457069397R))
            Me.TextBox111.Name = "TextBox111"
            Me.TextBox111.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(3.000000476837158R), Unit.Cm(0.4998994767665863R))
            Me.TextBox111.Style.Color = System.Drawing.Color.Gray
            Me.TextBox111.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox111.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            resources.ApplyResources(Me.TextBox111, "TextBox111")
            '
            'txtIDRelatorio
            '
            Me.txtIDRelatorio.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(0R), Unit.Cm(0R))
            Me.txtIDRelatorio.Name = "txtIDRelatorio"
            Me.txtIDRelatorio.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(2.500199317932129R), Unit.Cm(0.5000017881393433R))
            Me.txtIDRelatorio.Style.Color = System.Drawing.Color.Gray
            Me.txtIDRelatorio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.txtIDRelatorio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            resources.ApplyResources(Me.txtIDRelatorio, "txtIDRelatorio")
            '
            'txtTelfEscola
            '
            Me.txtTelfEscola.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(16R), Unit.Cm(0R))
            Me.txtTelfEscola.Name = "txtTelfEscola"
            Me.txtTelfEscola.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(3.0002012252807617R), Unit.Cm(0.3000010550022125R))
            Me.txtTelfEscola.Style.Color = System.Drawing.Color.Gray
            Me.txtTelfEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
            Me.txtTelfEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.txtTelfEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            resources.ApplyResources(Me.txtTelfEscola, "txtTelfEscola")
            '
            'txtFaxEscola
            '
            Me.txtFaxEscola.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(16R), Unit.Cm(0.2999945878982544R))
            Me.txtFaxEscola.Name = "txtFaxEscola"
            Me.txtFaxEscola.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(3.0002012252807617R), Unit.Cm(0.3000010550022125R))
            Me.txtFaxEscola.Style.Color = System.Drawing.Color.Gray
            Me.txtFaxEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
            Me.txtFaxEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.txtFaxEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            resources.ApplyResources(Me.txtFaxEscola, "txtFaxEscola")
            '
            'txtEmailEscola
            '
            Me.txtEmailEscola.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(13.699999809265137R), Unit.Cm(0.6001958847045898R))
            Me.txtEmailEscola.Name = "txtEmailEscola"
            Me.txtEmailEscola.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(5.300000190734863R), Unit.Cm(0.5997049808502197R))
            Me.txtEmailEscola.Style.Color = System.Drawing.Color.Gray
            Me.txtEmailEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
            Me.txtEmailEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.txtEmailEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
            resources.ApplyResources(Me.txtEmailEscola, "txtEmailEscola")
            '
            'txtMoradaEScola
            '
            Me.txtMoradaEScola.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(2.500399351119995R), Unit.Cm(0R))
            Me.txtMoradaEScola.Name = "txtMoradaEScola"
            Me.txtMoradaEScola.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(13.499600410461426R), Unit.Cm(0.5000017881393433R))
            Me.txtMoradaEScola.Style.Color = System.Drawing.Color.Gray
            Me.txtMoradaEScola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.txtMoradaEScola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtMoradaEScola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            resources.ApplyResources(Me.txtMoradaEScola, "txtMoradaEScola")
            '
            'TextBox3
            '
            Me.TextBox3.Name = "TextBox3"
            Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(2.0R), Unit.Cm(2.5399999618530273R))
            Me.TextBox3.StyleName = ""
            '
            'TextBox9
            '
            Me.TextBox9.Name = "TextBox9"
            Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(9.49994945526123R), Unit.Cm(2.0R))
            '
            'TextBox5
            '
            Me.TextBox5.Name = "TextBox5"
            Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(9.49994945526123R), Unit.Cm(2.299999475479126R))
            '
            'TextBox10
            '
            Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(7.999797344207764R), Unit.Cm(6.099999904632568R))
            Me.TextBox10.Name = "TextBox10"
            Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(9.49994945526123R), Unit.Cm(1.9999991655349731R))
            '
            'TextBox22
            '
            Me.TextBox22.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(0.7999998927116394R), Unit.Cm(2.300300121307373R))
            Me.TextBox22.Name = "txt_outrosEMAIL"
            Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(1.3997995853424072R), Unit.Cm(0.40000036358833313R))
            Me.TextBox22.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
            Me.TextBox22.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox22.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox22.Style.Color = System.Drawing.Color.Navy
            Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
            Me.TextBox22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            resources.ApplyResources(Me.TextBox22, "TextBox22")
            '
            'TextBox18
            '
            Me.TextBox18.Name = "TextBox18"
            Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(9.49994945526123R), Unit.Cm(2.8000004291534424R))
            '
            'TextBox56
            '
            Me.TextBox56.Name = "TextBox56"
            Me.TextBox56.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(9.49994945526123R), Unit.Cm(2.8000004291534424R))
            '
            'TextBox1
            '
            Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(11.300000190734863R), Unit.Cm(30.30000114440918R))
            Me.TextBox1.Name = "txtTrabContaPropriaIsoladoMae"
            Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(1.3062652349472046R), Unit.Cm(0.40000301599502563R))
            Me.TextBox1.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox1.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
            Me.TextBox1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox1.Style.Color = System.Drawing.Color.Black
            Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            resources.ApplyResources(Me.TextBox1, "TextBox1")
            '
            'ReportFooterSection1
            '
            Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.2000011205673218R)
            Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox153})
            Me.ReportFooterSection1.Name = "ReportFooterSection1"
            '
            'TextBox153
            '
            Me.TextBox153.Docking = Telerik.Reporting.DockingStyle.Top
            Me.TextBox153.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(0R), Unit.Cm(0R))
            Me.TextBox153.Name = "TextBox153"
            Me.TextBox153.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(19.012895584106445R), Unit.Cm(1.2000011205673218R))
            Me.TextBox153.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            resources.ApplyResources(Me.TextBox153, "TextBox153")
            '
            'group1
            '
            group1.GroupFooter = Me.groupFooterSection1
            group1.GroupHeader = Me.groupHeaderSection1
            group1.Name = "group1"
            '
            'group2
            '
            group2.GroupFooter = Me.groupFooterSection2
            group2.GroupHeader = Me.groupHeaderSection2
            group2.Name = "group2"
            '
            'group
            '
            group3.GroupFooter = Me.groupFooterSection
            group3.GroupHeader = Me.groupHeaderSection
            group3.Name = "group"
            '
            'Relatorio
            '
            Me.Groups.AddRange(New Telerik.Reporting.Group() {group1, group2, group3})
            Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection1, Me.groupFooterSection1, Me.groupHeaderSection2, Me.groupFooterSection2, Me.groupHeaderSection, Me.groupFooterSection, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportFooterSection1})
            Me.Name = "RelatorioPedidoAtualizacaoDados"
            Me.PageSettings.Landscape = False
            Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Unit.Mm(10R), Unit.Mm(10R), Unit.Cm(0R), Unit.Cm(0R))
            Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
            Me.Style.BackgroundColor = System.Drawing.Color.White
            Me.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
            styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
            styleRule1.Style.Padding.Left = Unit.Point(2R)
            styleRule1.Style.Padding.Right = Unit.Point(2R)
            Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
            Me.Width = Unit.Cm(19.012895584106445R)
            CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
        End Sub


#End Region
    End Class

End Namespace

Namespace Relatorios.Alunos
Partial Class SubIdentAluno
    Private Sub InitializeComponent()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox91 = New Telerik.Reporting.TextBox()
        Me.TextBox94 = New Telerik.Reporting.TextBox()
        Me.TextBox96 = New Telerik.Reporting.TextBox()
        Me.TextBox97 = New Telerik.Reporting.TextBox()
        Me.TextBox98 = New Telerik.Reporting.TextBox()
        Me.TextBox99 = New Telerik.Reporting.TextBox()
        Me.TextBox100 = New Telerik.Reporting.TextBox()
        Dim DetailSection As Telerik.Reporting.DetailSection = New Telerik.Reporting.DetailSection()
        Dim pnlIdentificacao As Telerik.Reporting.Panel = New Telerik.Reporting.Panel()
        Dim TextBox6 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox11 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox20 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox21 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox25 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox27 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox101 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox102 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox103 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox104 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox105 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox106 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'DetailSection
        '
        DetailSection.Height = Telerik.Reporting.Drawing.Unit.Inch(1.2204724550247192R)
        DetailSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {pnlIdentificacao})
        DetailSection.Name = "detail"
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(SubEducacaoMoralReligiosa.Formula)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'pnlIdentificacao
        '
        pnlIdentificacao.Items.AddRange(New Telerik.Reporting.ReportItemBase() {TextBox6, Me.TextBox9, TextBox11, Me.TextBox14, Me.TextBox15, Me.TextBox18, TextBox20, TextBox21, Me.TextBox23, TextBox25, TextBox27, Me.TextBox29, Me.TextBox31, Me.TextBox91, Me.TextBox94, Me.TextBox96, Me.TextBox97, Me.TextBox98, Me.TextBox99, Me.TextBox100, TextBox101, TextBox102, TextBox103, TextBox104, TextBox105, TextBox106})
        pnlIdentificacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(9.998850873671472E-05R))
        pnlIdentificacao.Name = "pnlIdentificacao"
        pnlIdentificacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999898910522461R), Telerik.Reporting.Drawing.Unit.Cm(3.0998997688293457R))
        '
        'TextBox6
        '
        TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.099899969995021817R))
        TextBox6.Name = "TextBox6"
        TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.89989984035491943R), Telerik.Reporting.Drawing.Unit.Cm(0.41451334953308105R))
        TextBox6.Style.Color = System.Drawing.Color.Navy
        TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox6.Value = "Nome"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.200098991394043R), Telerik.Reporting.Drawing.Unit.Cm(0.099900476634502411R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8998011350631714R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox9.Style.Color = System.Drawing.Color.Navy
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox9.Value = "Nascido em"
        '
        'TextBox11
        '
        TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.021566936746239662R), Telerik.Reporting.Drawing.Unit.Cm(0.59990036487579346R))
        TextBox11.Name = "TextBox11"
        TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1783330440521241R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        TextBox11.Style.Color = System.Drawing.Color.Navy
        TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox11.Value = "Nº Doc."
        '
        'TextBox14
        '
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.0113582611083984R), Telerik.Reporting.Drawing.Unit.Cm(0.59990066289901733R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9997999668121338R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox14.Style.Color = System.Drawing.Color.Navy
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.Value = "Data Validade"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.022191047668457R), Telerik.Reporting.Drawing.Unit.Cm(0.59990066289901733R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.88896584510803223R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox15.Style.Color = System.Drawing.Color.Navy
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.Value = "NISS"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.02208137512207R), Telerik.Reporting.Drawing.Unit.Cm(0.59990066289901733R))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.88896584510803223R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox18.Style.Color = System.Drawing.Color.Navy
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.Value = "NIF"
        '
        'TextBox20
        '
        TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00947508867830038R), Telerik.Reporting.Drawing.Unit.Cm(1.0999008417129517R))
        TextBox20.Name = "TextBox20"
        TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.490424871444702R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        TextBox20.Style.Color = System.Drawing.Color.Navy
        TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox20.Value = "Freguesia de Residência"
        '
        'TextBox21
        '
        TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.614412784576416R))
        TextBox21.Name = "TextBox21"
        TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3999000787734985R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        TextBox21.Style.Color = System.Drawing.Color.Navy
        TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox21.Value = "Filho de"
        '
        'TextBox23
        '
        Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.022191047668457R), Telerik.Reporting.Drawing.Unit.Cm(1.5999002456665039R))
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.88896584510803223R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox23.Style.Color = System.Drawing.Color.Navy
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox23.Value = "e de"
        '
        'TextBox25
        '
        TextBox25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0093052793536117E-07R), Telerik.Reporting.Drawing.Unit.Cm(2.1144118309020996R))
        TextBox25.Name = "TextBox25"
        TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3999000787734985R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        TextBox25.Style.Color = System.Drawing.Color.Navy
        TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        TextBox25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox25.Value = "Morada"
        '
        'TextBox27
        '
        TextBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.5999000072479248R))
        TextBox27.Name = "TextBox27"
        TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6998997926712036R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        TextBox27.Style.Color = System.Drawing.Color.Navy
        TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        TextBox27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox27.Value = "Cód. Postal"
        '
        'TextBox29
        '
        Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.900100231170654R), Telerik.Reporting.Drawing.Unit.Cm(2.5999011993408203R))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7998000383377075R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox29.Style.Color = System.Drawing.Color.Navy
        Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox29.Value = "N.º Telefone"
        '
        'TextBox31
        '
        Me.TextBox31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.999899864196777R), Telerik.Reporting.Drawing.Unit.Cm(2.5999011993408203R))
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.99780869483947754R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox31.Style.Color = System.Drawing.Color.Navy
        Me.TextBox31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox31.Value = "Email"
        '
        'TextBox91
        '
        Me.TextBox91.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.90010005235671997R), Telerik.Reporting.Drawing.Unit.Cm(0.099900275468826294R))
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.299798011779785R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox91.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox91.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox91.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox91.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox91.Value = "= Fields.NomeAluno"
        '
        'TextBox94
        '
        Me.TextBox94.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R), Telerik.Reporting.Drawing.Unit.Cm(0.59990137815475464R))
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8111584186553955R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox94.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox94.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox94.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox94.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox94.Value = "= Fields.NumBI"
        '
        'TextBox96
        '
        Me.TextBox96.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.0113587379455566R), Telerik.Reporting.Drawing.Unit.Cm(0.59990137815475464R))
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.0106320381164551R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        Me.TextBox96.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox96.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox96.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox96.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox96.Value = "= Fields.DataValidade"
        '
        'TextBox97
        '
        Me.TextBox97.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.100099563598633R), Telerik.Reporting.Drawing.Unit.Cm(0.099900275468826294R))
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.875944137573242R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox97.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox97.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox97.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox97.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox97.Value = "= Fields.DataNascimento"
        '
        'TextBox98
        '
        Me.TextBox98.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.911358833312988R), Telerik.Reporting.Drawing.Unit.Cm(0.59990137815475464R))
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1105227470397949R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        Me.TextBox98.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox98.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox98.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox98.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox98.Value = "= Fields.NISS"
        '
        'TextBox99
        '
        Me.TextBox99.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.92166519165039R), Telerik.Reporting.Drawing.Unit.Cm(0.59990137815475464R))
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0566685199737549R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        Me.TextBox99.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox99.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox99.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox99.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox99.Value = "= Fields.NIF"
        '
        'TextBox100
        '
        Me.TextBox100.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.5001001358032227R), Telerik.Reporting.Drawing.Unit.Cm(1.0996981859207153R))
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(15.454279899597168R), Telerik.Reporting.Drawing.Unit.Cm(0.40020164847373962R))
        Me.TextBox100.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox100.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox100.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox100.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox100.Value = "= Fields.Naturalidade"
        '
        'TextBox101
        '
        TextBox101.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4001002311706543R), Telerik.Reporting.Drawing.Unit.Cm(1.6144126653671265R))
        TextBox101.Name = "TextBox101"
        TextBox101.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.6218910217285156R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        TextBox101.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox101.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        TextBox101.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox101.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox101.Value = "= Fields.NomePai"
        '
        'TextBox102
        '
        TextBox102.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.CodigoPostal4 + "" - "" + Fields.CodigoPostal3 + "" - "" + Fields.Localid" &
            "adeAluno"))
        TextBox102.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.7001001834869385R), Telerik.Reporting.Drawing.Unit.Cm(2.5998990535736084R))
        TextBox102.Name = "TextBox102"
        TextBox102.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.1997990608215332R), Telerik.Reporting.Drawing.Unit.Cm(0.40000140666961669R))
        TextBox102.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox102.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        TextBox102.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox102.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox103
        '
        TextBox103.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.911358833312988R), Telerik.Reporting.Drawing.Unit.Cm(1.5997008085250854R))
        TextBox103.Name = "TextBox103"
        TextBox103.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.0430212020874023R), Telerik.Reporting.Drawing.Unit.Cm(0.41471225023269653R))
        TextBox103.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox103.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        TextBox103.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox103.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox103.Value = "= Fields.NomeMae"
        '
        'TextBox104
        '
        TextBox104.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4144738912582397R), Telerik.Reporting.Drawing.Unit.Cm(2.1144115924835205R))
        TextBox104.Name = "TextBox104"
        TextBox104.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.539907455444336R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        TextBox104.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox104.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        TextBox104.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox104.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox104.Value = "= Fields.ResidenciaAluno"
        '
        'TextBox105
        '
        TextBox105.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.700100898742676R), Telerik.Reporting.Drawing.Unit.Cm(2.5998990535736084R))
        TextBox105.Name = "TextBox105"
        TextBox105.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.2995982170104981R), Telerik.Reporting.Drawing.Unit.Cm(0.40000140666961669R))
        TextBox105.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox105.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        TextBox105.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox105.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox105.Value = "= Fields.TelefoneAluno"
        '
        'TextBox106
        '
        TextBox106.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.997909545898438R), Telerik.Reporting.Drawing.Unit.Cm(2.5998990535736084R))
        TextBox106.Name = "TextBox106"
        TextBox106.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.9564714431762695R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        TextBox106.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox106.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        TextBox106.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox106.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox106.Value = "= Fields.Email"
        '
        'SubIdentAluno
        '
        Me.DataSource = Me.ObjectDataSource1
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {DetailSection})
        Me.Name = "SubDisciplinaFrequenciaFacultativa"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    Private WithEvents TextBox9 As Telerik.Reporting.TextBox
    Private WithEvents TextBox14 As Telerik.Reporting.TextBox
    Private WithEvents TextBox15 As Telerik.Reporting.TextBox
    Private WithEvents TextBox18 As Telerik.Reporting.TextBox
    Private WithEvents TextBox23 As Telerik.Reporting.TextBox
    Private WithEvents TextBox29 As Telerik.Reporting.TextBox
    Private WithEvents TextBox31 As Telerik.Reporting.TextBox
    Private WithEvents TextBox91 As Telerik.Reporting.TextBox
    Private WithEvents TextBox94 As Telerik.Reporting.TextBox
    Private WithEvents TextBox96 As Telerik.Reporting.TextBox
    Private WithEvents TextBox97 As Telerik.Reporting.TextBox
    Private WithEvents TextBox98 As Telerik.Reporting.TextBox
    Private WithEvents TextBox99 As Telerik.Reporting.TextBox
    Private WithEvents TextBox100 As Telerik.Reporting.TextBox
End Class
End Namespace

Namespace Relatorios.Alunos.S23
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Relatorio))
        Dim group11 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group12 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group13 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group14 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        '~~ TextBox80
        Me.TextBox80.Style.Font.Bold = True
        Me.TextBox80.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox80.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox80.Value = "=Fields.Aluno_PaiContacto"
        '~~ TextBox81
        Me.TextBox81.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(18.4809723, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.80040085, Decimal)))
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(3.22320008, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.449999988, Decimal)))
        Me.TextBox81.Style.Font.Bold = True
        Me.TextBox81.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox81.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox81.Value = "=Fields.Aluno_MaeContacto"
        '~~ TextBox82
        Me.TextBox82.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(10.1200733, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.899999559, Decimal)))
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(4.5707941, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.449999988, Decimal)))
        Me.TextBox82.Style.Font.Bold = True
        Me.TextBox82.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox82.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox82.Value = "=Fields.Aluno_NaturConcelho"
        '~~ TextBox69
        Me.TextBox69.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(15.3305645, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.35020053, Decimal)))
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(3.14980602, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.449999988, Decimal)))
        Me.TextBox69.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox69.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox69.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox69.Value = "Contacto"
        '~~ TextBox84
        Me.TextBox84.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.39999962, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.35020053, Decimal)))
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(12.2599735, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.449999988, Decimal)))
        Me.TextBox84.Style.Font.Bold = True
        Me.TextBox84.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox84.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox84.Value = "=Fields.Aluno_PaiNome"
        '~~ TextBox85
        Me.TextBox85.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.39999962, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.80040085, Decimal)))
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(12.2599735, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.449999988, Decimal)))
        Me.TextBox85.Style.Font.Bold = True
        Me.TextBox85.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox85.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox85.Value = "=Fields.Aluno_MaeNome"
        '~~ pnlTop
        Me.pnlTop.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTitulo, Me.picPOCH})
        Me.pnlTop.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.8999002, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.2616316E-08, Decimal)))
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(24.7969875, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.9999, Decimal)))
        '~~ txtTitulo
        Me.txtTitulo.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtTitulo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0, Decimal)))
        Me.txtTitulo.Name = "txtTitulo"
        Me.txtTitulo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(14.2000008, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.9999, Decimal)))
        Me.txtTitulo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14)
        Me.txtTitulo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitulo.Value = "Titulo Escola - Relatório"
        '~~ picPOCH
        Me.picPOCH.Docking = Telerik.Reporting.DockingStyle.Right
        Me.picPOCH.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(19.2397957, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0, Decimal)))
        Me.picPOCH.Name = "picPOCH"
        Me.picPOCH.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(5.55719233, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.9999, Decimal)))
        Me.picPOCH.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        Me.picPOCH.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        '~~ picLogoEscola
        Me.picLogoEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.picLogoEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.09989983, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.099899940192699432, Decimal)))
        Me.picLogoEscola.Name = "picLogoEscola"
        Me.picLogoEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.5999999, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(3.69979954, Decimal)))
        Me.picLogoEscola.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '~~ Panel10
        Me.Panel10.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pnlEE, Me.TextBox86})
        Me.Panel10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.90000057, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(3.50000048, Decimal)))
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(24.8, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.40019941, Decimal)))
        Me.Panel10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel10.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5)
        '~~ pnlEE
        Me.pnlEE.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox72, Me.TextBox73, Me.TextBox74, Me.TextBox75, Me.TextBox87, Me.TextBox88, Me.TextBox89, Me.TextBox90})
        Me.pnlEE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.000100123085, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.450200229, Decimal)))
        Me.pnlEE.Name = "pnlEE"
        Me.pnlEE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(24.653345, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.949999273, Decimal)))
        '~~ TextBox72
        Me.TextBox72.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.0300619565, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(6.30815799E-09, Decimal)))
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.28003812, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.449999988, Decimal)))
        Me.TextBox72.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox72.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox72.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox72.Value = "Nome completo"
        '~~ TextBox73
        Me.TextBox73.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.0300615523, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.450099289, Decimal)))
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.28003836, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.449999988, Decimal)))
        Me.TextBox73.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox73.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox73.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox73.Value = "Residente em"
        '~~ TextBox74
        Me.TextBox74.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(14.4001007, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(6.30815799E-09, Decimal)))
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(1.61290061, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.449999988, Decimal)))
        Me.TextBox74.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox74.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox74.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox74.Value = "Telefone"
        '~~ TextBox75
        Me.TextBox75.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(19.2395935, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(6.30815799E-09, Decimal)))
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(1.61289895, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.449999988, Decimal)))
        Me.TextBox75.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox75.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox75.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox75.Value = "Telemóvel"
        '~~ TextBox87
        Me.TextBox87.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.31046605, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(4.03722112E-07, Decimal)))
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(10.000001, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.449999988, Decimal)))
        Me.TextBox87.Style.Font.Bold = True
        Me.TextBox87.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox87.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox87.Value = "=Fields.EE_Nome"
        '~~ TextBox88
        Me.TextBox88.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.31046605, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.450200259685516, Decimal)))
        Me.TextBox88.Multiline = False
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(21.7497616, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.449999988, Decimal)))
        Me.TextBox88.Style.Font.Bold = True
        Me.TextBox88.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox88.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox88.TextWrap = False
        Me.TextBox88.Value = "=Fields.EE_Residencia"
        '~~ TextBox89
        Me.TextBox89.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(16.0132008, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(6.30815799E-09, Decimal)))
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.82639289, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.449999988, Decimal)))
        Me.TextBox89.Style.Font.Bold = True
        Me.TextBox89.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox89.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox89.Value = "=Fields.EE_Tlf"
        '~~ TextBox90
        Me.TextBox90.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(20.8526936, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(8.07444223E-07, Decimal)))
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.82639289, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.449999988, Decimal)))
        Me.TextBox90.Style.Font.Bold = True
        Me.TextBox90.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox90.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox90.Value = "=Fields.EE_Tlmvl"
        '~~ TextBox86
        Me.TextBox86.Docking = Telerik.Reporting.DockingStyle.Top
        Me.TextBox86.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0, Decimal)))
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(24.8, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.449999988, Decimal)))
        Me.TextBox86.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox86.Style.Font.Bold = True
        Me.TextBox86.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox86.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox86.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox86.Value = "Identificação do Encarregado de Educação"
        '~~ ReportFooterSection1
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(CType(3.20624899, Decimal))
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel6})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        '~~ Panel6
        Me.Panel6.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox37, Me.TextBox41, Me.TextBox43, Me.TextBox44, Me.TextBox46, Me.TextBox48, Me.TextBox50, Me.TextBox52, Me.TextBox54, Me.TextBox36})
        Me.Panel6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.270732403, Decimal)))
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(27.7029076, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(2.93541598, Decimal)))
        '~~ TextBox37
        Me.TextBox37.Angle = 0.0R
        Me.TextBox37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(19.9475021, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.00010012308484874666, Decimal)))
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(7.7495909, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.500000179, Decimal)))
        Me.TextBox37.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox37.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox37.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox37.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.TextBox37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox37.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox37.Value = "em: {Fields.Transferencia_Data}"
        '~~ TextBox41
        Me.TextBox41.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.03551650047302, Decimal)))
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(13.6000004, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.35000002, Decimal)))
        Me.TextBox41.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox41.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox41.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox41.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox41.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.TextBox41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox41.Value = resources.GetString("TextBox41.Value")
        '~~ TextBox43
        Me.TextBox43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.623233079, Decimal)))
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(13.5999994, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.412083268, Decimal)))
        Me.TextBox43.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox43.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox43.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox43.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox43.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox43.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.TextBox43.Style.Font.Bold = True
        Me.TextBox43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox43.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox43.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox43.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox43.Value = "Observações/ Ocorrências diversas"
        '~~ TextBox44
        Me.TextBox44.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(2.43551659584045, Decimal)))
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(19.6000004, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.449999988, Decimal)))
        Me.TextBox44.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox44.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox44.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox44.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox44.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.TextBox44.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox44.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox44.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox44.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox44.Value = resources.GetString("TextBox44.Value")
        '~~ TextBox46
        Me.TextBox46.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(19.9500008, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(2.43000007, Decimal)))
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(7.7529068, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.498751044, Decimal)))
        Me.TextBox46.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox46.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox46.Value = "MCD: Média aritmética simples das disciplinas curriculares;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PAT: Prova aptidão tecnológica;  CFC: Classificaçã" & _
            "o final do curso"
        '~~ TextBox48
        Me.TextBox48.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(14.3590279, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.63551593, Decimal)))
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(4.85269879, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.412082999, Decimal)))
        Me.TextBox48.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox48.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox48.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox48.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox48.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox48.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.TextBox48.Style.Font.Bold = True
        Me.TextBox48.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox48.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox48.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox48.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox48.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox48.Value = "Passado diploma"
        '~~ TextBox50
        Me.TextBox50.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(14.3590298, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.04779935, Decimal)))
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(4.8499999, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.35000002, Decimal)))
        Me.TextBox50.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox50.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox50.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox50.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox50.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.TextBox50.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox50.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(10)
        Me.TextBox50.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox50.Value = "em {IsNull(Fields.PassadoDiploma_data,""___/___/_____"")}" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Livro: {IsNull(Fields.PassadoDiploma_livro,""_____"")}" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fls: {IsNull(Fields.PassadoDiploma_folhas,""_______"")}"
        '~~ TextBox52
        Me.TextBox52.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(19.9475021, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.03551650047302, Decimal)))
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(7.75, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.35000002, Decimal)))
        Me.TextBox52.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox52.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox52.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox52.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox52.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.TextBox52.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox52.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(10)
        Me.TextBox52.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox52.Value = resources.GetString("TextBox52.Value")
        '~~ TextBox54
        Me.TextBox54.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(19.9475021, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.62323224544525146, Decimal)))
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(7.74959135, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.412082999, Decimal)))
        Me.TextBox54.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox54.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox54.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox54.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox54.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox54.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.TextBox54.Style.Font.Bold = True
        Me.TextBox54.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox54.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox54.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox54.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox54.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox54.Value = "Conclusão"
        '~~ TextBox36
        Me.TextBox36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.00010012308484874666, Decimal)))
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(19.9436035, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.500000179, Decimal)))
        Me.TextBox36.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox36.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox36.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox36.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.TextBox36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox36.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox36.Value = "Transferência para a escola: {Fields.Transferencia_Escola}"
        '~~ PageFooterSection1
        Me.PageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(CType(0.532291472, Decimal))
        Me.PageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtIDRelatorio, Me.txtImpresso})
        Me.PageFooterSection1.Name = "PageFooterSection1"
        '~~ txtIDRelatorio
        Me.txtIDRelatorio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.132291659712791, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.0323930494487286, Decimal)))
        Me.txtIDRelatorio.Name = "txtIDRelatorio"
        Me.txtIDRelatorio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(4, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.399900198, Decimal)))
        Me.txtIDRelatorio.Style.Color = System.Drawing.Color.Gray
        Me.txtIDRelatorio.Style.Font.Bold = False
        Me.txtIDRelatorio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.txtIDRelatorio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtIDRelatorio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtIDRelatorio.Value = ""
        '~~ txtImpresso
        Me.txtImpresso.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(20.7566624, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.0322929248213768, Decimal)))
        Me.txtImpresso.Name = "txtImpresso"
        Me.txtImpresso.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(6.79979944, Decimal)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.400000215, Decimal)))
        Me.txtImpresso.Style.Color = System.Drawing.Color.Gray
        Me.txtImpresso.Style.Font.Bold = False
        Me.txtImpresso.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.txtImpresso.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtImpresso.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '~~ ObjectDataSource1
        Me.ObjectDataSource1.DataSource = GetType(Formula)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '~~ Relatorio
        Me.DataSource = Me.ObjectDataSource1
        group11.GroupFooter = Me.groupFooterSection
        group11.GroupHeader = Me.groupHeaderSection
        group11.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        group11.Name = "group11"
        group12.GroupFooter = Me.groupFooterSection1
        group12.GroupHeader = Me.groupHeaderSection1
        group12.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        group12.Name = "group12"
        group13.GroupFooter = Me.groupFooterSection2
        group13.GroupHeader = Me.groupHeaderSection2
        group13.Name = "group13"
        group14.GroupFooter = Me.groupFooterSection3
        group14.GroupHeader = Me.groupHeaderSection3
        group14.Name = "group14"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group11, group12, group13, group14})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.groupHeaderSection1, Me.groupFooterSection1, Me.groupHeaderSection2, Me.groupFooterSection2, Me.groupHeaderSection3, Me.groupFooterSection3, Me.detail, Me.ReportHeaderSection1, Me.ReportFooterSection1, Me.PageFooterSection1})
        Me.Name = "S23"
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(CType(10, Decimal)), Telerik.Reporting.Drawing.Unit.Mm(CType(10, Decimal)), Telerik.Reporting.Drawing.Unit.Mm(CType(5, Decimal)), Telerik.Reporting.Drawing.Unit.Mm(CType(5, Decimal)))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(CType(27.7000008, Decimal))
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
End Namespace

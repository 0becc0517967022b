Namespace Relatorios.Alunos.AN20
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Relatorio))
        'Panel42
        '
        Me.Panel42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.977615356445312R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        '
        'TextBox41
        '
        Me.TextBox41.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.TextBox41.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.229813814163208R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox41.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox41.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox41.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox41.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox41.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox41.Style.Color = System.Drawing.Color.Navy
        Me.TextBox41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox41.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox41.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox41, "TextBox41")
        '
        'txtNIFMae
        '
        Me.txtNIFMae.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.txtNIFMae.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.229813814163208R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNIFMae.Name = "txtNIFMae"
        Me.txtNIFMae.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.310186862945557R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtNIFMae.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtNIFMae.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNIFMae.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNIFMae.Style.Color = System.Drawing.Color.Black
        Me.txtNIFMae.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNIFMae.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNIFMae.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtNIFMae, "txtNIFMae")
        '
        'TextBox143
        '
        Me.TextBox143.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.TextBox143.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.540000915527344R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox143.Name = "TextBox143"
        Me.TextBox143.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.437006950378418R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        Me.TextBox143.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox143.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox143.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox143.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox143.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        resources.ApplyResources(Me.TextBox143, "TextBox143")
        '
        'Panel41
        '
        Me.Panel41.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel41.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox47, Me.txtNacionalidadeMae, Me.TextBox142})
        Me.Panel41.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.828845977783203R))
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.977615356445312R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        '
        'TextBox47
        '
        Me.TextBox47.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.TextBox47.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.229813814163208R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox47.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox47.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox47.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox47.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox47.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox47.Style.Color = System.Drawing.Color.Navy
        Me.TextBox47.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox47.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox47.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox47, "TextBox47")
        '
        'txtNacionalidadeMae
        '
        Me.txtNacionalidadeMae.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.txtNacionalidadeMae.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.229813814163208R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNacionalidadeMae.Name = "txtNacionalidadeMae"
        Me.txtNacionalidadeMae.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.310186862945557R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtNacionalidadeMae.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtNacionalidadeMae.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNacionalidadeMae.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNacionalidadeMae.Style.Color = System.Drawing.Color.Black
        Me.txtNacionalidadeMae.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNacionalidadeMae.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNacionalidadeMae.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtNacionalidadeMae, "txtNacionalidadeMae")
        '
        'TextBox142
        '
        Me.TextBox142.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.TextBox142.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.540000915527344R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox142.Name = "TextBox142"
        Me.TextBox142.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.437006950378418R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        Me.TextBox142.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox142.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox142.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox142.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox142.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        resources.ApplyResources(Me.TextBox142, "TextBox142")
        '
        'Panel11
        '
        Me.Panel11.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel11.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox48, Me.txtNaturalidadeMae, Me.TextBox102})
        Me.Panel11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.2288453578948975R))
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.977615356445312R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        '
        'TextBox48
        '
        Me.TextBox48.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.TextBox48.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.229813814163208R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox48.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox48.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox48.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox48.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox48.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox48.Style.Color = System.Drawing.Color.Navy
        Me.TextBox48.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox48.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox48.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox48, "TextBox48")
        '
        'txtNaturalidadeMae
        '
        Me.txtNaturalidadeMae.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.txtNaturalidadeMae.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.229813814163208R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNaturalidadeMae.Name = "txtNaturalidadeMae"
        Me.txtNaturalidadeMae.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.310186862945557R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtNaturalidadeMae.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtNaturalidadeMae.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNaturalidadeMae.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNaturalidadeMae.Style.Color = System.Drawing.Color.Black
        Me.txtNaturalidadeMae.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNaturalidadeMae.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNaturalidadeMae.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtNaturalidadeMae, "txtNaturalidadeMae")
        '
        'TextBox102
        '
        Me.TextBox102.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.TextBox102.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.540000915527344R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.437006950378418R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        Me.TextBox102.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox102.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox102.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox102.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox102.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        resources.ApplyResources(Me.TextBox102, "TextBox102")
        '
        'Panel8
        '
        Me.Panel8.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel8.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox42, Me.txtProfissaoMae, Me.TextBox97})
        Me.Panel8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.6288444995880127R))
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.977615356445312R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        '
        'TextBox42
        '
        Me.TextBox42.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.TextBox42.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.229813814163208R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox42.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox42.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox42.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox42.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox42.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox42.Style.Color = System.Drawing.Color.Navy
        Me.TextBox42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox42, "TextBox42")
        '
        'txtProfissaoMae
        '
        Me.txtProfissaoMae.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.txtProfissaoMae.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.229813814163208R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtProfissaoMae.Name = "txtProfissaoMae"
        Me.txtProfissaoMae.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.310186862945557R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtProfissaoMae.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtProfissaoMae.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtProfissaoMae.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtProfissaoMae.Style.Color = System.Drawing.Color.Black
        Me.txtProfissaoMae.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtProfissaoMae.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtProfissaoMae.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtProfissaoMae, "txtProfissaoMae")
        '
        'TextBox97
        '
        Me.TextBox97.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.TextBox97.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.540000915527344R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.437006950378418R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        Me.TextBox97.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox97.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox97.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox97.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox97.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        resources.ApplyResources(Me.TextBox97, "TextBox97")
        '
        'Panel6
        '
        Me.Panel6.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel6.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox27, Me.txtEntEmpMAe, Me.TextBox100})
        Me.Panel6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(4.028843879699707R))
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.977615356445312R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        '
        'TextBox27
        '
        Me.TextBox27.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.TextBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.229813814163208R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox27.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox27.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox27.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox27.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox27.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox27.Style.Color = System.Drawing.Color.Navy
        Me.TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox27, "TextBox27")
        '
        'txtEntEmpMAe
        '
        Me.txtEntEmpMAe.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.txtEntEmpMAe.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.229813814163208R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtEntEmpMAe.Name = "txtEntEmpMAe"
        Me.txtEntEmpMAe.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.310186862945557R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtEntEmpMAe.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtEntEmpMAe.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtEntEmpMAe.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtEntEmpMAe.Style.Color = System.Drawing.Color.Black
        Me.txtEntEmpMAe.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtEntEmpMAe.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtEntEmpMAe.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtEntEmpMAe, "txtEntEmpMAe")
        '
        'TextBox100
        '
        Me.TextBox100.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.TextBox100.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.540000915527344R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.437006950378418R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox100.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox100.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox100.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox100.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox100.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        resources.ApplyResources(Me.TextBox100, "TextBox100")
        '
        'Panel65
        '
        Me.Panel65.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_EEducacao, Me.Panel40, Me.Panel39, Me.Panel38, Me.Panel60, Me.Panel61, Me.Panel36, Me.Panel37, Me.Panel34, Me.Panel35, Me.Panel33, Me.Panel20})
        Me.Panel65.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(18.059030532836914R))
        Me.Panel65.Name = "Panel65"
        Me.Panel65.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.979999542236328R), Telerik.Reporting.Drawing.Unit.Cm(4.79661750793457R))
        Me.Panel65.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.Panel65.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        '
        'txt_EEducacao
        '
        Me.txt_EEducacao.Docking = Telerik.Reporting.DockingStyle.Top
        Me.txt_EEducacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txt_EEducacao.Name = "txt_EEducacao"
        Me.txt_EEducacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.979999542236328R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txt_EEducacao.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.txt_EEducacao.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_EEducacao.Style.BorderColor.Top = System.Drawing.Color.Gainsboro
        Me.txt_EEducacao.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_EEducacao.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_EEducacao.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_EEducacao.Style.Color = System.Drawing.Color.Navy
        Me.txt_EEducacao.Style.Font.Bold = True
        Me.txt_EEducacao.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_EEducacao.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_EEducacao.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_EEducacao, "txt_EEducacao")
        '
        'Panel40
        '
        Me.Panel40.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel40.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox44, Me.txtGrauParentesco, Me.TextBox140})
        Me.Panel40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.979999542236328R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        '
        'TextBox44
        '
        Me.TextBox44.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.TextBox44.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4855902194976807R), Telerik.Reporting.Drawing.Unit.Cm(0.40000036358833313R))
        Me.TextBox44.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox44.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox44.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox44.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox44.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox44.Style.Color = System.Drawing.Color.Navy
        Me.TextBox44.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox44.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox44.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox44, "TextBox44")
        '
        'txtGrauParentesco
        '
        Me.txtGrauParentesco.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.txtGrauParentesco.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.4855902194976807R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtGrauParentesco.Name = "txtGrauParentesco"
        Me.txtGrauParentesco.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.08422327041626R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtGrauParentesco.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtGrauParentesco.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtGrauParentesco.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtGrauParentesco.Style.Color = System.Drawing.Color.Black
        Me.txtGrauParentesco.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtGrauParentesco.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtGrauParentesco.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtGrauParentesco, "txtGrauParentesco")
        '
        'TextBox140
        '
        Me.TextBox140.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.TextBox140.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.56981372833252R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox140.Name = "TextBox140"
        Me.TextBox140.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.410186767578125R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        Me.TextBox140.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox140.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox140.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox140.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox140.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        resources.ApplyResources(Me.TextBox140, "TextBox140")
        '
        'Panel39
        '
        Me.Panel39.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel39.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox130})
        Me.Panel39.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.7999992370605469R))
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.979999542236328R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        '
        'TextBox130
        '
        Me.TextBox130.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.TextBox130.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.979999542236328R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        Me.TextBox130.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox130.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox130.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox130.Style.Color = System.Drawing.Color.Black
        Me.TextBox130.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox130.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox130.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox130, "TextBox130")
        '
        'Panel38
        '
        Me.Panel38.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel38.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox45, Me.txtNomeEE, Me.TextBox52})
        Me.Panel38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.1999984979629517R))
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.979999542236328R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        '
        'TextBox45
        '
        Me.TextBox45.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.TextBox45.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.200000047683716R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox45.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox45.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox45.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox45.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox45.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox45.Style.Color = System.Drawing.Color.Navy
        Me.TextBox45.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox45.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox45.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox45, "TextBox45")
        '
        'txtNomeEE
        '
        Me.txtNomeEE.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.txtNomeEE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.200000047683716R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNomeEE.Name = "txtNomeEE"
        Me.txtNomeEE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.340000152587891R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtNomeEE.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtNomeEE.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNomeEE.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNomeEE.Style.Color = System.Drawing.Color.Black
        Me.txtNomeEE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNomeEE.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNomeEE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtNomeEE, "txtNomeEE")
        '
        'TextBox52
        '
        Me.TextBox52.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.TextBox52.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.539999961853027R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4376859664917R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox52.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox52.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox52.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox52.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox52.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        resources.ApplyResources(Me.TextBox52, "TextBox52")
        '
        'Panel60
        '
        Me.Panel60.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel60.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox156, Me.txtResidenciaEE, Me.TextBox166})
        Me.Panel60.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.5999977588653564R))
        Me.Panel60.Name = "Panel60"
        Me.Panel60.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.979999542236328R), Telerik.Reporting.Drawing.Unit.Cm(0.4000014066696167R))
        '
        'TextBox156
        '
        Me.TextBox156.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.TextBox156.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox156.Name = "TextBox156"
        Me.TextBox156.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.200000047683716R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox156.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox156.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox156.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox156.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox156.Style.Color = System.Drawing.Color.Navy
        Me.TextBox156.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox156.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox156.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox156, "TextBox156")
        '
        'txtResidenciaEE
        '
        Me.txtResidenciaEE.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.txtResidenciaEE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.200000047683716R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtResidenciaEE.Name = "txtResidenciaEE"
        Me.txtResidenciaEE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.340000152587891R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtResidenciaEE.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtResidenciaEE.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtResidenciaEE.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtResidenciaEE.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtResidenciaEE.Style.Color = System.Drawing.Color.Black
        Me.txtResidenciaEE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtResidenciaEE.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtResidenciaEE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtResidenciaEE, "txtResidenciaEE")
        '
        'TextBox166
        '
        Me.TextBox166.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.TextBox166.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.539999961853027R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox166.Name = "TextBox166"
        Me.TextBox166.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.440000534057617R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox166.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox166.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox166.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox166.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox166.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        resources.ApplyResources(Me.TextBox166, "TextBox166")
        '
        'Panel61
        '
        Me.Panel61.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel61.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox167, Me.txtCodigoPostalEE, Me.TextBox169})
        Me.Panel61.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.9999991655349731R))
        Me.Panel61.Name = "Panel61"
        Me.Panel61.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.979999542236328R), Telerik.Reporting.Drawing.Unit.Cm(0.39662307500839233R))
        '
        'TextBox167
        '
        Me.TextBox167.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.TextBox167.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox167.Name = "TextBox167"
        Me.TextBox167.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.200000047683716R), Telerik.Reporting.Drawing.Unit.Cm(0.39662307500839233R))
        Me.TextBox167.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox167.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox167.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox167.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox167.Style.Color = System.Drawing.Color.Navy
        Me.TextBox167.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox167.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox167.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox167, "TextBox167")
    End Sub
End Class
End Namespace

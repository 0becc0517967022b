Namespace Relatorios.Alunos.AN20
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Relatorio))
        Me.TextBox121.Style.Color = System.Drawing.Color.Navy
        Me.TextBox121.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox121.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox121.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox121, "TextBox121")
        Me.txtNacionalidadePai.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNacionalidadePai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.2298138141632082R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNacionalidadePai.Name = "txtNacionalidadePai"
        Me.txtNacionalidadePai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.3101868629455566R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtNacionalidadePai.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtNacionalidadePai.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtNacionalidadePai.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtNacionalidadePai.Style.Color = System.Drawing.Color.Black
        Me.txtNacionalidadePai.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNacionalidadePai.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNacionalidadePai.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtNacionalidadePai, "txtNacionalidadePai")
        Me.TextBox148.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox148.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5400009155273438R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox148.Name = "TextBox148"
        Me.TextBox148.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4428014755249023R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox148.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox148.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox148.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox148.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox148.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        resources.ApplyResources(Me.TextBox148, "TextBox148")
        Me.Panel47.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel47.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox147, Me.txtNaturalidadePai, Me.TextBox150})
        Me.Panel47.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.2088453769683838R))
        Me.Panel47.Name = "Panel47"
        Me.Panel47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.979999542236328R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        Me.TextBox147.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox147.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox147.Name = "TextBox147"
        Me.TextBox147.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2298138141632082R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox147.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox147.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox147.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox147.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox147.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox147.Style.Color = System.Drawing.Color.Navy
        Me.TextBox147.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox147.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox147.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox147, "TextBox147")
        Me.txtNaturalidadePai.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNaturalidadePai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.2298138141632082R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNaturalidadePai.Name = "txtNaturalidadePai"
        Me.txtNaturalidadePai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.3101868629455566R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtNaturalidadePai.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtNaturalidadePai.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtNaturalidadePai.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtNaturalidadePai.Style.Color = System.Drawing.Color.Black
        Me.txtNaturalidadePai.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNaturalidadePai.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNaturalidadePai.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtNaturalidadePai, "txtNaturalidadePai")
        Me.TextBox150.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox150.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5400009155273438R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox150.Name = "TextBox150"
        Me.TextBox150.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4428014755249023R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox150.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox150.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox150.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox150.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox150.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        resources.ApplyResources(Me.TextBox150, "TextBox150")
        Me.Panel48.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel48.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox149, Me.txtProfissaoPai, Me.TextBox152})
        Me.Panel48.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.6088445186614990R))
        Me.Panel48.Name = "Panel48"
        Me.Panel48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.979999542236328R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        Me.TextBox149.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox149.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox149.Name = "TextBox149"
        Me.TextBox149.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2298138141632082R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox149.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox149.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox149.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox149.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox149.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox149.Style.Color = System.Drawing.Color.Navy
        Me.TextBox149.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox149.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox149.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox149, "TextBox149")
        Me.txtProfissaoPai.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtProfissaoPai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.2298138141632082R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtProfissaoPai.Name = "txtProfissaoPai"
        Me.txtProfissaoPai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.3099865913391113R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtProfissaoPai.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtProfissaoPai.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtProfissaoPai.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtProfissaoPai.Style.Color = System.Drawing.Color.Black
        Me.txtProfissaoPai.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtProfissaoPai.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtProfissaoPai.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtProfissaoPai, "txtProfissaoPai")
        Me.TextBox152.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox152.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.539800643920898R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox152.Name = "TextBox152"
        Me.TextBox152.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4428014755249023R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox152.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox152.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox152.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox152.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox152.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        resources.ApplyResources(Me.TextBox152, "TextBox152")
        Me.Panel3.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox23, Me.txtEntEmpPai, Me.TextBox25})
        Me.Panel3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(4.0088438987731934R))
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.979999542236328R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        Me.TextBox23.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2298138141632082R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox23.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox23.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox23.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox23.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox23.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox23.Style.Color = System.Drawing.Color.Navy
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox23, "TextBox23")
        Me.txtEntEmpPai.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtEntEmpPai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.2298138141632082R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtEntEmpPai.Name = "txtEntEmpPai"
        Me.txtEntEmpPai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.3101868629455566R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtEntEmpPai.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtEntEmpPai.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtEntEmpPai.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtEntEmpPai.Style.Color = System.Drawing.Color.Black
        Me.txtEntEmpPai.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtEntEmpPai.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtEntEmpPai.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtEntEmpPai, "txtEntEmpPai")
        Me.TextBox25.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5400009155273438R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4428014755249023R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox25.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox25.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox25.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox25.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox25.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        resources.ApplyResources(Me.TextBox25, "TextBox25")
        Me.Panel64.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_mae, Me.Panel10, Me.Panel58, Me.Panel59, Me.Panel44, Me.Panel43, Me.Panel42, Me.Panel41, Me.Panel11, Me.Panel8, Me.Panel6})
        Me.Panel64.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.029813667759299278R), Telerik.Reporting.Drawing.Unit.Cm(12.999999046325684R))
        Me.Panel64.Name = "Panel64"
        Me.Panel64.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.977615356445312R), Telerik.Reporting.Drawing.Unit.Cm(4.4288430213928223R))
        Me.Panel64.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.Panel64.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txt_mae.Docking = Telerik.Reporting.DockingStyle.Top
        Me.txt_mae.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txt_mae.Name = "txt_mae"
        Me.txt_mae.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.977615356445312R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txt_mae.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.txt_mae.Style.BorderColor.Bottom = System.Drawing.Color.Gainsboro
        Me.txt_mae.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_mae.Style.BorderColor.Top = System.Drawing.Color.Gainsboro
        Me.txt_mae.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txt_mae.Style.Color = System.Drawing.Color.Navy
        Me.txt_mae.Style.Font.Bold = True
        Me.txt_mae.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_mae.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_mae.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_mae, "txt_mae")
        Me.Panel10.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel10.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_maeNome, Me.txtNomeMae, Me.TextBox38})
        Me.Panel10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.977615356445312R), Telerik.Reporting.Drawing.Unit.Cm(0.40884831547737122R))
        Me.Panel10.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.Panel10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txt_maeNome.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txt_maeNome.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txt_maeNome.Name = "txt_maeNome"
        Me.txt_maeNome.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2298138141632082R), Telerik.Reporting.Drawing.Unit.Cm(0.40884831547737122R))
        Me.txt_maeNome.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_maeNome.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txt_maeNome.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_maeNome.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_maeNome.Style.Color = System.Drawing.Color.Navy
        Me.txt_maeNome.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_maeNome.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_maeNome.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_maeNome, "txt_maeNome")
        Me.txtNomeMae.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNomeMae.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.2298138141632082R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNomeMae.Name = "txtNomeMae"
        Me.txtNomeMae.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.3101868629455566R), Telerik.Reporting.Drawing.Unit.Cm(0.40884831547737122R))
        Me.txtNomeMae.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtNomeMae.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtNomeMae.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtNomeMae.Style.Color = System.Drawing.Color.Black
        Me.txtNomeMae.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNomeMae.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNomeMae.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtNomeMae, "txtNomeMae")
        Me.TextBox38.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5400009155273438R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4370069503784180R), Telerik.Reporting.Drawing.Unit.Cm(0.40884831547737122R))
        Me.TextBox38.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox38.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox38.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox38.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox38.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        resources.ApplyResources(Me.TextBox38, "TextBox38")
        Me.Panel58.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel58.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox160, Me.txtResidenciaMae, Me.TextBox163})
        Me.Panel58.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.80884832143783569R))
        Me.Panel58.Name = "Panel58"
        Me.Panel58.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.977615356445312R), Telerik.Reporting.Drawing.Unit.Cm(0.40999999642372131R))
        Me.Panel58.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.Panel58.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox160.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox160.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox160.Name = "TextBox160"
        Me.TextBox160.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2298138141632082R), Telerik.Reporting.Drawing.Unit.Cm(0.40999999642372131R))
        Me.TextBox160.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox160.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox160.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox160.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox160.Style.Color = System.Drawing.Color.Navy
        Me.TextBox160.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox160.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox160.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox160, "TextBox160")
        Me.txtResidenciaMae.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtResidenciaMae.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.2298138141632082R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtResidenciaMae.Name = "txtResidenciaMae"
        Me.txtResidenciaMae.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.3101868629455566R), Telerik.Reporting.Drawing.Unit.Cm(0.40999999642372131R))
        Me.txtResidenciaMae.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtResidenciaMae.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtResidenciaMae.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtResidenciaMae.Style.Color = System.Drawing.Color.Black
        Me.txtResidenciaMae.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtResidenciaMae.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtResidenciaMae.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtResidenciaMae, "txtResidenciaMae")
        Me.TextBox163.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox163.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5400009155273438R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox163.Name = "TextBox163"
        Me.TextBox163.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4370069503784180R), Telerik.Reporting.Drawing.Unit.Cm(0.40999999642372131R))
        Me.TextBox163.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox163.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox163.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox163.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox163.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        resources.ApplyResources(Me.TextBox163, "TextBox163")
        Me.Panel59.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel59.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox161, Me.txtCodPostalMae, Me.TextBox164})
        Me.Panel59.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.2188483476638794R))
        Me.Panel59.Name = "Panel59"
        Me.Panel59.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.977615356445312R), Telerik.Reporting.Drawing.Unit.Cm(0.40999999642372131R))
        Me.Panel59.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.Panel59.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox161.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox161.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox161.Name = "TextBox161"
        Me.TextBox161.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2298138141632082R), Telerik.Reporting.Drawing.Unit.Cm(0.40999999642372131R))
        Me.TextBox161.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox161.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox161.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox161.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox161.Style.Color = System.Drawing.Color.Navy
        Me.TextBox161.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox161.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox161.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox161, "TextBox161")
        Me.txtCodPostalMae.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtCodPostalMae.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.2298138141632082R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtCodPostalMae.Name = "txtCodPostalMae"
        Me.txtCodPostalMae.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.3101868629455566R), Telerik.Reporting.Drawing.Unit.Cm(0.40999999642372131R))
        Me.txtCodPostalMae.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtCodPostalMae.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtCodPostalMae.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtCodPostalMae.Style.Color = System.Drawing.Color.Black
        Me.txtCodPostalMae.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtCodPostalMae.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtCodPostalMae.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtCodPostalMae, "txtCodPostalMae")
        Me.TextBox164.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox164.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5400009155273438R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox164.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4370069503784180R), Telerik.Reporting.Drawing.Unit.Cm(0.40999999642372131R))
        Me.TextBox164.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox164.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox164.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox164.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox164.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        resources.ApplyResources(Me.TextBox164, "TextBox164")
        Me.Panel44.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel44.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox39, Me.txtTelfMae, Me.TextBox145})
        Me.Panel44.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.6288483142852783R))
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.977615356445312R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        Me.TextBox39.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox39.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2298138141632082R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox39.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox39.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox39.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox39.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox39.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox39.Style.Color = System.Drawing.Color.Navy
        Me.TextBox39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox39.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox39.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox39, "TextBox39")
        Me.txtTelfMae.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtTelfMae.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.2298138141632082R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtTelfMae.Name = "txtTelfMae"
        Me.txtTelfMae.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.3101868629455566R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtTelfMae.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtTelfMae.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtTelfMae.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtTelfMae.Style.Color = System.Drawing.Color.Black
        Me.txtTelfMae.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTelfMae.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtTelfMae.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtTelfMae, "txtTelfMae")
        Me.TextBox145.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox145.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5400009155273438R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox145.Name = "TextBox145"
        Me.TextBox145.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4370069503784180R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        Me.TextBox145.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox145.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox145.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox145.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox145.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        resources.ApplyResources(Me.TextBox145, "TextBox145")
        Me.Panel43.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel43.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox40, Me.txtEmailMae, Me.TextBox144})
        Me.Panel43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.0288474559783936R))
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.977615356445312R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        Me.TextBox40.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2298138141632082R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox40.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox40.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox40.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox40.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox40.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox40.Style.Color = System.Drawing.Color.Navy
        Me.TextBox40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox40, "TextBox40")
        Me.txtEmailMae.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtEmailMae.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.2298138141632082R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtEmailMae.Name = "txtEmailMae"
        Me.txtEmailMae.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.3101868629455566R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtEmailMae.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtEmailMae.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtEmailMae.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtEmailMae.Style.Color = System.Drawing.Color.Black
        Me.txtEmailMae.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtEmailMae.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtEmailMae.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtEmailMae, "txtEmailMae")
        Me.TextBox144.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox144.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5400009155273438R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox144.Name = "TextBox144"
        Me.TextBox144.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4370069503784180R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        Me.TextBox144.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox144.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox144.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox144.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox144.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        resources.ApplyResources(Me.TextBox144, "TextBox144")
        Me.Panel42.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel42.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox41, Me.txtNIFMae, Me.TextBox143})
        Me.Panel42.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.4288468360900879R))
        Me.Panel42.Name = "Panel42"
    End Sub
End Class
End Namespace

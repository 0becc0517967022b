Imports System.ComponentModel
Imports System.Drawing
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Namespace Relatorios.Alunos.EB008SELSATEC
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Relatorio))
        Me.Panel25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.05135961E-09!), Telerik.Reporting.Drawing.Unit.Cm(12.732814!))
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.943235!), Telerik.Reporting.Drawing.Unit.Cm(3.6386936!))
        Me.txt_mae.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txt_mae.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txt_mae.Name = "txt_mae"
        Me.txt_mae.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46999999880790710632455696451812), Telerik.Reporting.Drawing.Unit.Cm(3.6386936!))
        Me.txt_mae.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.txt_mae.Style.BorderColor.Bottom = System.Drawing.Color.Gainsboro
        Me.txt_mae.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_mae.Style.BorderColor.Top = System.Drawing.Color.Gainsboro
        Me.txt_mae.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_mae.Style.Color = System.Drawing.Color.Navy
        Me.txt_mae.Style.Font.Bold = True
        Me.txt_mae.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_mae.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_mae.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_mae, "txt_mae")
        Me.Panel10.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_maeNome, Me.txtNomeMae, Me.TextBox38})
        Me.Panel10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.494270831!), Telerik.Reporting.Drawing.Unit.Cm(0.000100123083!))
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.4465599!), Telerik.Reporting.Drawing.Unit.Cm(0.4088483!))
        Me.Panel10.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.Panel10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_maeNome.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txt_maeNome.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txt_maeNome.Name = "txt_maeNome"
        Me.txt_maeNome.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1999!), Telerik.Reporting.Drawing.Unit.Cm(0.4088483!))
        Me.txt_maeNome.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_maeNome.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_maeNome.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_maeNome.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_maeNome.Style.Color = System.Drawing.Color.Navy
        Me.txt_maeNome.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_maeNome.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_maeNome.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_maeNome, "txt_maeNome")
        Me.txtNomeMae.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNomeMae.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.1999!), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNomeMae.Name = "txtNomeMae"
        Me.txtNomeMae.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.88363791!), Telerik.Reporting.Drawing.Unit.Cm(0.4088483!))
        Me.txtNomeMae.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtNomeMae.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNomeMae.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNomeMae.Style.Color = System.Drawing.Color.Black
        Me.txtNomeMae.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNomeMae.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNomeMae.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtNomeMae, "txtNomeMae")
        Me.TextBox38.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.08353806!), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.36302185!), Telerik.Reporting.Drawing.Unit.Cm(0.4088483!))
        Me.TextBox38.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox38.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox38.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox38.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox38.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        resources.ApplyResources(Me.TextBox38, "TextBox38")
        Me.Panel41.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox47, Me.txtNacionalidadeMae, Me.TextBox142})
        Me.Panel41.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.494270831!), Telerik.Reporting.Drawing.Unit.Cm(2.43839431!))
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.448765!), Telerik.Reporting.Drawing.Unit.Cm(0.3999993!))
        Me.TextBox47.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox47.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.48559022!), Telerik.Reporting.Drawing.Unit.Cm(0.400000364!))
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
        Me.txtNacionalidadeMae.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNacionalidadeMae.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.48559022!), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNacionalidadeMae.Name = "txtNacionalidadeMae"
        Me.txtNacionalidadeMae.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.60015059!), Telerik.Reporting.Drawing.Unit.Cm(0.399999797!))
        Me.txtNacionalidadeMae.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtNacionalidadeMae.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNacionalidadeMae.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNacionalidadeMae.Style.Color = System.Drawing.Color.Black
        Me.txtNacionalidadeMae.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNacionalidadeMae.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNacionalidadeMae.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtNacionalidadeMae, "txtNacionalidadeMae")
        Me.TextBox142.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox142.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.08574104!), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox142.Name = "TextBox142"
        Me.TextBox142.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.363022!), Telerik.Reporting.Drawing.Unit.Cm(0.3999993!))
        Me.TextBox142.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox142.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox142.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox142.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox142.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        resources.ApplyResources(Me.TextBox142, "TextBox142")
        Me.Panel43.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox40, Me.txtEmailMae, Me.TextBox144})
        Me.Panel43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.494270831!), Telerik.Reporting.Drawing.Unit.Cm(1.63799965!))
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.4487629!), Telerik.Reporting.Drawing.Unit.Cm(0.3999993!))
        Me.TextBox40.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.19000006!), Telerik.Reporting.Drawing.Unit.Cm(0.400000006!))
        Me.TextBox40.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox40.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox40.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox40.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox40.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox40.Style.Color = System.Drawing.Color.Navy
        Me.TextBox40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox40, "TextBox40")
        Me.txtEmailMae.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtEmailMae.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.19000006!), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtEmailMae.Name = "txtEmailMae"
        Me.txtEmailMae.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.89574!), Telerik.Reporting.Drawing.Unit.Cm(0.399999797!))
        Me.txtEmailMae.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtEmailMae.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtEmailMae.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtEmailMae.Style.Color = System.Drawing.Color.Black
        Me.txtEmailMae.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtEmailMae.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtEmailMae.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtEmailMae, "txtEmailMae")
        Me.TextBox144.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox144.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.08574009!), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox144.Name = "TextBox144"
        Me.TextBox144.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.363022!), Telerik.Reporting.Drawing.Unit.Cm(0.3999993!))
        Me.TextBox144.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox144.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox144.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox144.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox144.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        resources.ApplyResources(Me.TextBox144, "TextBox144")
        Me.Panel42.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox41, Me.txtNIFMae, Me.TextBox143})
        Me.Panel42.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.494270831!), Telerik.Reporting.Drawing.Unit.Cm(2.03819919!))
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.4487629!), Telerik.Reporting.Drawing.Unit.Cm(0.3999993!))
        Me.TextBox41.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox41.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.19000006!), Telerik.Reporting.Drawing.Unit.Cm(0.400000006!))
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
        Me.txtNIFMae.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNIFMae.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.19000006!), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNIFMae.Name = "txtNIFMae"
        Me.txtNIFMae.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.89574!), Telerik.Reporting.Drawing.Unit.Cm(0.399999797!))
        Me.txtNIFMae.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtNIFMae.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNIFMae.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNIFMae.Style.Color = System.Drawing.Color.Black
        Me.txtNIFMae.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNIFMae.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNIFMae.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtNIFMae, "txtNIFMae")
        Me.TextBox143.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox143.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.08574009!), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox143.Name = "TextBox143"
        Me.TextBox143.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.363022!), Telerik.Reporting.Drawing.Unit.Cm(0.3999993!))
        Me.TextBox143.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox143.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox143.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox143.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox143.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        resources.ApplyResources(Me.TextBox143, "TextBox143")
        Me.Panel11.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox48, Me.txtNaturalidadeMae, Me.TextBox102})
        Me.Panel11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.494270831!), Telerik.Reporting.Drawing.Unit.Cm(2.83859611!))
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.4489651!), Telerik.Reporting.Drawing.Unit.Cm(0.3999993!))
        Me.TextBox48.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox48.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.48559022!), Telerik.Reporting.Drawing.Unit.Cm(0.400000364!))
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
        Me.txtNaturalidadeMae.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNaturalidadeMae.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.48559022!), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNaturalidadeMae.Name = "txtNaturalidadeMae"
        Me.txtNaturalidadeMae.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.60015059!), Telerik.Reporting.Drawing.Unit.Cm(0.399999797!))
        Me.txtNaturalidadeMae.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtNaturalidadeMae.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNaturalidadeMae.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNaturalidadeMae.Style.Color = System.Drawing.Color.Black
        Me.txtNaturalidadeMae.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNaturalidadeMae.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNaturalidadeMae.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtNaturalidadeMae, "txtNaturalidadeMae")
        Me.TextBox102.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox102.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.08574104!), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.363222!), Telerik.Reporting.Drawing.Unit.Cm(0.3999993!))
        Me.TextBox102.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox102.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox102.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox102.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox102.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        resources.ApplyResources(Me.TextBox102, "TextBox102")
        Me.Panel44.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox39, Me.txtTelfMae, Me.TextBox145})
        Me.Panel44.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.494370848!), Telerik.Reporting.Drawing.Unit.Cm(1.23779798!))
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.4464588!), Telerik.Reporting.Drawing.Unit.Cm(0.3999993!))
        Me.TextBox39.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox39.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158), Telerik.Reporting.Drawing.Unit.Cm(0.400000364!))
        Me.TextBox39.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox39.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox39.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox39.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox39.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox39.Style.Color = System.Drawing.Color.Navy
        Me.TextBox39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox39.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox39.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox39, "TextBox39")
        Me.txtTelfMae.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtTelfMae.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtTelfMae.Name = "txtTelfMae"
        Me.txtTelfMae.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.88343811!), Telerik.Reporting.Drawing.Unit.Cm(0.399999797!))
        Me.txtTelfMae.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtTelfMae.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTelfMae.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTelfMae.Style.Color = System.Drawing.Color.Black
        Me.txtTelfMae.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTelfMae.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtTelfMae.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtTelfMae, "txtTelfMae")
        Me.TextBox145.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox145.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.08343792!), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox145.Name = "TextBox145"
        Me.TextBox145.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.363022!), Telerik.Reporting.Drawing.Unit.Cm(0.3999993!))
        Me.TextBox145.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox145.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox145.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox145.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox145.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        resources.ApplyResources(Me.TextBox145, "TextBox145")
        Me.Panel8.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox42, Me.txtProfissaoMae, Me.TextBox97})
        Me.Panel8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.494270831!), Telerik.Reporting.Drawing.Unit.Cm(3.23879337!))
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.4487648!), Telerik.Reporting.Drawing.Unit.Cm(0.3999993!))
        Me.TextBox42.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox42.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.48559022!), Telerik.Reporting.Drawing.Unit.Cm(0.400000364!))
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
        Me.txtProfissaoMae.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtProfissaoMae.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.48559022!), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtProfissaoMae.Name = "txtProfissaoMae"
        Me.txtProfissaoMae.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.60015059!), Telerik.Reporting.Drawing.Unit.Cm(0.399999797!))
        Me.txtProfissaoMae.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtProfissaoMae.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtProfissaoMae.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtProfissaoMae.Style.Color = System.Drawing.Color.Black
        Me.txtProfissaoMae.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtProfissaoMae.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtProfissaoMae.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtProfissaoMae, "txtProfissaoMae")
        Me.TextBox97.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox97.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.08574104!), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.363022!), Telerik.Reporting.Drawing.Unit.Cm(0.3999993!))
        Me.TextBox97.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox97.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox97.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox97.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox97.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        resources.ApplyResources(Me.TextBox97, "TextBox97")
        Me.Panel58.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox160, Me.txtResidenciaMae, Me.TextBox163})
        Me.Panel58.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.494270831!), Telerik.Reporting.Drawing.Unit.Cm(0.409147054!))
        Me.Panel58.Name = "Panel58"
        Me.Panel58.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.441638!), Telerik.Reporting.Drawing.Unit.Cm(0.41!))
        Me.Panel58.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.Panel58.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox160.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox160.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox160.Name = "TextBox160"
        Me.TextBox160.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.49728501!), Telerik.Reporting.Drawing.Unit.Cm(0.41!))
        Me.TextBox160.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox160.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox160.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox160.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox160.Style.Color = System.Drawing.Color.Navy
        Me.TextBox160.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox160.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox160.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox160, "TextBox160")
        Me.txtResidenciaMae.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtResidenciaMae.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.49728501!), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtResidenciaMae.Name = "txtResidenciaMae"
        Me.txtResidenciaMae.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.58133078!), Telerik.Reporting.Drawing.Unit.Cm(0.41!))
        Me.txtResidenciaMae.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtResidenciaMae.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtResidenciaMae.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtResidenciaMae.Style.Color = System.Drawing.Color.Black
        Me.txtResidenciaMae.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtResidenciaMae.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtResidenciaMae.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtResidenciaMae, "txtResidenciaMae")
        Me.TextBox163.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox163.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.07861614!), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox163.Name = "TextBox163"
        Me.TextBox163.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.363022!), Telerik.Reporting.Drawing.Unit.Cm(0.41!))
        Me.TextBox163.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox163.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox163.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox163.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox163.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        resources.ApplyResources(Me.TextBox163, "TextBox163")
        Me.Panel59.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox161, Me.txtCodPostalMae, Me.TextBox164})
        Me.Panel59.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.494270831!), Telerik.Reporting.Drawing.Unit.Cm(0.827202916!))
        Me.Panel59.Name = "Panel59"
        Me.Panel59.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.441638!), Telerik.Reporting.Drawing.Unit.Cm(0.41!))
        Me.Panel59.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.Panel59.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox161.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox161.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox161.Name = "TextBox161"
        Me.TextBox161.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.49728501!), Telerik.Reporting.Drawing.Unit.Cm(0.41!))
        Me.TextBox161.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox161.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox161.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox161.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox161.Style.Color = System.Drawing.Color.Navy
        Me.TextBox161.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox161.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox161.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox161, "TextBox161")
        Me.txtCodPostalMae.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtCodPostalMae.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.49728501!), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtCodPostalMae.Name = "txtCodPostalMae"
        Me.txtCodPostalMae.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.58133078!), Telerik.Reporting.Drawing.Unit.Cm(0.41!))
        Me.txtCodPostalMae.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtCodPostalMae.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtCodPostalMae.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtCodPostalMae.Style.Color = System.Drawing.Color.Black
        Me.txtCodPostalMae.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtCodPostalMae.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtCodPostalMae.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtCodPostalMae, "txtCodPostalMae")
        Me.TextBox164.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox164.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.07861614!), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox164.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.363022!), Telerik.Reporting.Drawing.Unit.Cm(0.41!))
        Me.TextBox164.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox164.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox164.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox164.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox164.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
    End Sub

End Class
End Namespace

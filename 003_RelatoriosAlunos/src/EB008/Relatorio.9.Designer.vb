Namespace Relatorios.Alunos.EB008
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Implements IRelatoriosEB008

    'NOTA: O procedimento a seguir é exigido pelo Telerik Reporting
    'Pode ser modificado usando o Telerik Reporting.
    'Não o modifique usando o editor de código.
    Private Sub InitializeComponentPart10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Relatorio))
        Me.TextBox13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox13.Style.Color = System.Drawing.Color.Navy
        Me.TextBox13.Style.Font.Bold = True
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox13, "TextBox13")
        Me.Panel6.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox34, Me.txtNomePai, Me.TextBox36})
        Me.Panel6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.40265923738479614R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.605035781860352R), Telerik.Reporting.Drawing.Unit.Cm(0.40884831547737122R))
        Me.Panel6.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.Panel6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox34.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1999000310897827R), Telerik.Reporting.Drawing.Unit.Cm(0.40884831547737122R))
        Me.TextBox34.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox34.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox34.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox34.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox34.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox34.Style.Color = System.Drawing.Color.Navy
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox34, "TextBox34")
        Me.txtNomePai.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNomePai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.1999000310897827R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtNomePai.Name = "txtNomePai"
        Me.txtNomePai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.902524948120117R), Telerik.Reporting.Drawing.Unit.Cm(0.40884831547737122R))
        Me.txtNomePai.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtNomePai.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtNomePai.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtNomePai.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNomePai.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtNomePai.Style.Color = System.Drawing.Color.Black
        Me.txtNomePai.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNomePai.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNomePai.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtNomePai, "txtNomePai")
        Me.TextBox36.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.102424621582031R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4700002670288086R), Telerik.Reporting.Drawing.Unit.Cm(0.40884831547737122R))
        Me.TextBox36.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox36.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox36.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox36.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox36.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox36.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        resources.ApplyResources(Me.TextBox36, "TextBox36")
        Me.Panel7.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox35, Me.txtTelfPai, Me.TextBox46})
        Me.Panel7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.40444210171699524R), Telerik.Reporting.Drawing.Unit.Cm(1.2394968271255493R))
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.597194671630859R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        Me.TextBox35.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox35.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.40000036358833313R))
        Me.TextBox35.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox35.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox35.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox35.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox35.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox35.Style.Color = System.Drawing.Color.Navy
        Me.TextBox35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox35.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox35, "TextBox35")
        Me.txtTelfPai.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtTelfPai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtTelfPai.Name = "txtTelfPai"
        Me.txtTelfPai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.9006423950195313R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtTelfPai.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtTelfPai.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtTelfPai.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtTelfPai.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTelfPai.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtTelfPai.Style.Color = System.Drawing.Color.Black
        Me.txtTelfPai.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTelfPai.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtTelfPai.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtTelfPai, "txtTelfPai")
        Me.TextBox46.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox46.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.100642204284668R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4700002670288086R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        Me.TextBox46.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox46.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox46.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox46.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox46.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox46.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        resources.ApplyResources(Me.TextBox46, "TextBox46")
        Me.Panel9.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox37, Me.txtEmailPai, Me.TextBox120})
        Me.Panel9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.40454652905464172R), Telerik.Reporting.Drawing.Unit.Cm(1.6396963596343994R))
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.593883514404297R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        Me.TextBox37.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.190000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox37.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox37.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox37.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox37.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox37.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox37.Style.Color = System.Drawing.Color.Navy
        Me.TextBox37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox37.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox37, "TextBox37")
        Me.txtEmailPai.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtEmailPai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.190000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtEmailPai.Name = "txtEmailPai"
        Me.txtEmailPai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.9105381965637207R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtEmailPai.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtEmailPai.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtEmailPai.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtEmailPai.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtEmailPai.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtEmailPai.Style.Color = System.Drawing.Color.Black
        Me.txtEmailPai.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtEmailPai.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtEmailPai.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtEmailPai, "txtEmailPai")
        Me.TextBox120.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox120.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.1005382537841797R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox120.Name = "TextBox120"
        Me.TextBox120.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4700002670288086R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        Me.TextBox120.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox120.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox120.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox120.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox120.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox120.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        resources.ApplyResources(Me.TextBox120, "TextBox120")
        Me.Panel45.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox50, Me.txtNIFPai, Me.TextBox146})
        Me.Panel45.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.40265923738479614R), Telerik.Reporting.Drawing.Unit.Cm(2.03989577293396R))
        Me.Panel45.Name = "Panel45"
        Me.Panel45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.593511581420898R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        Me.TextBox50.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox50.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.190000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox50.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox50.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox50.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox50.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox50.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox50.Style.Color = System.Drawing.Color.Navy
        Me.TextBox50.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox50.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox50.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox50, "TextBox50")
        Me.txtNIFPai.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNIFPai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.190000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtNIFPai.Name = "txtNIFPai"
        Me.txtNIFPai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.9124250411987305R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtNIFPai.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtNIFPai.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtNIFPai.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtNIFPai.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNIFPai.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtNIFPai.Style.Color = System.Drawing.Color.Black
        Me.txtNIFPai.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNIFPai.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNIFPai.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtNIFPai, "txtNIFPai")
        Me.TextBox146.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox146.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.1024255752563477R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox146.Name = "TextBox146"
        Me.TextBox146.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4700002670288086R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        Me.TextBox146.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox146.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox146.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox146.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox146.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox146.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        resources.ApplyResources(Me.TextBox146, "TextBox146")
        Me.Panel46.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox121, Me.txtNacionalidadePai, Me.TextBox148})
        Me.Panel46.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.40275722742080688R), Telerik.Reporting.Drawing.Unit.Cm(2.4400954246520996R))
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.595672607421875R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        Me.TextBox121.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox121.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7972432374954224R), Telerik.Reporting.Drawing.Unit.Cm(0.40000036358833313R))
        Me.TextBox121.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox121.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox121.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox121.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox121.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox121.Style.Color = System.Drawing.Color.Navy
        Me.TextBox121.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox121.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox121.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox121, "TextBox121")
        Me.txtNacionalidadePai.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNacionalidadePai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.7972432374954224R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtNacionalidadePai.Name = "txtNacionalidadePai"
        Me.txtNacionalidadePai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.3050847053527832R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtNacionalidadePai.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtNacionalidadePai.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtNacionalidadePai.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtNacionalidadePai.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNacionalidadePai.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtNacionalidadePai.Style.Color = System.Drawing.Color.Black
        Me.txtNacionalidadePai.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNacionalidadePai.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNacionalidadePai.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtNacionalidadePai, "txtNacionalidadePai")
        Me.TextBox148.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox148.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.1023273468017578R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox148.Name = "TextBox148"
        Me.TextBox148.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4700002670288086R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        Me.TextBox148.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox148.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox148.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox148.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox148.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox148.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        resources.ApplyResources(Me.TextBox148, "TextBox148")
        Me.Panel47.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox147, Me.txtNaturalidadePai, Me.TextBox150})
        Me.Panel47.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.40265923738479614R), Telerik.Reporting.Drawing.Unit.Cm(2.84029483795166R))
        Me.Panel47.Name = "Panel47"
        Me.Panel47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.595771789550781R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        Me.TextBox147.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox147.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox147.Name = "TextBox147"
        Me.TextBox147.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7972432374954224R), Telerik.Reporting.Drawing.Unit.Cm(0.40000036358833313R))
        Me.TextBox147.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox147.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox147.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox147.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox147.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox147.Style.Color = System.Drawing.Color.Navy
        Me.TextBox147.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox147.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox147.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox147, "TextBox147")
        Me.txtNaturalidadePai.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNaturalidadePai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.7972432374954224R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtNaturalidadePai.Name = "txtNaturalidadePai"
        Me.txtNaturalidadePai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.3051824569702148R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtNaturalidadePai.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtNaturalidadePai.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtNaturalidadePai.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtNaturalidadePai.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNaturalidadePai.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtNaturalidadePai.Style.Color = System.Drawing.Color.Black
        Me.txtNaturalidadePai.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNaturalidadePai.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNaturalidadePai.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtNaturalidadePai, "txtNaturalidadePai")
        Me.TextBox150.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox150.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.1024255752563477R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox150.Name = "TextBox150"
        Me.TextBox150.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4700002670288086R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        Me.TextBox150.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox150.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox150.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox150.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox150.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox150.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        resources.ApplyResources(Me.TextBox150, "TextBox150")
        Me.Panel48.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox149, Me.txtProfissaoPai, Me.TextBox152})
        Me.Panel48.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.40275722742080688R), Telerik.Reporting.Drawing.Unit.Cm(3.2404944896698R))
        Me.Panel48.Name = "Panel48"
        Me.Panel48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.595672607421875R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        Me.TextBox149.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox149.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox149.Name = "TextBox149"
        Me.TextBox149.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7972432374954224R), Telerik.Reporting.Drawing.Unit.Cm(0.40000036358833313R))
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
        Me.txtProfissaoPai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.7972432374954224R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtProfissaoPai.Name = "txtProfissaoPai"
        Me.txtProfissaoPai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.3050847053527832R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtProfissaoPai.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtProfissaoPai.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtProfissaoPai.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtProfissaoPai.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtProfissaoPai.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtProfissaoPai.Style.Color = System.Drawing.Color.Black
        Me.txtProfissaoPai.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtProfissaoPai.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtProfissaoPai.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtProfissaoPai, "txtProfissaoPai")
        Me.TextBox152.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox152.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.1023273468017578R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox152.Name = "TextBox152"
        Me.TextBox152.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4700002670288086R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        Me.TextBox152.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox152.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox152.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox152.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox152.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox152.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        resources.ApplyResources(Me.TextBox152, "TextBox152")
        Me.TextBox154.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.405374139547348R), Telerik.Reporting.Drawing.Unit.Cm(0.40914922952651978R))
        Me.TextBox154.Name = "TextBox154"
        Me.TextBox154.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.497285008430481R), Telerik.Reporting.Drawing.Unit.Cm(0.40884831547737122R))
        Me.TextBox154.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox154.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox154.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox154.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox154.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox154.Style.Color = System.Drawing.Color.Navy
        Me.TextBox154.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox154.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox154.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox154, "TextBox154")
        Me.txtResidenciaPai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.902859091758728R), Telerik.Reporting.Drawing.Unit.Cm(0.40914922952651978R))
        Me.txtResidenciaPai.Name = "txtResidenciaPai"
        Me.txtResidenciaPai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.602226734161377R), Telerik.Reporting.Drawing.Unit.Cm(0.40884777903556824R))
        Me.txtResidenciaPai.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtResidenciaPai.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtResidenciaPai.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtResidenciaPai.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtResidenciaPai.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtResidenciaPai.Style.Color = System.Drawing.Color.Black
        Me.txtResidenciaPai.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtResidenciaPai.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtResidenciaPai.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtResidenciaPai, "txtResidenciaPai")
        Me.TextBox155.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.405374139547348R), Telerik.Reporting.Drawing.Unit.Cm(0.818196177482605R))
        Me.TextBox155.Name = "TextBox155"
        Me.TextBox155.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.497285008430481R), Telerik.Reporting.Drawing.Unit.Cm(0.40884831547737122R))
        Me.TextBox155.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox155.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox155.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox155.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox155.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox155.Style.Color = System.Drawing.Color.Navy
        Me.TextBox155.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox155.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox155.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox155, "TextBox155")
        Me.txtCodPostalPai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.902761697769165R), Telerik.Reporting.Drawing.Unit.Cm(0.818196177482605R))
        Me.txtCodPostalPai.Name = "txtCodPostalPai"
        Me.txtCodPostalPai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.602323532104492R), Telerik.Reporting.Drawing.Unit.Cm(0.40999999642372131R))
        Me.txtCodPostalPai.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtCodPostalPai.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtCodPostalPai.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtCodPostalPai.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCodPostalPai.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtCodPostalPai.Style.Color = System.Drawing.Color.Black
        Me.txtCodPostalPai.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtCodPostalPai.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtCodPostalPai.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtCodPostalPai, "txtCodPostalPai")
        Me.TextBox157.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.505084991455078R), Telerik.Reporting.Drawing.Unit.Cm(0.40914922952651978R))
        Me.TextBox157.Name = "TextBox157"
        Me.TextBox157.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4700002670288086R), Telerik.Reporting.Drawing.Unit.Cm(0.38999998569488525R))
        Me.TextBox157.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox157.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox157.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox157.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox157.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox157.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        resources.ApplyResources(Me.TextBox157, "TextBox157")
        Me.TextBox158.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.505082130432129R), Telerik.Reporting.Drawing.Unit.Cm(0.818196177482605R))
        Me.TextBox158.Name = "TextBox158"
        Me.TextBox158.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4700002670288086R), Telerik.Reporting.Drawing.Unit.Cm(0.38999998569488525R))
        Me.TextBox158.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox158.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox158.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox158.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox158.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox158.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        resources.ApplyResources(Me.TextBox158, "TextBox158")
        Me.Panel64.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_mae, Me.Panel10, Me.Panel41, Me.Panel43, Me.Panel42, Me.Panel11, Me.Panel44, Me.Panel8, Me.Panel58, Me.Panel59})
    End Sub
End Class
End Namespace

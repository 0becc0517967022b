Namespace Relatorios.Alunos.EB008
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart12()
        Dim resources As New System.ComponentModel.ComponentResourceManager(GetType(Relatorio))
        Me.TextBox161.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox161.Style.Color = System.Drawing.Color.Navy
        Me.TextBox161.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox161.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox161.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox161, "TextBox161")
        Me.txtCodPostalMae.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtCodPostalMae.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4972850084304809R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtCodPostalMae.Name = "txtCodPostalMae"
        Me.txtCodPostalMae.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.5703706741333008R), Telerik.Reporting.Drawing.Unit.Cm(0.40999999642372131R))
        Me.txtCodPostalMae.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtCodPostalMae.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtCodPostalMae.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtCodPostalMae.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCodPostalMae.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtCodPostalMae.Style.Color = System.Drawing.Color.Black
        Me.txtCodPostalMae.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtCodPostalMae.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtCodPostalMae.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtCodPostalMae, "txtCodPostalMae")
        Me.TextBox164.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox164.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.0676555633544922R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox164.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4700002670288086R), Telerik.Reporting.Drawing.Unit.Cm(0.40999999642372131R))
        Me.TextBox164.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox164.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox164.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox164.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox164.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox164.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        resources.ApplyResources(Me.TextBox164, "TextBox164")
        Me.Panel65.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_EEducacao, Me.Panel20, Me.Panel33, Me.Panel34, Me.Panel35, Me.Panel37, Me.Panel36, Me.Panel38, Me.Panel39, Me.Panel40, Me.Panel60, Me.Panel61})
        Me.Panel65.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(16.859029769897461R))
        Me.Panel65.Name = "Panel65"
        Me.Panel65.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.007431030273438R), Telerik.Reporting.Drawing.Unit.Cm(4.4112634658813477R))
        Me.txt_EEducacao.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txt_EEducacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txt_EEducacao.Name = "txt_EEducacao"
        Me.txt_EEducacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(4.4112634658813477R))
        Me.txt_EEducacao.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.txt_EEducacao.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_EEducacao.Style.BorderColor.Top = System.Drawing.Color.Gainsboro
        Me.txt_EEducacao.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_EEducacao.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_EEducacao.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_EEducacao.Style.Color = System.Drawing.Color.Navy
        Me.txt_EEducacao.Style.Font.Bold = True
        Me.txt_EEducacao.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_EEducacao.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_EEducacao.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_EEducacao, "txt_EEducacao")
        Me.Panel20.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox80, Me.txtProfissaoEE, Me.TextBox126})
        Me.Panel20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.40781271457672119R), Telerik.Reporting.Drawing.Unit.Cm(4.0112643241882324R))
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.588966369628906R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        Me.TextBox80.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox80.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7868838310241699R), Telerik.Reporting.Drawing.Unit.Cm(0.40000036358833313R))
        Me.TextBox80.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox80.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox80.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox80.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox80.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox80.Style.Color = System.Drawing.Color.Navy
        Me.TextBox80.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox80.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox80.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox80, "TextBox80")
        Me.txtProfissaoEE.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtProfissaoEE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.7868838310241699R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtProfissaoEE.Name = "txtProfissaoEE"
        Me.txtProfissaoEE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.3103890419006348R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtProfissaoEE.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtProfissaoEE.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtProfissaoEE.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtProfissaoEE.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtProfissaoEE.Style.Color = System.Drawing.Color.Black
        Me.txtProfissaoEE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtProfissaoEE.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtProfissaoEE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtProfissaoEE, "txtProfissaoEE")
        Me.TextBox126.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox126.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.0972728729248047R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox126.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4700002670288086R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        Me.TextBox126.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox126.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox126.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox126.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox126.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox126.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        resources.ApplyResources(Me.TextBox126, "TextBox126")
        Me.Panel33.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox122, Me.txtNaturalidadeEE, Me.TextBox132})
        Me.Panel33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.40781515836715698R), Telerik.Reporting.Drawing.Unit.Cm(3.6110541820526123R))
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.588958740234375R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        Me.TextBox122.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox122.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox122.Name = "TextBox122"
        Me.TextBox122.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7868838310241699R), Telerik.Reporting.Drawing.Unit.Cm(0.40000036358833313R))
        Me.TextBox122.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox122.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox122.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox122.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox122.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox122.Style.Color = System.Drawing.Color.Navy
        Me.TextBox122.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox122.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox122.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox122, "TextBox122")
        Me.txtNaturalidadeEE.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNaturalidadeEE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.7868838310241699R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtNaturalidadeEE.Name = "txtNaturalidadeEE"
        Me.txtNaturalidadeEE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.3103866577148438R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtNaturalidadeEE.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtNaturalidadeEE.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNaturalidadeEE.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNaturalidadeEE.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNaturalidadeEE.Style.Color = System.Drawing.Color.Black
        Me.txtNaturalidadeEE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNaturalidadeEE.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNaturalidadeEE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtNaturalidadeEE, "txtNaturalidadeEE")
        Me.TextBox132.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox132.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.0972700119018555R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4700002670288086R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        Me.TextBox132.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox132.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox132.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox132.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox132.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox132.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        resources.ApplyResources(Me.TextBox132, "TextBox132")
        Me.Panel34.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox134, Me.txtNIFEE, Me.TextBox136})
        Me.Panel34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.40740659832954407R), Telerik.Reporting.Drawing.Unit.Cm(2.8106617927551271R))
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.589775085449219R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        Me.TextBox134.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox134.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.67083173990249634R), Telerik.Reporting.Drawing.Unit.Cm(0.40000036358833313R))
        Me.TextBox134.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox134.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox134.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox134.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox134.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox134.Style.Color = System.Drawing.Color.Navy
        Me.TextBox134.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox134.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox134.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox134, "TextBox134")
        Me.txtNIFEE.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNIFEE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.67083173990249634R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtNIFEE.Name = "txtNIFEE"
        Me.txtNIFEE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.4268465042114258R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtNIFEE.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtNIFEE.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNIFEE.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNIFEE.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNIFEE.Style.Color = System.Drawing.Color.Black
        Me.txtNIFEE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNIFEE.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNIFEE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtNIFEE, "txtNIFEE")
        Me.TextBox136.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox136.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.0976781845092773R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4700002670288086R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        Me.TextBox136.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox136.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox136.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox136.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox136.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox136.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        resources.ApplyResources(Me.TextBox136, "TextBox136")
        Me.Panel35.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox137, Me.txtNacionalidadeEE, Me.TextBox139})
        Me.Panel35.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.40740659832954407R), Telerik.Reporting.Drawing.Unit.Cm(3.2108633518218994R))
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.589975357055664R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        Me.TextBox137.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox137.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox137.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7868838310241699R), Telerik.Reporting.Drawing.Unit.Cm(0.40000036358833313R))
        Me.TextBox137.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox137.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox137.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox137.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox137.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox137.Style.Color = System.Drawing.Color.Navy
        Me.TextBox137.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox137.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox137.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox137, "TextBox137")
        Me.txtNacionalidadeEE.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNacionalidadeEE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.7868838310241699R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtNacionalidadeEE.Name = "txtNacionalidadeEE"
        Me.txtNacionalidadeEE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.3107948303222656R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtNacionalidadeEE.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtNacionalidadeEE.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNacionalidadeEE.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNacionalidadeEE.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNacionalidadeEE.Style.Color = System.Drawing.Color.Black
        Me.txtNacionalidadeEE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNacionalidadeEE.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNacionalidadeEE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNacionalidadeEE.TextWrap = True
        resources.ApplyResources(Me.txtNacionalidadeEE, "txtNacionalidadeEE")
        Me.TextBox139.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox139.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.0976791381835938R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox139.Name = "TextBox139"
        Me.TextBox139.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4700002670288086R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        Me.TextBox139.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox139.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox139.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox139.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox139.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox139.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        resources.ApplyResources(Me.TextBox139, "TextBox139")
        Me.Panel37.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox138, Me.txtEmailEE, Me.TextBox141})
        Me.Panel37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.40730595588684082R), Telerik.Reporting.Drawing.Unit.Cm(2.4104621410369873R))
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.589876174926758R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        Me.TextBox138.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox138.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox138.Name = "TextBox138"
        Me.TextBox138.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.97082936763763428R), Telerik.Reporting.Drawing.Unit.Cm(0.40000036358833313R))
        Me.TextBox138.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox138.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox138.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox138.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox138.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox138.Style.Color = System.Drawing.Color.Navy
        Me.TextBox138.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox138.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox138.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox138, "TextBox138")
        Me.txtEmailEE.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtEmailEE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.97082936763763428R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtEmailEE.Name = "txtEmailEE"
        Me.txtEmailEE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.1269493103027344R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtEmailEE.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtEmailEE.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtEmailEE.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtEmailEE.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtEmailEE.Style.Color = System.Drawing.Color.Black
        Me.txtEmailEE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtEmailEE.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtEmailEE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtEmailEE, "txtEmailEE")
        Me.TextBox141.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox141.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.0977792739868164R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox141.Name = "TextBox141"
        Me.TextBox141.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4700002670288086R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        Me.TextBox141.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox141.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox141.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox141.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox141.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox141.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        resources.ApplyResources(Me.TextBox141, "TextBox141")
        Me.Panel36.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox49, Me.txtTelefoneEE, Me.TextBox51})
        Me.Panel36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.40730595588684082R), Telerik.Reporting.Drawing.Unit.Cm(2.0080857276916504R))
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.589218139648438R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        Me.TextBox49.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox49.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2502082586288452R), Telerik.Reporting.Drawing.Unit.Cm(0.40000036358833313R))
        Me.TextBox49.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox49.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox49.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox49.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox49.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox49.Style.Color = System.Drawing.Color.Navy
        Me.TextBox49.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox49.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox49.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox49, "TextBox49")
        Me.txtTelefoneEE.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtTelefoneEE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.2502082586288452R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtTelefoneEE.Name = "txtTelefoneEE"
        Me.txtTelefoneEE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.8475708961486816R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtTelefoneEE.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtTelefoneEE.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTelefoneEE.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTelefoneEE.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTelefoneEE.Style.Color = System.Drawing.Color.Black
        Me.txtTelefoneEE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTelefoneEE.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtTelefoneEE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtTelefoneEE, "txtTelefoneEE")
        Me.TextBox51.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox51.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.0977792739868164R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4700002670288086R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        Me.TextBox51.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox51.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox51.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox51.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox51.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox51.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        resources.ApplyResources(Me.TextBox51, "TextBox51")
        Me.Panel38.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox45, Me.txtNomeEE, Me.TextBox52})
        Me.Panel38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4082380533218384R), Telerik.Reporting.Drawing.Unit.Cm(0.80029350519180298R))
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.58894920349121R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        Me.TextBox45.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox45.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.88688337802886963R), Telerik.Reporting.Drawing.Unit.Cm(0.40000036358833313R))
        Me.TextBox45.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox45.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox45.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox45.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox45.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox45.Style.Color = System.Drawing.Color.Navy
        Me.TextBox45.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox45.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox45.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox45, "TextBox45")
        Me.txtNomeEE.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNomeEE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.88688337802886963R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtNomeEE.Name = "txtNomeEE"
        Me.txtNomeEE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.2099637985229492R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtNomeEE.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtNomeEE.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNomeEE.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNomeEE.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNomeEE.Style.Color = System.Drawing.Color.Black
        Me.txtNomeEE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNomeEE.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNomeEE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtNomeEE, "txtNomeEE")
        Me.TextBox52.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox52.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.0968475341796875R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4700002670288086R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        Me.TextBox52.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox52.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox52.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox52.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox52.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox52.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        resources.ApplyResources(Me.TextBox52, "TextBox52")
        Me.Panel39.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox130, Me.TextBox135})
        Me.Panel39.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.40730595588684082R), Telerik.Reporting.Drawing.Unit.Cm(0.40010261535644531R))
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.589876174926758R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        Me.TextBox130.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox130.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.0977792739868164R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        Me.TextBox130.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox130.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox130.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox130.Style.Color = System.Drawing.Color.Black
        Me.TextBox130.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox130.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox130.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox130, "TextBox130")
        Me.TextBox135.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox135.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.0977792739868164R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox135.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4700002670288086R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox135.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox135.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox135.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox135.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox135.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox135.Style.Color = System.Drawing.Color.Black
        Me.TextBox135.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox135.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox135.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox135, "TextBox135")
        Me.Panel40.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox44, Me.txtGrauParentesco, Me.TextBox140})
        Me.Panel40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.40740659832954407R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Panel40.Name = "Panel40"
    End Sub
End Class
End Namespace

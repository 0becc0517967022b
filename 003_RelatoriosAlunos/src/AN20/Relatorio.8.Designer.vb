Namespace Relatorios.Alunos.AN20
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Relatorio))
        '
        'txtOutrosEmail
        '
        Me.txtOutrosEmail.Name = "txtOutrosEmail"
        Me.txtOutrosEmail.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.3400001525878906R), Telerik.Reporting.Drawing.Unit.Cm(0.3904498815536499R))
        Me.txtOutrosEmail.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtOutrosEmail.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtOutrosEmail.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtOutrosEmail.Style.Color = System.Drawing.Color.Black
        Me.txtOutrosEmail.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtOutrosEmail.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtOutrosEmail.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtOutrosEmail, "txtOutrosEmail")
        '
        'TextBox15
        '
        Me.TextBox15.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5399999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4428014755249023R), Telerik.Reporting.Drawing.Unit.Cm(0.3904498815536499R))
        Me.TextBox15.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox15.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox15.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox15.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        resources.ApplyResources(Me.TextBox15, "TextBox15")
        '
        'Panel51
        '
        Me.Panel51.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel51.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_outrosTelemovel, Me.txtOutrosTelemovel, Me.TextBox16})
        Me.Panel51.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.7902512550354004R))
        Me.Panel51.Name = "Panel51"
        Me.Panel51.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.977684020996094R), Telerik.Reporting.Drawing.Unit.Cm(0.3904498815536499R))
        '
        'txt_outrosTelemovel
        '
        Me.txt_outrosTelemovel.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txt_outrosTelemovel.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txt_outrosTelemovel.Name = "txt_outrosTelemovel"
        Me.txt_outrosTelemovel.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.3904498815536499R))
        Me.txt_outrosTelemovel.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_outrosTelemovel.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_outrosTelemovel.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txt_outrosTelemovel.Style.Color = System.Drawing.Color.Navy
        Me.txt_outrosTelemovel.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_outrosTelemovel.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_outrosTelemovel.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_outrosTelemovel, "txt_outrosTelemovel")
        '
        'txtOutrosTelemovel
        '
        Me.txtOutrosTelemovel.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtOutrosTelemovel.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.2000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtOutrosTelemovel.Name = "txtOutrosTelemovel"
        Me.txtOutrosTelemovel.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.3400001525878906R), Telerik.Reporting.Drawing.Unit.Cm(0.3904498815536499R))
        Me.txtOutrosTelemovel.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtOutrosTelemovel.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtOutrosTelemovel.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtOutrosTelemovel.Style.Color = System.Drawing.Color.Black
        Me.txtOutrosTelemovel.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtOutrosTelemovel.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtOutrosTelemovel.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtOutrosTelemovel, "txtOutrosTelemovel")
        '
        'TextBox16
        '
        Me.TextBox16.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5399999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4428014755249023R), Telerik.Reporting.Drawing.Unit.Cm(0.3904498815536499R))
        Me.TextBox16.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox16.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox16.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox16.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox16.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        resources.ApplyResources(Me.TextBox16, "TextBox16")
        '
        'Panel52
        '
        Me.Panel52.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel52.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_outrosTelefone, Me.txtOutrosTelf, Me.TextBox17})
        Me.Panel52.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.1807011365890503R))
        Me.Panel52.Name = "Panel52"
        Me.Panel52.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.977684020996094R), Telerik.Reporting.Drawing.Unit.Cm(0.3904498815536499R))
        '
        'txt_outrosTelefone
        '
        Me.txt_outrosTelefone.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txt_outrosTelefone.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txt_outrosTelefone.Name = "txt_outrosTelefone"
        Me.txt_outrosTelefone.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.3904498815536499R))
        Me.txt_outrosTelefone.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_outrosTelefone.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_outrosTelefone.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txt_outrosTelefone.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_outrosTelefone.Style.Color = System.Drawing.Color.Navy
        Me.txt_outrosTelefone.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_outrosTelefone.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_outrosTelefone.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_outrosTelefone, "txt_outrosTelefone")
        '
        'txtOutrosTelf
        '
        Me.txtOutrosTelf.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtOutrosTelf.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.2000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtOutrosTelf.Name = "txtOutrosTelf"
        Me.txtOutrosTelf.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.3400001525878906R), Telerik.Reporting.Drawing.Unit.Cm(0.3904498815536499R))
        Me.txtOutrosTelf.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtOutrosTelf.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtOutrosTelf.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtOutrosTelf.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtOutrosTelf.Style.Color = System.Drawing.Color.Black
        Me.txtOutrosTelf.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtOutrosTelf.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtOutrosTelf.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtOutrosTelf, "txtOutrosTelf")
        '
        'TextBox17
        '
        Me.TextBox17.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5399999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4428014755249023R), Telerik.Reporting.Drawing.Unit.Cm(0.3904498815536499R))
        Me.TextBox17.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox17.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox17.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox17.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox17.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        resources.ApplyResources(Me.TextBox17, "TextBox17")
        '
        'Panel63
        '
        Me.Panel63.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox13, Me.PNOME, Me.Panel12, Me.Panel49, Me.Panel7, Me.Panel9, Me.Panel45, Me.Panel46, Me.Panel47, Me.Panel48, Me.Panel3})
        Me.Panel63.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(8.4000005722045898R))
        Me.Panel63.Name = "Panel63"
        Me.Panel63.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.979999542236328R), Telerik.Reporting.Drawing.Unit.Cm(4.4088425636291504R))
        Me.Panel63.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.Panel63.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        '
        'TextBox13
        '
        Me.TextBox13.Docking = Telerik.Reporting.DockingStyle.Top
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.904649050440639E-05R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.979999542236328R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox13.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox13.Style.BorderColor.Bottom = System.Drawing.Color.Gainsboro
        Me.TextBox13.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox13.Style.BorderColor.Top = System.Drawing.Color.Gainsboro
        Me.TextBox13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox13.Style.Color = System.Drawing.Color.Navy
        Me.TextBox13.Style.Font.Bold = True
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox13, "TextBox13")
        '
        'PNOME
        '
        Me.PNOME.Docking = Telerik.Reporting.DockingStyle.Top
        Me.PNOME.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox34, Me.txtNomePai, Me.TextBox36})
        Me.PNOME.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.PNOME.Name = "PNOME"
        Me.PNOME.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.979999542236328R), Telerik.Reporting.Drawing.Unit.Cm(0.40884831547737122R))
        Me.PNOME.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.PNOME.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        '
        'TextBox34
        '
        Me.TextBox34.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.229813814163208R), Telerik.Reporting.Drawing.Unit.Cm(0.40884831547737122R))
        Me.TextBox34.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox34.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox34.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox34.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox34.Style.Color = System.Drawing.Color.Navy
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox34, "TextBox34")
        '
        'txtNomePai
        '
        Me.txtNomePai.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNomePai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.229813814163208R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNomePai.Name = "txtNomePai"
        Me.txtNomePai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.3101868629455566R), Telerik.Reporting.Drawing.Unit.Cm(0.40884831547737122R))
        Me.txtNomePai.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtNomePai.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNomePai.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNomePai.Style.Color = System.Drawing.Color.Black
        Me.txtNomePai.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNomePai.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNomePai.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtNomePai, "txtNomePai")
        '
        'TextBox36
        '
        Me.TextBox36.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5400009155273438R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4428014755249023R), Telerik.Reporting.Drawing.Unit.Cm(0.40884831547737122R))
        Me.TextBox36.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox36.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox36.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox36.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox36.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        resources.ApplyResources(Me.TextBox36, "TextBox36")
        '
        'Panel12
        '
        Me.Panel12.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel12.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox154, Me.txtResidenciaPai, Me.TextBox157})
        Me.Panel12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.80884832143783569R))
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.979999542236328R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        '
        'TextBox154
        '
        Me.TextBox154.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox154.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox154.Name = "TextBox154"
        Me.TextBox154.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.229813814163208R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox154.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox154.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox154.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox154.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox154.Style.Color = System.Drawing.Color.Navy
        Me.TextBox154.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox154.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox154.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox154, "TextBox154")
        '
        'txtResidenciaPai
        '
        Me.txtResidenciaPai.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtResidenciaPai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.229813814163208R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtResidenciaPai.Name = "txtResidenciaPai"
        Me.txtResidenciaPai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.3101868629455566R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtResidenciaPai.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtResidenciaPai.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtResidenciaPai.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtResidenciaPai.Style.Color = System.Drawing.Color.Black
        Me.txtResidenciaPai.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtResidenciaPai.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtResidenciaPai.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtResidenciaPai, "txtResidenciaPai")
        '
        'TextBox157
        '
        Me.TextBox157.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox157.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5400009155273438R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox157.Name = "TextBox157"
        Me.TextBox157.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4428014755249023R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox157.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox157.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox157.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox157.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox157.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        resources.ApplyResources(Me.TextBox157, "TextBox157")
        '
        'Panel49
        '
        Me.Panel49.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel49.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox155, Me.txtCodPostalPai, Me.TextBox158})
        Me.Panel49.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.2088483572006226R))
        Me.Panel49.Name = "Panel49"
        Me.Panel49.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.979999542236328R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        '
        'TextBox155
        '
        Me.TextBox155.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox155.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox155.Name = "TextBox155"
        Me.TextBox155.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.229813814163208R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox155.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox155.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox155.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox155.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox155.Style.Color = System.Drawing.Color.Navy
        Me.TextBox155.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox155.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox155.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox155, "TextBox155")
        '
        'txtCodPostalPai
        '
        Me.txtCodPostalPai.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtCodPostalPai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.229813814163208R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtCodPostalPai.Name = "txtCodPostalPai"
        Me.txtCodPostalPai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.3101868629455566R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtCodPostalPai.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtCodPostalPai.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtCodPostalPai.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtCodPostalPai.Style.Color = System.Drawing.Color.Black
        Me.txtCodPostalPai.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtCodPostalPai.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtCodPostalPai.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtCodPostalPai, "txtCodPostalPai")
        '
        'TextBox158
        '
        Me.TextBox158.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox158.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5400009155273438R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox158.Name = "TextBox158"
        Me.TextBox158.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4428014755249023R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox158.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox158.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox158.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox158.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox158.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        resources.ApplyResources(Me.TextBox158, "TextBox158")
        '
        'Panel7
        '
        Me.Panel7.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel7.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox35, Me.txtTelfPai, Me.TextBox46})
        Me.Panel7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.6088483333587646R))
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.979999542236328R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        '
        'TextBox35
        '
        Me.TextBox35.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox35.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.229813814163208R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox35.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox35.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox35.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox35.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox35.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox35.Style.Color = System.Drawing.Color.Navy
        Me.TextBox35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox35.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox35, "TextBox35")
        '
        'txtTelfPai
        '
        Me.txtTelfPai.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtTelfPai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.229813814163208R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtTelfPai.Name = "txtTelfPai"
        Me.txtTelfPai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.3101868629455566R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtTelfPai.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtTelfPai.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTelfPai.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTelfPai.Style.Color = System.Drawing.Color.Black
        Me.txtTelfPai.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTelfPai.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtTelfPai.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtTelfPai, "txtTelfPai")
        '
        'TextBox46
        '
        Me.TextBox46.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox46.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5400009155273438R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4428014755249023R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox46.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox46.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox46.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox46.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox46.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        resources.ApplyResources(Me.TextBox46, "TextBox46")
        '
        'Panel9
        '
        Me.Panel9.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel9.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox37, Me.txtEmailPai, Me.TextBox120})
        Me.Panel9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.0088474750518799R))
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.979999542236328R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        '
        'TextBox37
        '
        Me.TextBox37.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.229813814163208R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox37.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox37.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox37.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox37.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox37.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox37.Style.Color = System.Drawing.Color.Navy
        Me.TextBox37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox37.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox37, "TextBox37")
        '
        'txtEmailPai
        '
        Me.txtEmailPai.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtEmailPai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.229813814163208R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtEmailPai.Name = "txtEmailPai"
        Me.txtEmailPai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.3101868629455566R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtEmailPai.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtEmailPai.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtEmailPai.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtEmailPai.Style.Color = System.Drawing.Color.Black
        Me.txtEmailPai.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtEmailPai.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtEmailPai.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtEmailPai, "txtEmailPai")
        '
        'TextBox120
        '
        Me.TextBox120.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox120.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5400009155273438R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox120.Name = "TextBox120"
        Me.TextBox120.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4428014755249023R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox120.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox120.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox120.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox120.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox120.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        resources.ApplyResources(Me.TextBox120, "TextBox120")
        '
        'Panel45
        '
        Me.Panel45.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel45.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox50, Me.txtNIFPai, Me.TextBox146})
        Me.Panel45.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.4088468551635742R))
        Me.Panel45.Name = "Panel45"
        Me.Panel45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.979999542236328R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        '
        'TextBox50
        '
        Me.TextBox50.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox50.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.229813814163208R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox50.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox50.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox50.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox50.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox50.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox50.Style.Color = System.Drawing.Color.Navy
        Me.TextBox50.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox50.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox50.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox50, "TextBox50")
        '
        'txtNIFPai
        '
        Me.txtNIFPai.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNIFPai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.229813814163208R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNIFPai.Name = "txtNIFPai"
        Me.txtNIFPai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.3101868629455566R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtNIFPai.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtNIFPai.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNIFPai.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNIFPai.Style.Color = System.Drawing.Color.Black
        Me.txtNIFPai.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNIFPai.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNIFPai.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtNIFPai, "txtNIFPai")
        '
        'TextBox146
        '
        Me.TextBox146.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox146.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5400009155273438R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox146.Name = "TextBox146"
        Me.TextBox146.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4428014755249023R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox146.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox146.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox146.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox146.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox146.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        resources.ApplyResources(Me.TextBox146, "TextBox146")
        '
        'Panel46
        '
        Me.Panel46.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel46.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox121, Me.txtNacionalidadePai, Me.TextBox148})
        Me.Panel46.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.8088459968566895R))
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.979999542236328R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        '
        'TextBox121
        '
        Me.TextBox121.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox121.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.229813814163208R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox121.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox121.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox121.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox121.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox121.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
    End Sub

End Class
End Namespace

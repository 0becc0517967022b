Namespace Relatorios.Alunos.EB008GarbeVex
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Relatorio))
        
        Me.txt_maeNome.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1999!), Telerik.Reporting.Drawing.Unit.Cm(0.409!))
        Me.txt_maeNome.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_maeNome.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_maeNome.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_maeNome.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_maeNome.Style.Color = System.Drawing.Color.Navy
        Me.txt_maeNome.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_maeNome.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_maeNome.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_maeNome, "txt_maeNome")
        Me.txtNomeMae.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNomeMae.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.1999!), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        Me.txtNomeMae.Name = "txtNomeMae"
        Me.txtNomeMae.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.877575397491455!), Telerik.Reporting.Drawing.Unit.Cm(0.4088483154773712!))
        Me.txtNomeMae.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtNomeMae.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNomeMae.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNomeMae.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNomeMae.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNomeMae.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNomeMae.Style.Color = System.Drawing.Color.Black
        Me.txtNomeMae.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNomeMae.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNomeMae.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtNomeMae, "txtNomeMae")
        Me.TextBox38.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.077475547790527!), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.470000267028809!), Telerik.Reporting.Drawing.Unit.Cm(0.4088483154773712!))
        Me.TextBox38.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox38.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox38.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox38.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox38.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox38.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        resources.ApplyResources(Me.TextBox38, "TextBox38")
        Me.Panel43.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox40, Me.txtEmailMae, Me.TextBox144})
        Me.Panel43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3983449339866638!), Telerik.Reporting.Drawing.Unit.Cm(1.6380007266998291!))
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.579269409179688!), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479!))
        Me.TextBox40.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.190000057220459!), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448!))
        Me.TextBox40.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox40.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox40.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox40.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox40.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox40.Style.Color = System.Drawing.Color.Navy
        Me.TextBox40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox40, "TextBox40")
        Me.txtEmailMae.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtEmailMae.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.190000057220459!), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        Me.txtEmailMae.Name = "txtEmailMae"
        Me.txtEmailMae.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.886926174163818!), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776!))
        Me.txtEmailMae.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtEmailMae.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtEmailMae.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtEmailMae.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtEmailMae.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtEmailMae.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtEmailMae.Style.Color = System.Drawing.Color.Black
        Me.txtEmailMae.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtEmailMae.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtEmailMae.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtEmailMae, "txtEmailMae")
        Me.TextBox144.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox144.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.0769262313842773!), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        Me.TextBox144.Name = "TextBox144"
        Me.TextBox144.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.470000267028809!), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479!))
        Me.TextBox144.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox144.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox144.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox144.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox144.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox144.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        resources.ApplyResources(Me.TextBox144, "TextBox144")
        Me.Panel44.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox39, Me.txtTelfMae, Me.TextBox145})
        Me.Panel44.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.39789417386054993!), Telerik.Reporting.Drawing.Unit.Cm(1.2377990484237671!))
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.585186004638672!), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479!))
        Me.TextBox39.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox39.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158!), Telerik.Reporting.Drawing.Unit.Cm(0.40000036358833313!))
        Me.TextBox39.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox39.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox39.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox39.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox39.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox39.Style.Color = System.Drawing.Color.Navy
        Me.TextBox39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox39.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox39.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox39, "TextBox39")
        Me.txtTelfMae.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtTelfMae.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158!), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        Me.txtTelfMae.Name = "txtTelfMae"
        Me.txtTelfMae.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.8773756027221680!), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776!))
        Me.txtTelfMae.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtTelfMae.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTelfMae.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTelfMae.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTelfMae.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTelfMae.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTelfMae.Style.Color = System.Drawing.Color.Black
        Me.txtTelfMae.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTelfMae.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtTelfMae.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtTelfMae, "txtTelfMae")
        Me.TextBox145.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox145.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.0773754119873047!), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        Me.TextBox145.Name = "TextBox145"
        Me.TextBox145.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.470000267028809!), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479!))
        Me.TextBox145.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox145.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox145.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox145.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox145.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox145.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        resources.ApplyResources(Me.TextBox145, "TextBox145")
        Me.Panel58.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox160, Me.txtResidenciaMae, Me.TextBox163})
        Me.Panel58.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.40761399269104004!), Telerik.Reporting.Drawing.Unit.Cm(0.40914812684059143!))
        Me.Panel58.Name = "Panel58"
        Me.Panel58.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.56999969482422!), Telerik.Reporting.Drawing.Unit.Cm(0.40999999642372131!))
        Me.Panel58.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.Panel58.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox160.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox160.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        Me.TextBox160.Name = "TextBox160"
        Me.TextBox160.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4972850084304810!), Telerik.Reporting.Drawing.Unit.Cm(0.40999999642372131!))
        Me.TextBox160.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox160.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox160.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox160.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox160.Style.Color = System.Drawing.Color.Navy
        Me.TextBox160.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox160.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox160.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox160, "TextBox160")
        Me.txtResidenciaMae.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtResidenciaMae.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4972850084304810!), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        Me.txtResidenciaMae.Name = "txtResidenciaMae"
        Me.txtResidenciaMae.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.5703721046447754!), Telerik.Reporting.Drawing.Unit.Cm(0.40999999642372131!))
        Me.txtResidenciaMae.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtResidenciaMae.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtResidenciaMae.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtResidenciaMae.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtResidenciaMae.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtResidenciaMae.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtResidenciaMae.Style.Color = System.Drawing.Color.Black
        Me.txtResidenciaMae.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtResidenciaMae.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtResidenciaMae.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtResidenciaMae, "txtResidenciaMae")
        Me.TextBox163.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox163.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.0676574707031250!), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        Me.TextBox163.Name = "TextBox163"
        Me.TextBox163.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.470000267028809!), Telerik.Reporting.Drawing.Unit.Cm(0.40999999642372131!))
        Me.TextBox163.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox163.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox163.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox163.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox163.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox163.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        resources.ApplyResources(Me.TextBox163, "TextBox163")
        Me.Panel59.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox161, Me.txtCodPostalMae, Me.TextBox164})
        Me.Panel59.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.40761399269104004!), Telerik.Reporting.Drawing.Unit.Cm(0.82720398902893066!))
        Me.Panel59.Name = "Panel59"
        Me.Panel59.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.56999969482422!), Telerik.Reporting.Drawing.Unit.Cm(0.40999999642372131!))
        Me.Panel59.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.Panel59.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox161.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox161.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        Me.TextBox161.Name = "TextBox161"
        Me.TextBox161.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4972850084304810!), Telerik.Reporting.Drawing.Unit.Cm(0.40999999642372131!))
        Me.TextBox161.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox161.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox161.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox161.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox161.Style.Color = System.Drawing.Color.Navy
        Me.TextBox161.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox161.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox161.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox161, "TextBox161")
        Me.txtCodPostalMae.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtCodPostalMae.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4972850084304810!), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        Me.txtCodPostalMae.Name = "txtCodPostalMae"
        Me.txtCodPostalMae.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.5703706741333008!), Telerik.Reporting.Drawing.Unit.Cm(0.40999999642372131!))
        Me.txtCodPostalMae.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtCodPostalMae.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtCodPostalMae.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtCodPostalMae.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCodPostalMae.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtCodPostalMae.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtCodPostalMae.Style.Color = System.Drawing.Color.Black
        Me.txtCodPostalMae.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtCodPostalMae.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtCodPostalMae.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtCodPostalMae, "txtCodPostalMae")
        Me.TextBox164.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox164.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.0676555633544922!), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox164.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.470000267028809!), Telerik.Reporting.Drawing.Unit.Cm(0.40999999642372131!))
        Me.TextBox164.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox164.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox164.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox164.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox164.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox164.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        resources.ApplyResources(Me.TextBox164, "TextBox164")
        Me.Panel65.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_EEducacao, Me.Panel37, Me.Panel36, Me.Panel38, Me.Panel39, Me.Panel40, Me.Panel60, Me.Panel61, Me.Panel3})
        Me.Panel65.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(14.199999809265137!))
        Me.Panel65.Name = "Panel65"
        Me.Panel65.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.013082504272461!), Telerik.Reporting.Drawing.Unit.Cm(3.2999999523162842!))
        Me.Panel65.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.Panel65.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_EEducacao.CanGrow = True
        Me.txt_EEducacao.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txt_EEducacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        Me.txt_EEducacao.Name = "txt_EEducacao"
        Me.txt_EEducacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448!), Telerik.Reporting.Drawing.Unit.Cm(3.2999999523162842!))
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
        Me.Panel37.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox138, Me.txtEmailEE, Me.TextBox141})
        Me.Panel37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.40730595588684082!), Telerik.Reporting.Drawing.Unit.Cm(2.4104621410369873!))
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.589876174926758!), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479!))
        Me.TextBox138.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox138.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        Me.TextBox138.Name = "TextBox138"
        Me.TextBox138.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.97082936763763428!), Telerik.Reporting.Drawing.Unit.Cm(0.40000036358833313!))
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
        Me.txtEmailEE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.97082936763763428!), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        Me.txtEmailEE.Name = "txtEmailEE"
        Me.txtEmailEE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.1269493103027344!), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776!))
        Me.txtEmailEE.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtEmailEE.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtEmailEE.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtEmailEE.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtEmailEE.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtEmailEE.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtEmailEE.Style.Color = System.Drawing.Color.Black
        Me.txtEmailEE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtEmailEE.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtEmailEE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtEmailEE, "txtEmailEE")
        Me.TextBox141.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox141.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.0977792739868164!), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        Me.TextBox141.Name = "TextBox141"
        Me.TextBox141.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.470000267028809!), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479!))
        Me.TextBox141.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox141.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox141.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox141.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox141.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox141.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        resources.ApplyResources(Me.TextBox141, "TextBox141")
        Me.Panel36.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox49, Me.txtTelefoneEE, Me.TextBox51})
        Me.Panel36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.40730595588684082!), Telerik.Reporting.Drawing.Unit.Cm(2.0080857276916504!))
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.589218139648438!), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479!))
        Me.TextBox49.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox49.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2502082586288452!), Telerik.Reporting.Drawing.Unit.Cm(0.40000036358833313!))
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
        Me.txtTelefoneEE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.2502082586288452!), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        Me.txtTelefoneEE.Name = "txtTelefoneEE"
        Me.txtTelefoneEE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.8475708961486816!), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776!))
        Me.txtTelefoneEE.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtTelefoneEE.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTelefoneEE.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTelefoneEE.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTelefoneEE.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTelefoneEE.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTelefoneEE.Style.Color = System.Drawing.Color.Black
        Me.txtTelefoneEE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTelefoneEE.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtTelefoneEE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtTelefoneEE, "txtTelefoneEE")
        Me.TextBox51.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox51.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.0977792739868164!), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.470000267028809!), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479!))
        Me.TextBox51.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox51.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox51.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox51.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox51.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox51.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        resources.ApplyResources(Me.TextBox51, "TextBox51")
        Me.Panel38.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox45, Me.txtNomeEE, Me.TextBox52})
        Me.Panel38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.40823805332183838!), Telerik.Reporting.Drawing.Unit.Cm(0.800293505191803!))
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.58894920349121!), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479!))
        Me.TextBox45.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox45.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.88688337802886963!), Telerik.Reporting.Drawing.Unit.Cm(0.40000036358833313!))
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
        Me.txtNomeEE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.88688337802886963!), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        Me.txtNomeEE.Name = "txtNomeEE"
        Me.txtNomeEE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.20996379852295!), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776!))
        Me.txtNomeEE.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtNomeEE.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNomeEE.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNomeEE.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNomeEE.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNomeEE.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNomeEE.Style.Color = System.Drawing.Color.Black
        Me.txtNomeEE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNomeEE.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNomeEE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtNomeEE, "txtNomeEE")
        Me.TextBox52.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox52.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.0968475341796875!), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.470000267028809!), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479!))
        Me.TextBox52.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox52.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox52.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox52.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox52.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox52.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        resources.ApplyResources(Me.TextBox52, "TextBox52")
        Me.Panel39.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox130, Me.TextBox135})
        Me.Panel39.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.40730595588684082!), Telerik.Reporting.Drawing.Unit.Cm(0.40010261535644531!))
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.589876174926758!), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479!))
        Me.TextBox130.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox130.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.0977792739868164!), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479!))
        Me.TextBox130.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox130.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox130.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox130.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox130.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox130.Style.Color = System.Drawing.Color.Black
        
    End Sub
End Class
End Namespace

Namespace Relatorios.Alunos.EB008SELSATEC
Partial Class Relatorio
    Inherits Telerik.Reporting.Report
    Implements IRelatoriosEB008

#Region "Component Designer generated code"

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Relatorio))
        Me.txtResidencia.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtResidencia.Style.Color = System.Drawing.Color.Black
        Me.txtResidencia.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtResidencia.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtResidencia.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtResidencia, "txtResidencia")
        Me.TextBox30.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.0960407257080078R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.3549900054931641R), Telerik.Reporting.Drawing.Unit.Cm(0.3904498815536499R))
        Me.TextBox30.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox30.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox30.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox30.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        resources.ApplyResources(Me.TextBox30, "TextBox30")
        Me.Panel54.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_MoradaCP, Me.txtCodigoPostal, Me.TextBox31})
        Me.Panel54.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.49060285091400146R), Telerik.Reporting.Drawing.Unit.Cm(0.39075079560279846R))
        Me.Panel54.Name = "Panel54"
        Me.Panel54.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.45597267150879R), Telerik.Reporting.Drawing.Unit.Cm(0.3904498815536499R))
        Me.txt_MoradaCP.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txt_MoradaCP.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txt_MoradaCP.Name = "txt_MoradaCP"
        Me.txt_MoradaCP.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7100038528442383R), Telerik.Reporting.Drawing.Unit.Cm(0.3904498815536499R))
        Me.txt_MoradaCP.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_MoradaCP.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_MoradaCP.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_MoradaCP.Style.Color = System.Drawing.Color.Navy
        Me.txt_MoradaCP.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_MoradaCP.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_MoradaCP.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_MoradaCP, "txt_MoradaCP")
        Me.txtCodigoPostal.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtCodigoPostal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.7100038528442383R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtCodigoPostal.Name = "txtCodigoPostal"
        Me.txtCodigoPostal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.3852319717407227R), Telerik.Reporting.Drawing.Unit.Cm(0.3904498815536499R))
        Me.txtCodigoPostal.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtCodigoPostal.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCodigoPostal.Style.Color = System.Drawing.Color.Black
        Me.txtCodigoPostal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtCodigoPostal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtCodigoPostal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtCodigoPostal, "txtCodigoPostal")
        Me.TextBox31.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.0952358245849609R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.3549919128417969R), Telerik.Reporting.Drawing.Unit.Cm(0.3904498815536499R))
        Me.TextBox31.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox31.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox31.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        resources.ApplyResources(Me.TextBox31, "TextBox31")
        Me.Panel55.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_MoradaDistrito, Me.txtMorada_Distrito, Me.TextBox33})
        Me.Panel55.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.48999887704849243R), Telerik.Reporting.Drawing.Unit.Cm(0.7814009189605713R))
        Me.Panel55.Name = "Panel55"
        Me.Panel55.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.462318420410156R), Telerik.Reporting.Drawing.Unit.Cm(0.3904498815536499R))
        Me.txt_MoradaDistrito.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txt_MoradaDistrito.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txt_MoradaDistrito.Name = "txt_MoradaDistrito"
        Me.txt_MoradaDistrito.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7100038528442383R), Telerik.Reporting.Drawing.Unit.Cm(0.3904498815536499R))
        Me.txt_MoradaDistrito.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_MoradaDistrito.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_MoradaDistrito.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_MoradaDistrito.Style.Color = System.Drawing.Color.Navy
        Me.txt_MoradaDistrito.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_MoradaDistrito.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_MoradaDistrito.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_MoradaDistrito, "txt_MoradaDistrito")
        Me.txtMorada_Distrito.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMorada_Distrito.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.7100038528442383R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMorada_Distrito.Name = "txtMorada_Distrito"
        Me.txtMorada_Distrito.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.385836124420166R), Telerik.Reporting.Drawing.Unit.Cm(0.3904498815536499R))
        Me.txtMorada_Distrito.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtMorada_Distrito.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMorada_Distrito.Style.Color = System.Drawing.Color.Black
        Me.txtMorada_Distrito.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtMorada_Distrito.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtMorada_Distrito.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtMorada_Distrito, "txtMorada_Distrito")
        Me.TextBox33.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.0958404541015625R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.3607330322265625R), Telerik.Reporting.Drawing.Unit.Cm(0.3904498815536499R))
        Me.TextBox33.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox33.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox33.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        resources.ApplyResources(Me.TextBox33, "TextBox33")
        Me.Panel57.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_MoradaFreguesia, Me.txtMorada_Freguesia, Me.TextBox151})
        Me.Panel57.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4900968372821808R), Telerik.Reporting.Drawing.Unit.Cm(1.5627033710479736R))
        Me.Panel57.Name = "Panel57"
        Me.Panel57.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.462223052978516R), Telerik.Reporting.Drawing.Unit.Cm(0.3904498815536499R))
        Me.txt_MoradaFreguesia.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txt_MoradaFreguesia.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txt_MoradaFreguesia.Name = "txt_MoradaFreguesia"
        Me.txt_MoradaFreguesia.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7100038528442383R), Telerik.Reporting.Drawing.Unit.Cm(0.3904498815536499R))
        Me.txt_MoradaFreguesia.Style.BorderColor.Bottom = System.Drawing.Color.Gainsboro
        Me.txt_MoradaFreguesia.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_MoradaFreguesia.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_MoradaFreguesia.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_MoradaFreguesia.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_MoradaFreguesia.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_MoradaFreguesia.Style.Color = System.Drawing.Color.Navy
        Me.txt_MoradaFreguesia.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_MoradaFreguesia.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_MoradaFreguesia.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_MoradaFreguesia, "txt_MoradaFreguesia")
        Me.txtMorada_Freguesia.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMorada_Freguesia.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.7100038528442383R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMorada_Freguesia.Name = "txtMorada_Freguesia"
        Me.txtMorada_Freguesia.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.3857388496398926R), Telerik.Reporting.Drawing.Unit.Cm(0.3904498815536499R))
        Me.txtMorada_Freguesia.Style.BorderColor.Bottom = System.Drawing.Color.Gainsboro
        Me.txtMorada_Freguesia.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMorada_Freguesia.Style.Color = System.Drawing.Color.Black
        Me.txtMorada_Freguesia.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtMorada_Freguesia.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtMorada_Freguesia.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtMorada_Freguesia, "txtMorada_Freguesia")
        Me.TextBox151.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox151.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.0957422256469727R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox151.Name = "TextBox151"
        Me.TextBox151.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.3607349395751953R), Telerik.Reporting.Drawing.Unit.Cm(0.3904498815536499R))
        Me.TextBox151.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox151.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox151.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        resources.ApplyResources(Me.TextBox151, "TextBox151")
        Me.Panel56.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_MoradaConcelho, Me.txtMorada_Concelho, Me.TextBox119})
        Me.Panel56.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4899967312812805R), Telerik.Reporting.Drawing.Unit.Cm(1.1720521450042725R))
        Me.Panel56.Name = "Panel56"
        Me.Panel56.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.462322235107422R), Telerik.Reporting.Drawing.Unit.Cm(0.3904498815536499R))
        Me.txt_MoradaConcelho.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txt_MoradaConcelho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txt_MoradaConcelho.Name = "txt_MoradaConcelho"
        Me.txt_MoradaConcelho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7100038528442383R), Telerik.Reporting.Drawing.Unit.Cm(0.3904498815536499R))
        Me.txt_MoradaConcelho.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_MoradaConcelho.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_MoradaConcelho.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_MoradaConcelho.Style.Color = System.Drawing.Color.Navy
        Me.txt_MoradaConcelho.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_MoradaConcelho.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_MoradaConcelho.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_MoradaConcelho, "txt_MoradaConcelho")
        Me.txtMorada_Concelho.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMorada_Concelho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.7100038528442383R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMorada_Concelho.Name = "txtMorada_Concelho"
        Me.txtMorada_Concelho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.3858389854431152R), Telerik.Reporting.Drawing.Unit.Cm(0.3904498815536499R))
        Me.txtMorada_Concelho.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtMorada_Concelho.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMorada_Concelho.Style.Color = System.Drawing.Color.Black
        Me.txtMorada_Concelho.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtMorada_Concelho.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtMorada_Concelho.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtMorada_Concelho, "txtMorada_Concelho")
        Me.TextBox119.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox119.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.0958423614501953R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox119.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.3607349395751953R), Telerik.Reporting.Drawing.Unit.Cm(0.3904498815536499R))
        Me.TextBox119.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox119.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox119.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        resources.ApplyResources(Me.TextBox119, "TextBox119")
        Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_outros, Me.Panel3, Me.Panel49, Me.Panel50, Me.Panel51, Me.Panel52})
        Me.Panel2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(6.8942713737487793R))
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.963602066040039R), Telerik.Reporting.Drawing.Unit.Cm(2.0000011920928955R))
        Me.txt_outros.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txt_outros.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txt_outros.Name = "txt_outros"
        Me.txt_outros.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4699999988079071R), Telerik.Reporting.Drawing.Unit.Cm(2.0000011920928955R))
        Me.txt_outros.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.txt_outros.Style.BorderColor.Bottom = System.Drawing.Color.Gainsboro
        Me.txt_outros.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_outros.Style.BorderColor.Top = System.Drawing.Color.Gainsboro
        Me.txt_outros.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_outros.Style.Color = System.Drawing.Color.Navy
        Me.txt_outros.Style.Font.Bold = True
        Me.txt_outros.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_outros.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_outros.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_outros, "txt_outros")
        Me.Panel3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_outrosTIEC, Me.txtTemNet, Me.TextBox118})
        Me.Panel3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4699874520301819R), Telerik.Reporting.Drawing.Unit.Cm(1.5808972120285034R))
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.493616104125977R), Telerik.Reporting.Drawing.Unit.Cm(0.4088483154773712R))
        Me.Panel3.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.Panel3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_outrosTIEC.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txt_outrosTIEC.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txt_outrosTIEC.Name = "txt_outrosTIEC"
        Me.txt_outrosTIEC.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1826119422912598R), Telerik.Reporting.Drawing.Unit.Cm(0.4088483154773712R))
        Me.txt_outrosTIEC.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_outrosTIEC.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_outrosTIEC.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_outrosTIEC.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_outrosTIEC.Style.Color = System.Drawing.Color.Navy
        Me.txt_outrosTIEC.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_outrosTIEC.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_outrosTIEC.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_outrosTIEC, "txt_outrosTIEC")
        Me.txtTemNet.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtTemNet.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.1826119422912598R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtTemNet.Name = "txtTemNet"
        Me.txtTemNet.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.9339923858642578R), Telerik.Reporting.Drawing.Unit.Cm(0.4088483154773712R))
        Me.txtTemNet.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtTemNet.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTemNet.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTemNet.Style.Color = System.Drawing.Color.Black
        Me.txtTemNet.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTemNet.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtTemNet.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtTemNet, "txtTemNet")
        Me.TextBox118.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox118.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.1166038513183594R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.3770112991333008R), Telerik.Reporting.Drawing.Unit.Cm(0.4088483154773712R))
        Me.TextBox118.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox118.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox118.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        resources.ApplyResources(Me.TextBox118, "TextBox118")
        Me.Panel49.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_outrosTCEC, Me.txtTemPC, Me.TextBox100})
        Me.Panel49.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4699874520301819R), Telerik.Reporting.Drawing.Unit.Cm(1.1806955337524414R))
        Me.Panel49.Name = "Panel49"
        Me.Panel49.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.493616104125977R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.Panel49.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.Panel49.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_outrosTCEC.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txt_outrosTCEC.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txt_outrosTCEC.Name = "txt_outrosTCEC"
        Me.txt_outrosTCEC.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1826119422912598R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txt_outrosTCEC.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_outrosTCEC.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_outrosTCEC.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_outrosTCEC.Style.Color = System.Drawing.Color.Navy
        Me.txt_outrosTCEC.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_outrosTCEC.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_outrosTCEC.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_outrosTCEC, "txt_outrosTCEC")
        Me.txtTemPC.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtTemPC.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.1826119422912598R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtTemPC.Name = "txtTemPC"
        Me.txtTemPC.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.9339923858642578R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtTemPC.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtTemPC.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTemPC.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTemPC.Style.Color = System.Drawing.Color.Black
        Me.txtTemPC.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTemPC.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtTemPC.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtTemPC, "txtTemPC")
        Me.TextBox100.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox100.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.1166048049926758R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.3770112991333008R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox100.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox100.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox100.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        resources.ApplyResources(Me.TextBox100, "TextBox100")
        Me.Panel50.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_outrosEMAIL, Me.txtOutrosEmail, Me.TextBox15})
        Me.Panel50.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4699874520301819R), Telerik.Reporting.Drawing.Unit.Cm(0.781199038028717R))
        Me.Panel50.Name = "Panel50"
        Me.Panel50.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.493616104125977R), Telerik.Reporting.Drawing.Unit.Cm(0.3904498815536499R))
        Me.txt_outrosEMAIL.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txt_outrosEMAIL.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txt_outrosEMAIL.Name = "txt_outrosEMAIL"
        Me.txt_outrosEMAIL.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0932363271713257R), Telerik.Reporting.Drawing.Unit.Cm(0.3904498815536499R))
        Me.txt_outrosEMAIL.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_outrosEMAIL.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_outrosEMAIL.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_outrosEMAIL.Style.Color = System.Drawing.Color.Navy
        Me.txt_outrosEMAIL.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_outrosEMAIL.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_outrosEMAIL.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_outrosEMAIL, "txt_outrosEMAIL")
        Me.txtOutrosEmail.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtOutrosEmail.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0932363271713257R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtOutrosEmail.Name = "txtOutrosEmail"
        Me.txtOutrosEmail.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.0233688354492188R), Telerik.Reporting.Drawing.Unit.Cm(0.3904498815536499R))
        Me.txtOutrosEmail.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtOutrosEmail.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtOutrosEmail.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtOutrosEmail.Style.Color = System.Drawing.Color.Black
        Me.txtOutrosEmail.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtOutrosEmail.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtOutrosEmail.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtOutrosEmail, "txtOutrosEmail")
        Me.TextBox15.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.1166048049926758R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.3770112991333008R), Telerik.Reporting.Drawing.Unit.Cm(0.3904498815536499R))
        Me.TextBox15.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox15.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        resources.ApplyResources(Me.TextBox15, "TextBox15")
        Me.Panel51.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_outrosTelemovel, Me.txtOutrosTelemovel, Me.TextBox16})
        Me.Panel51.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4699874520301819R), Telerik.Reporting.Drawing.Unit.Cm(0.39055001735687256R))
        Me.Panel51.Name = "Panel51"
        Me.Panel51.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.493616104125977R), Telerik.Reporting.Drawing.Unit.Cm(0.3904498815536499R))
        Me.txt_outrosTelemovel.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txt_outrosTelemovel.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txt_outrosTelemovel.Name = "txt_outrosTelemovel"
        Me.txt_outrosTelemovel.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3826144933700562R), Telerik.Reporting.Drawing.Unit.Cm(0.3904498815536499R))
        Me.txt_outrosTelemovel.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_outrosTelemovel.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_outrosTelemovel.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_outrosTelemovel.Style.Color = System.Drawing.Color.Navy
        Me.txt_outrosTelemovel.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_outrosTelemovel.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_outrosTelemovel.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_outrosTelemovel, "txt_outrosTelemovel")
        Me.txtOutrosTelemovel.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtOutrosTelemovel.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.3826144933700562R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtOutrosTelemovel.Name = "txtOutrosTelemovel"
        Me.txtOutrosTelemovel.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.7339887619018555R), Telerik.Reporting.Drawing.Unit.Cm(0.3904498815536499R))
        Me.txtOutrosTelemovel.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtOutrosTelemovel.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtOutrosTelemovel.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtOutrosTelemovel.Style.Color = System.Drawing.Color.Black
        Me.txtOutrosTelemovel.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtOutrosTelemovel.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtOutrosTelemovel.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtOutrosTelemovel, "txtOutrosTelemovel")
        Me.TextBox16.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.116602897644043R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.3770112991333008R), Telerik.Reporting.Drawing.Unit.Cm(0.3904498815536499R))
        Me.TextBox16.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox16.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox16.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        resources.ApplyResources(Me.TextBox16, "TextBox16")
        Me.Panel52.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_outrosTelefone, Me.txtOutrosTelf, Me.TextBox17})
        Me.Panel52.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4699874520301819R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Panel52.Name = "Panel52"
        Me.Panel52.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.492862701416016R), Telerik.Reporting.Drawing.Unit.Cm(0.3904498815536499R))
        Me.txt_outrosTelefone.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txt_outrosTelefone.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txt_outrosTelefone.Name = "txt_outrosTelefone"
        Me.txt_outrosTelefone.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3824145793914795R), Telerik.Reporting.Drawing.Unit.Cm(0.3904498815536499R))
        Me.txt_outrosTelefone.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_outrosTelefone.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_outrosTelefone.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_outrosTelefone.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_outrosTelefone.Style.Color = System.Drawing.Color.Navy
        Me.txt_outrosTelefone.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_outrosTelefone.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_outrosTelefone.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_outrosTelefone, "txt_outrosTelefone")
        Me.txtOutrosTelf.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtOutrosTelf.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.3824145793914795R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtOutrosTelf.Name = "txtOutrosTelf"
        Me.txtOutrosTelf.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.7334365844726563R), Telerik.Reporting.Drawing.Unit.Cm(0.3904498815536499R))
        Me.txtOutrosTelf.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtOutrosTelf.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtOutrosTelf.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtOutrosTelf.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtOutrosTelf.Style.Color = System.Drawing.Color.Black
        Me.txtOutrosTelf.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtOutrosTelf.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtOutrosTelf.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtOutrosTelf, "txtOutrosTelf")
        Me.TextBox17.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.1158514022827148R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.3770112991333008R), Telerik.Reporting.Drawing.Unit.Cm(0.3904498815536499R))
        Me.TextBox17.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox17.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox17.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        resources.ApplyResources(Me.TextBox17, "TextBox17")
    End Sub

#End Region

End Class
End Namespace

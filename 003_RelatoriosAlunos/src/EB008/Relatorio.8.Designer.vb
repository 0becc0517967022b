Namespace Relatorios.Alunos.EB008
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Implements IRelatoriosEB008

    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Relatorio))
        Me.txt_MoradaDistrito.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txt_MoradaDistrito.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txt_MoradaDistrito.Name = "txt_MoradaDistrito"
        Me.txt_MoradaDistrito.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6997994184494019R), Telerik.Reporting.Drawing.Unit.Cm(0.38999998569488525R))
        Me.txt_MoradaDistrito.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_MoradaDistrito.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_MoradaDistrito.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_MoradaDistrito.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_MoradaDistrito.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_MoradaDistrito.Style.Color = System.Drawing.Color.Navy
        Me.txt_MoradaDistrito.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txt_MoradaDistrito.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_MoradaDistrito.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_MoradaDistrito, "txt_MoradaDistrito")
        Me.txtMorada_Distrito.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMorada_Distrito.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.6997994184494019R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMorada_Distrito.Name = "txtMorada_Distrito"
        Me.txtMorada_Distrito.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.4000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.38999998569488525R))
        Me.txtMorada_Distrito.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtMorada_Distrito.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMorada_Distrito.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMorada_Distrito.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMorada_Distrito.Style.Color = System.Drawing.Color.Black
        Me.txtMorada_Distrito.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtMorada_Distrito.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtMorada_Distrito.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtMorada_Distrito, "txtMorada_Distrito")
        Me.TextBox33.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.0997991561889648R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4725637435913086R), Telerik.Reporting.Drawing.Unit.Cm(0.38999998569488525R))
        Me.TextBox33.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox33.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox33.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox33.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox33.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        resources.ApplyResources(Me.TextBox33, "TextBox33")
        Me.Panel56.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_MoradaConcelho, Me.txtMorada_Concelho, Me.TextBox119})
        Me.Panel56.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(1.1699999570846558R))
        Me.Panel56.Name = "Panel56"
        Me.Panel56.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.579999923706055R), Telerik.Reporting.Drawing.Unit.Cm(0.38999998569488525R))
        Me.txt_MoradaConcelho.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txt_MoradaConcelho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txt_MoradaConcelho.Name = "txt_MoradaConcelho"
        Me.txt_MoradaConcelho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6997994184494019R), Telerik.Reporting.Drawing.Unit.Cm(0.38999998569488525R))
        Me.txt_MoradaConcelho.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_MoradaConcelho.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_MoradaConcelho.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_MoradaConcelho.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_MoradaConcelho.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_MoradaConcelho.Style.Color = System.Drawing.Color.Navy
        Me.txt_MoradaConcelho.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txt_MoradaConcelho.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_MoradaConcelho.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_MoradaConcelho, "txt_MoradaConcelho")
        Me.txtMorada_Concelho.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMorada_Concelho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.6997994184494019R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMorada_Concelho.Name = "txtMorada_Concelho"
        Me.txtMorada_Concelho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.4000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.38999998569488525R))
        Me.txtMorada_Concelho.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtMorada_Concelho.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMorada_Concelho.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMorada_Concelho.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMorada_Concelho.Style.Color = System.Drawing.Color.Black
        Me.txtMorada_Concelho.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtMorada_Concelho.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtMorada_Concelho.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtMorada_Concelho, "txtMorada_Concelho")
        Me.TextBox119.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox119.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.0997991561889648R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox119.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4725656509399414R), Telerik.Reporting.Drawing.Unit.Cm(0.38999998569488525R))
        Me.TextBox119.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox119.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox119.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox119.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox119.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        resources.ApplyResources(Me.TextBox119, "TextBox119")
        Me.Panel57.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_MoradaFreguesia, Me.txtMorada_Freguesia, Me.TextBox151})
        Me.Panel57.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(1.559999942779541R))
        Me.Panel57.Name = "Panel57"
        Me.Panel57.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.579999923706055R), Telerik.Reporting.Drawing.Unit.Cm(0.38999998569488525R))
        Me.txt_MoradaFreguesia.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txt_MoradaFreguesia.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txt_MoradaFreguesia.Name = "txt_MoradaFreguesia"
        Me.txt_MoradaFreguesia.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6997994184494019R), Telerik.Reporting.Drawing.Unit.Cm(0.38999998569488525R))
        Me.txt_MoradaFreguesia.Style.BorderColor.Bottom = System.Drawing.Color.Gainsboro
        Me.txt_MoradaFreguesia.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_MoradaFreguesia.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_MoradaFreguesia.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_MoradaFreguesia.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_MoradaFreguesia.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_MoradaFreguesia.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_MoradaFreguesia.Style.Color = System.Drawing.Color.Navy
        Me.txt_MoradaFreguesia.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txt_MoradaFreguesia.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_MoradaFreguesia.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_MoradaFreguesia, "txt_MoradaFreguesia")
        Me.txtMorada_Freguesia.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMorada_Freguesia.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.6997994184494019R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMorada_Freguesia.Name = "txtMorada_Freguesia"
        Me.txtMorada_Freguesia.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.4000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.38999998569488525R))
        Me.txtMorada_Freguesia.Style.BorderColor.Bottom = System.Drawing.Color.Gainsboro
        Me.txtMorada_Freguesia.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtMorada_Freguesia.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMorada_Freguesia.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMorada_Freguesia.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMorada_Freguesia.Style.Color = System.Drawing.Color.Black
        Me.txtMorada_Freguesia.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtMorada_Freguesia.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtMorada_Freguesia.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtMorada_Freguesia, "txtMorada_Freguesia")
        Me.TextBox151.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox151.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.0997991561889648R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox151.Name = "TextBox151"
        Me.TextBox151.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4725656509399414R), Telerik.Reporting.Drawing.Unit.Cm(0.38999998569488525R))
        Me.TextBox151.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox151.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox151.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox151.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox151.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        resources.ApplyResources(Me.TextBox151, "TextBox151")
        Me.Panel62.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_outros, Me.Panel3, Me.Panel49, Me.Panel50, Me.Panel51, Me.Panel52})
        Me.Panel62.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.9947837814688683E-2R), Telerik.Reporting.Drawing.Unit.Cm(7.1923599243164063R))
        Me.Panel62.Name = "Panel62"
        Me.Panel62.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.982946395874023R), Telerik.Reporting.Drawing.Unit.Cm(2.0088496208190918R))
        Me.txt_outros.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txt_outros.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txt_outros.Name = "txt_outros"
        Me.txt_outros.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.37999999523162842R), Telerik.Reporting.Drawing.Unit.Cm(2.0088496208190918R))
        Me.txt_outros.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.txt_outros.Style.BorderColor.Bottom = System.Drawing.Color.Gainsboro
        Me.txt_outros.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_outros.Style.BorderColor.Top = System.Drawing.Color.Gainsboro
        Me.txt_outros.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_outros.Style.Color = System.Drawing.Color.Navy
        Me.txt_outros.Style.Font.Bold = True
        Me.txt_outros.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txt_outros.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_outros.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_outros, "txt_outros")
        Me.Panel3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_outrosTIEC, Me.txtTemNet, Me.TextBox118})
        Me.Panel3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.40009966492652893R), Telerik.Reporting.Drawing.Unit.Cm(1.600001335144043R))
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.58106231689453R), Telerik.Reporting.Drawing.Unit.Cm(0.40884831547737122R))
        Me.Panel3.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.Panel3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_outrosTIEC.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txt_outrosTIEC.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txt_outrosTIEC.Name = "txt_outrosTIEC"
        Me.txt_outrosTIEC.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1826119422912598R), Telerik.Reporting.Drawing.Unit.Cm(0.40884831547737122R))
        Me.txt_outrosTIEC.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_outrosTIEC.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_outrosTIEC.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_outrosTIEC.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_outrosTIEC.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_outrosTIEC.Style.Color = System.Drawing.Color.Navy
        Me.txt_outrosTIEC.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txt_outrosTIEC.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_outrosTIEC.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_outrosTIEC, "txt_outrosTIEC")
        Me.txtTemNet.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtTemNet.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.1826119422912598R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtTemNet.Name = "txtTemNet"
        Me.txtTemNet.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8924260139465332R), Telerik.Reporting.Drawing.Unit.Cm(0.40884831547737122R))
        Me.txtTemNet.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtTemNet.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTemNet.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTemNet.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTemNet.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTemNet.Style.Color = System.Drawing.Color.Black
        Me.txtTemNet.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtTemNet.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtTemNet.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtTemNet, "txtTemNet")
        Me.TextBox118.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox118.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.075037956237793R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4700002670288086R), Telerik.Reporting.Drawing.Unit.Cm(0.40884831547737122R))
        Me.TextBox118.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox118.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox118.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox118.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox118.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        resources.ApplyResources(Me.TextBox118, "TextBox118")
        Me.Panel49.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_outrosTCEC, Me.txtTemPC, Me.TextBox100})
        Me.Panel49.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4005502164363861R), Telerik.Reporting.Drawing.Unit.Cm(1.1997997760772705R))
        Me.Panel49.Name = "Panel49"
        Me.Panel49.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.580715179443359R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.Panel49.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.Panel49.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_outrosTCEC.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txt_outrosTCEC.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txt_outrosTCEC.Name = "txt_outrosTCEC"
        Me.txt_outrosTCEC.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1826119422912598R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txt_outrosTCEC.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_outrosTCEC.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_outrosTCEC.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_outrosTCEC.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_outrosTCEC.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_outrosTCEC.Style.Color = System.Drawing.Color.Navy
        Me.txt_outrosTCEC.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txt_outrosTCEC.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_outrosTCEC.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_outrosTCEC, "txt_outrosTCEC")
        Me.txtTemPC.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtTemPC.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.1826119422912598R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtTemPC.Name = "txtTemPC"
        Me.txtTemPC.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8919754028320313R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtTemPC.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtTemPC.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTemPC.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTemPC.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTemPC.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTemPC.Style.Color = System.Drawing.Color.Black
        Me.txtTemPC.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtTemPC.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtTemPC.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtTemPC, "txtTemPC")
        Me.TextBox100.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox100.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.0745878219604492R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4700002670288086R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox100.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox100.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox100.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox100.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox100.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        resources.ApplyResources(Me.TextBox100, "TextBox100")
        Me.Panel50.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_outrosEMAIL, Me.txtOutrosEmail, Me.TextBox15})
        Me.Panel50.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.39889764785766602R), Telerik.Reporting.Drawing.Unit.Cm(0.80030208826065063R))
        Me.Panel50.Name = "Panel50"
        Me.Panel50.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.578590393066406R), Telerik.Reporting.Drawing.Unit.Cm(0.3904498815536499R))
        Me.txt_outrosEMAIL.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txt_outrosEMAIL.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txt_outrosEMAIL.Name = "txt_outrosEMAIL"
        Me.txt_outrosEMAIL.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0932363271713257R), Telerik.Reporting.Drawing.Unit.Cm(0.3904498815536499R))
        Me.txt_outrosEMAIL.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_outrosEMAIL.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_outrosEMAIL.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_outrosEMAIL.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_outrosEMAIL.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_outrosEMAIL.Style.Color = System.Drawing.Color.Navy
        Me.txt_outrosEMAIL.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txt_outrosEMAIL.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_outrosEMAIL.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_outrosEMAIL, "txt_outrosEMAIL")
        Me.txtOutrosEmail.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtOutrosEmail.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0932363271713257R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtOutrosEmail.Name = "txtOutrosEmail"
        Me.txtOutrosEmail.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.9830026626586914R), Telerik.Reporting.Drawing.Unit.Cm(0.3904498815536499R))
        Me.txtOutrosEmail.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtOutrosEmail.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtOutrosEmail.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtOutrosEmail.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtOutrosEmail.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtOutrosEmail.Style.Color = System.Drawing.Color.Black
        Me.txtOutrosEmail.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtOutrosEmail.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtOutrosEmail.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtOutrosEmail, "txtOutrosEmail")
        Me.TextBox15.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.0762386322021484R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4700002670288086R), Telerik.Reporting.Drawing.Unit.Cm(0.3904498815536499R))
        Me.TextBox15.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        resources.ApplyResources(Me.TextBox15, "TextBox15")
        Me.Panel51.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_outrosTelemovel, Me.txtOutrosTelemovel, Me.TextBox16})
        Me.Panel51.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4005502164363861R), Telerik.Reporting.Drawing.Unit.Cm(0.4000014066696167R))
        Me.Panel51.Name = "Panel51"
        Me.Panel51.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.576934814453125R), Telerik.Reporting.Drawing.Unit.Cm(0.3904498815536499R))
        Me.txt_outrosTelemovel.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txt_outrosTelemovel.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txt_outrosTelemovel.Name = "txt_outrosTelemovel"
        Me.txt_outrosTelemovel.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3826144933700562R), Telerik.Reporting.Drawing.Unit.Cm(0.3904498815536499R))
        Me.txt_outrosTelemovel.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_outrosTelemovel.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_outrosTelemovel.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_outrosTelemovel.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_outrosTelemovel.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_outrosTelemovel.Style.Color = System.Drawing.Color.Navy
        Me.txt_outrosTelemovel.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txt_outrosTelemovel.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_outrosTelemovel.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_outrosTelemovel, "txt_outrosTelemovel")
        Me.txtOutrosTelemovel.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtOutrosTelemovel.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.3826144933700562R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtOutrosTelemovel.Name = "txtOutrosTelemovel"
        Me.txtOutrosTelemovel.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.691970348358154R), Telerik.Reporting.Drawing.Unit.Cm(0.3904498815536499R))
        Me.txtOutrosTelemovel.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtOutrosTelemovel.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtOutrosTelemovel.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtOutrosTelemovel.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtOutrosTelemovel.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtOutrosTelemovel.Style.Color = System.Drawing.Color.Black
        Me.txtOutrosTelemovel.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtOutrosTelemovel.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtOutrosTelemovel.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtOutrosTelemovel, "txtOutrosTelemovel")
        Me.TextBox16.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.0745849609375R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4700002670288086R), Telerik.Reporting.Drawing.Unit.Cm(0.3904498815536499R))
        Me.TextBox16.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox16.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        resources.ApplyResources(Me.TextBox16, "TextBox16")
        Me.Panel52.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_outrosTelefone, Me.txtOutrosTelf, Me.TextBox17})
        Me.Panel52.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.40180659294128418R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Panel52.Name = "Panel52"
        Me.Panel52.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.5756778717041R), Telerik.Reporting.Drawing.Unit.Cm(0.3904498815536499R))
        Me.txt_outrosTelefone.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txt_outrosTelefone.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txt_outrosTelefone.Name = "txt_outrosTelefone"
        Me.txt_outrosTelefone.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3824145793914795R), Telerik.Reporting.Drawing.Unit.Cm(0.3904498815536499R))
        Me.txt_outrosTelefone.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_outrosTelefone.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_outrosTelefone.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_outrosTelefone.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_outrosTelefone.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_outrosTelefone.Style.Color = System.Drawing.Color.Navy
        Me.txt_outrosTelefone.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txt_outrosTelefone.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_outrosTelefone.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_outrosTelefone, "txt_outrosTelefone")
        Me.txtOutrosTelf.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtOutrosTelf.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.3824145793914795R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtOutrosTelf.Name = "txtOutrosTelf"
        Me.txtOutrosTelf.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.6909151077270508R), Telerik.Reporting.Drawing.Unit.Cm(0.3904498815536499R))
        Me.txtOutrosTelf.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtOutrosTelf.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtOutrosTelf.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtOutrosTelf.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtOutrosTelf.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtOutrosTelf.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtOutrosTelf.Style.Color = System.Drawing.Color.Black
        Me.txtOutrosTelf.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtOutrosTelf.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtOutrosTelf.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtOutrosTelf, "txtOutrosTelf")
        Me.TextBox17.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.0733299255371094R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4700002670288086R), Telerik.Reporting.Drawing.Unit.Cm(0.3904498815536499R))
        Me.TextBox17.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox17.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        resources.ApplyResources(Me.TextBox17, "TextBox17")
        Me.Panel63.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox13, Me.Panel6, Me.Panel7, Me.Panel9, Me.Panel45, Me.Panel46, Me.Panel47, Me.Panel48, Me.TextBox154, Me.txtResidenciaPai, Me.TextBox155, Me.txtCodPostalPai, Me.TextBox157, Me.TextBox158})
        Me.Panel63.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(9.3180561065673828R))
        Me.Panel63.Name = "Panel63"
        Me.Panel63.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.012895584106445R), Telerik.Reporting.Drawing.Unit.Cm(3.6403946876525879R))
        Me.TextBox13.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.9046490504406388E-05R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(3.6403946876525879R))
        Me.TextBox13.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox13.Style.BorderColor.Bottom = System.Drawing.Color.Gainsboro
        Me.TextBox13.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox13.Style.BorderColor.Top = System.Drawing.Color.Gainsboro
    End Sub
End Class
End Namespace

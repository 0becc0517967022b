Namespace Relatorios.Alunos.EB008GarbeVex
Partial Class Relatorio
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Relatorio))
        '
        'txt_MoradaDistrito
        '
        Me.txt_MoradaDistrito.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6997994184494019R), Telerik.Reporting.Drawing.Unit.Cm(0.38999998569488525R))
        Me.txt_MoradaDistrito.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_MoradaDistrito.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_MoradaDistrito.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_MoradaDistrito.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_MoradaDistrito.Style.Color = System.Drawing.Color.Navy
        Me.txt_MoradaDistrito.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_MoradaDistrito.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_MoradaDistrito.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_MoradaDistrito, "txt_MoradaDistrito")
        '
        'txtMorada_Distrito
        '
        Me.txtMorada_Distrito.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMorada_Distrito.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.6997994184494019R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtMorada_Distrito.Name = "txtMorada_Distrito"
        Me.txtMorada_Distrito.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(0.38999998569488525R))
        Me.txtMorada_Distrito.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtMorada_Distrito.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMorada_Distrito.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMorada_Distrito.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMorada_Distrito.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMorada_Distrito.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMorada_Distrito.Style.Color = System.Drawing.Color.Black
        Me.txtMorada_Distrito.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtMorada_Distrito.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtMorada_Distrito.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtMorada_Distrito, "txtMorada_Distrito")
        '
        'TextBox33
        '
        Me.TextBox33.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.099799156188965R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.472563743591309R), Telerik.Reporting.Drawing.Unit.Cm(0.38999998569488525R))
        Me.TextBox33.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox33.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox33.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox33.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox33.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        resources.ApplyResources(Me.TextBox33, "TextBox33")
        '
        'Panel56
        '
        Me.Panel56.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_MoradaConcelho, Me.txtMorada_Concelho, Me.TextBox119})
        Me.Panel56.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(1.1699999570846558R))
        Me.Panel56.Name = "Panel56"
        Me.Panel56.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.579999923706055R), Telerik.Reporting.Drawing.Unit.Cm(0.38999998569488525R))
        '
        'txt_MoradaConcelho
        '
        Me.txt_MoradaConcelho.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txt_MoradaConcelho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txt_MoradaConcelho.Name = "txt_MoradaConcelho"
        Me.txt_MoradaConcelho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6997994184494019R), Telerik.Reporting.Drawing.Unit.Cm(0.38999998569488525R))
        Me.txt_MoradaConcelho.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_MoradaConcelho.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_MoradaConcelho.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_MoradaConcelho.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_MoradaConcelho.Style.Color = System.Drawing.Color.Navy
        Me.txt_MoradaConcelho.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_MoradaConcelho.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_MoradaConcelho.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_MoradaConcelho, "txt_MoradaConcelho")
        '
        'txtMorada_Concelho
        '
        Me.txtMorada_Concelho.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMorada_Concelho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.6997994184494019R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtMorada_Concelho.Name = "txtMorada_Concelho"
        Me.txtMorada_Concelho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(0.38999998569488525R))
        Me.txtMorada_Concelho.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtMorada_Concelho.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMorada_Concelho.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMorada_Concelho.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMorada_Concelho.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMorada_Concelho.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMorada_Concelho.Style.Color = System.Drawing.Color.Black
        Me.txtMorada_Concelho.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtMorada_Concelho.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtMorada_Concelho.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtMorada_Concelho, "txtMorada_Concelho")
        '
        'TextBox119
        '
        Me.TextBox119.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox119.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.099799156188965R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox119.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.472565650939941R), Telerik.Reporting.Drawing.Unit.Cm(0.38999998569488525R))
        Me.TextBox119.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox119.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox119.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox119.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox119.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        resources.ApplyResources(Me.TextBox119, "TextBox119")
        '
        'Panel57
        '
        Me.Panel57.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_MoradaFreguesia, Me.txtMorada_Freguesia, Me.TextBox151})
        Me.Panel57.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(1.559999942779541R))
        Me.Panel57.Name = "Panel57"
        Me.Panel57.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.579999923706055R), Telerik.Reporting.Drawing.Unit.Cm(0.38999998569488525R))
        '
        'txt_MoradaFreguesia
        '
        Me.txt_MoradaFreguesia.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txt_MoradaFreguesia.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txt_MoradaFreguesia.Name = "txt_MoradaFreguesia"
        Me.txt_MoradaFreguesia.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6997994184494019R), Telerik.Reporting.Drawing.Unit.Cm(0.38999998569488525R))
        Me.txt_MoradaFreguesia.Style.BorderColor.Bottom = System.Drawing.Color.Gainsboro
        Me.txt_MoradaFreguesia.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_MoradaFreguesia.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_MoradaFreguesia.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_MoradaFreguesia.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_MoradaFreguesia.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_MoradaFreguesia.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_MoradaFreguesia.Style.Color = System.Drawing.Color.Navy
        Me.txt_MoradaFreguesia.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_MoradaFreguesia.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_MoradaFreguesia.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_MoradaFreguesia, "txt_MoradaFreguesia")
        '
        'txtMorada_Freguesia
        '
        Me.txtMorada_Freguesia.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMorada_Freguesia.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.6997994184494019R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtMorada_Freguesia.Name = "txtMorada_Freguesia"
        Me.txtMorada_Freguesia.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(0.38999998569488525R))
        Me.txtMorada_Freguesia.Style.BorderColor.Bottom = System.Drawing.Color.Gainsboro
        Me.txtMorada_Freguesia.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtMorada_Freguesia.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMorada_Freguesia.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMorada_Freguesia.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMorada_Freguesia.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMorada_Freguesia.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMorada_Freguesia.Style.Color = System.Drawing.Color.Black
        Me.txtMorada_Freguesia.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtMorada_Freguesia.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtMorada_Freguesia.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtMorada_Freguesia, "txtMorada_Freguesia")
        '
        'TextBox151
        '
        Me.TextBox151.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox151.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.099799156188965R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox151.Name = "TextBox151"
        Me.TextBox151.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.472565650939941R), Telerik.Reporting.Drawing.Unit.Cm(0.38999998569488525R))
        Me.TextBox151.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox151.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox151.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox151.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox151.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        resources.ApplyResources(Me.TextBox151, "TextBox151")
        '
        'Panel63
        '
        Me.Panel63.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox13, Me.Panel6, Me.Panel7, Me.Panel9, Me.TextBox154, Me.txtResidenciaPai, Me.TextBox155, Me.txtCodPostalPai, Me.TextBox157, Me.TextBox158})
        Me.Panel63.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(9.699999809265137R))
        Me.Panel63.Name = "Panel63"
        Me.Panel63.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.012895584106445R), Telerik.Reporting.Drawing.Unit.Cm(2.043398141860962R))
        Me.Panel63.Style.BorderColor.Default = System.Drawing.Color.Black
        '
        'TextBox13
        '
        Me.TextBox13.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.904649050440639E-05R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(2.043398141860962R))
        Me.TextBox13.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox13.Style.BorderColor.Bottom = System.Drawing.Color.Gainsboro
        Me.TextBox13.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox13.Style.BorderColor.Top = System.Drawing.Color.Gainsboro
        Me.TextBox13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox13.Style.Color = System.Drawing.Color.Navy
        Me.TextBox13.Style.Font.Bold = True
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox13, "TextBox13")
        '
        'Panel6
        '
        Me.Panel6.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox34, Me.txtNomePai, Me.TextBox36})
        Me.Panel6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.40265923738479614R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.60503578186035R), Telerik.Reporting.Drawing.Unit.Cm(0.4088483154773712R))
        Me.Panel6.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.Panel6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox34
        '
        Me.TextBox34.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1999000310897827R), Telerik.Reporting.Drawing.Unit.Cm(0.4088483154773712R))
        Me.TextBox34.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox34.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox34.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox34.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox34.Style.Color = System.Drawing.Color.Navy
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox34, "TextBox34")
        '
        'txtNomePai
        '
        Me.txtNomePai.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNomePai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.1999000310897827R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtNomePai.Name = "txtNomePai"
        Me.txtNomePai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.902524948120117R), Telerik.Reporting.Drawing.Unit.Cm(0.4088483154773712R))
        Me.txtNomePai.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtNomePai.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNomePai.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNomePai.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNomePai.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNomePai.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNomePai.Style.Color = System.Drawing.Color.Black
        Me.txtNomePai.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNomePai.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNomePai.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtNomePai, "txtNomePai")
        '
        'TextBox36
        '
        Me.TextBox36.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.102424621582031R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.470000267028809R), Telerik.Reporting.Drawing.Unit.Cm(0.4088483154773712R))
        Me.TextBox36.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox36.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox36.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox36.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox36.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox36.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        resources.ApplyResources(Me.TextBox36, "TextBox36")
        '
        'Panel7
        '
        Me.Panel7.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox35, Me.txtTelfPai, Me.TextBox46})
        Me.Panel7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.40444210171699524R), Telerik.Reporting.Drawing.Unit.Cm(1.2394968271255493R))
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.59719467163086R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        '
        'TextBox35
        '
        Me.TextBox35.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox35.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.40000036358833313R))
        Me.TextBox35.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox35.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox35.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox35.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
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
        Me.txtTelfPai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtTelfPai.Name = "txtTelfPai"
        Me.txtTelfPai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.900642395019531R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtTelfPai.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtTelfPai.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTelfPai.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTelfPai.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTelfPai.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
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
        Me.TextBox46.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.100642204284668R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.470000267028809R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        Me.TextBox46.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox46.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox46.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox46.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox46.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox46.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        resources.ApplyResources(Me.TextBox46, "TextBox46")
        '
        'Panel9
        '
        Me.Panel9.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox37, Me.txtEmailPai, Me.TextBox120})
        Me.Panel9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4045465290546417R), Telerik.Reporting.Drawing.Unit.Cm(1.6396963596343994R))
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.593883514404297R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        '
        'TextBox37
        '
        Me.TextBox37.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.190000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox37.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox37.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox37.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox37.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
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
        Me.txtEmailPai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.190000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtEmailPai.Name = "txtEmailPai"
        Me.txtEmailPai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.910538196563721R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtEmailPai.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtEmailPai.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtEmailPai.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtEmailPai.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtEmailPai.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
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
        Me.TextBox120.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.10053825378418R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox120.Name = "TextBox120"
        Me.TextBox120.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.470000267028809R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        Me.TextBox120.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox120.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox120.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox120.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox120.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox120.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        resources.ApplyResources(Me.TextBox120, "TextBox120")
        '
        'TextBox154
        '
        Me.TextBox154.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.405374139547348R), Telerik.Reporting.Drawing.Unit.Cm(0.4091492295265198R))
        Me.TextBox154.Name = "TextBox154"
        Me.TextBox154.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.497285008430481R), Telerik.Reporting.Drawing.Unit.Cm(0.4088483154773712R))
        Me.TextBox154.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox154.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox154.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox154.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox154.Style.Color = System.Drawing.Color.Navy
        Me.TextBox154.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox154.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox154.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox154, "TextBox154")
        '
        'txtResidenciaPai
        '
        Me.txtResidenciaPai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.902859091758728R), Telerik.Reporting.Drawing.Unit.Cm(0.4091492295265198R))
        Me.txtResidenciaPai.Name = "txtResidenciaPai"
        Me.txtResidenciaPai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.602226734161377R), Telerik.Reporting.Drawing.Unit.Cm(0.40884777903556824R))
        Me.txtResidenciaPai.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtResidenciaPai.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtResidenciaPai.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtResidenciaPai.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtResidenciaPai.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtResidenciaPai.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtResidenciaPai.Style.Color = System.Drawing.Color.Black
        Me.txtResidenciaPai.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtResidenciaPai.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtResidenciaPai.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtResidenciaPai, "txtResidenciaPai")
        '
        'TextBox155
        '
        Me.TextBox155.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.405374139547348R), Telerik.Reporting.Drawing.Unit.Cm(0.818196177482605R))
        Me.TextBox155.Name = "TextBox155"
        Me.TextBox155.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.497285008430481R), Telerik.Reporting.Drawing.Unit.Cm(0.4088483154773712R))
        Me.TextBox155.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox155.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox155.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox155.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox155.Style.Color = System.Drawing.Color.Navy
        Me.TextBox155.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox155.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox155.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox155, "TextBox155")
        '
        'txtCodPostalPai
        '
        Me.txtCodPostalPai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.902761697769165R), Telerik.Reporting.Drawing.Unit.Cm(0.818196177482605R))
        Me.txtCodPostalPai.Name = "txtCodPostalPai"
        Me.txtCodPostalPai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.602323532104492R), Telerik.Reporting.Drawing.Unit.Cm(0.4099999964237213R))
        Me.txtCodPostalPai.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtCodPostalPai.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtCodPostalPai.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtCodPostalPai.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCodPostalPai.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtCodPostalPai.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtCodPostalPai.Style.Color = System.Drawing.Color.Black
        Me.txtCodPostalPai.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtCodPostalPai.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtCodPostalPai.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtCodPostalPai, "txtCodPostalPai")
        '
        'TextBox157
        '
        Me.TextBox157.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.505084991455078R), Telerik.Reporting.Drawing.Unit.Cm(0.4091492295265198R))
        Me.TextBox157.Name = "TextBox157"
        Me.TextBox157.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.470000267028809R), Telerik.Reporting.Drawing.Unit.Cm(0.4099999964237213R))
        Me.TextBox157.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox157.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox157.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox157.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox157.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox157.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        resources.ApplyResources(Me.TextBox157, "TextBox157")
        '
        'TextBox158
        '
        Me.TextBox158.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.505082130432129R), Telerik.Reporting.Drawing.Unit.Cm(0.8191492557525635R))
        Me.TextBox158.Name = "TextBox158"
        Me.TextBox158.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.470000267028809R), Telerik.Reporting.Drawing.Unit.Cm(0.4099999964237213R))
        Me.TextBox158.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox158.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox158.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox158.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox158.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox158.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        resources.ApplyResources(Me.TextBox158, "TextBox158")
        '
        'Panel64
        '
        Me.Panel64.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_mae, Me.Panel10, Me.Panel43, Me.Panel44, Me.Panel58, Me.Panel59})
        Me.Panel64.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(11.930000305175781R))
        Me.Panel64.Name = "Panel64"
        Me.Panel64.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.010000228881836R), Telerik.Reporting.Drawing.Unit.Cm(2.0399999618530273R))
        Me.Panel64.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.Panel64.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'txt_mae
        '
        Me.txt_mae.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txt_mae.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txt_mae.Name = "txt_mae"
        Me.txt_mae.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3975932002067566R), Telerik.Reporting.Drawing.Unit.Cm(2.0399999618530273R))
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
        '
        'Panel10
        '
        Me.Panel10.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_maeNome, Me.txtNomeMae, Me.TextBox38})
        Me.Panel10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.39779427647590637R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.571908950805664R), Telerik.Reporting.Drawing.Unit.Cm(0.4088483154773712R))
        Me.Panel10.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.Panel10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'txt_maeNome
        '
        Me.txt_maeNome.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txt_maeNome.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txt_maeNome.Name = "txt_maeNome"
    End Sub
End Class
End Namespace

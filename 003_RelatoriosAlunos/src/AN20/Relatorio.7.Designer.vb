Namespace Relatorios.Alunos.AN20
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Relatorio))
        Me.txtDomesticaMae.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDomesticaMae.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDomesticaMae.Style.Color = System.Drawing.Color.Black
        Me.txtDomesticaMae.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDomesticaMae.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDomesticaMae.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDomesticaMae.TextWrap = True
        resources.ApplyResources(Me.txtDomesticaMae, "txtDomesticaMae")
        Me.TextBox123.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox123.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.295031547546387R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2000001668930054R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        Me.TextBox123.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox123.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox123.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox123.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox123.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox123.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox123.Style.Color = System.Drawing.Color.Black
        Me.TextBox123.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox123.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox123.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox123, "TextBox123")
        Me.txtDomesticoEE.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDomesticoEE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.49503231048584R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDomesticoEE.Name = "txtDomesticoEE"
        Me.txtDomesticoEE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2997992038726807R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.txtDomesticoEE.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDomesticoEE.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDomesticoEE.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDomesticoEE.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDomesticoEE.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDomesticoEE.Style.Color = System.Drawing.Color.Black
        Me.txtDomesticoEE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDomesticoEE.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDomesticoEE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtDomesticoEE, "txtDomesticoEE")
        Me.TextBox125.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox125.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.794831275939941R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0999997854232788R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        Me.TextBox125.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox125.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox125.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox125.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox125.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox125.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox125.Style.Color = System.Drawing.Color.Black
        Me.TextBox125.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox125.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox125.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox125, "TextBox125")
        Me.Panel31.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox113, Me.txtReformadoPai, Me.TextBox124, Me.txtReformadoMae, Me.TextBox127, Me.txtReformadoEE, Me.TextBox129})
        Me.Panel31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(36.50145721435547R))
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.89483070373535R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        Me.TextBox113.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox113.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.621782302856445R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.TextBox113.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox113.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox113.Style.Color = System.Drawing.Color.Gray
        Me.TextBox113.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox113.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox113.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox113, "TextBox113")
        Me.txtReformadoPai.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtReformadoPai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.621782302856445R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtReformadoPai.Name = "txtReformadoPai"
        Me.txtReformadoPai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1612578630447388R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.txtReformadoPai.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtReformadoPai.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtReformadoPai.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtReformadoPai.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtReformadoPai.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtReformadoPai.Style.Color = System.Drawing.Color.Black
        Me.txtReformadoPai.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtReformadoPai.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtReformadoPai.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtReformadoPai, "txtReformadoPai")
        Me.TextBox124.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox124.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.783040046691895R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2121925354003906R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        Me.TextBox124.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox124.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox124.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox124.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox124.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox124.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox124.Style.Color = System.Drawing.Color.Black
        Me.TextBox124.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox124.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox124.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox124, "TextBox124")
        Me.txtReformadoMae.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtReformadoMae.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.995232582092285R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtReformadoMae.Name = "txtReformadoMae"
        Me.txtReformadoMae.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2997992038726807R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.txtReformadoMae.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtReformadoMae.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtReformadoMae.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtReformadoMae.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtReformadoMae.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtReformadoMae.Style.Color = System.Drawing.Color.Black
        Me.txtReformadoMae.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtReformadoMae.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtReformadoMae.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtReformadoMae.TextWrap = True
        resources.ApplyResources(Me.txtReformadoMae, "txtReformadoMae")
        Me.TextBox127.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox127.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.295031547546387R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox127.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2000001668930054R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        Me.TextBox127.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox127.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox127.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox127.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox127.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox127.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox127.Style.Color = System.Drawing.Color.Black
        Me.TextBox127.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox127.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox127.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox127, "TextBox127")
        Me.txtReformadoEE.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtReformadoEE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.49503231048584R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtReformadoEE.Name = "txtReformadoEE"
        Me.txtReformadoEE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2997992038726807R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.txtReformadoEE.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtReformadoEE.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtReformadoEE.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtReformadoEE.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtReformadoEE.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtReformadoEE.Style.Color = System.Drawing.Color.Black
        Me.txtReformadoEE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtReformadoEE.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtReformadoEE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtReformadoEE, "txtReformadoEE")
        Me.TextBox129.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox129.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.794831275939941R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox129.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0999997854232788R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        Me.TextBox129.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox129.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox129.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox129.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox129.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox129.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox129.Style.Color = System.Drawing.Color.Black
        Me.TextBox129.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox129.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox129.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox129, "TextBox129")
        Me.Panel32.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox117, Me.txtOutraPai, Me.TextBox128, Me.txtOutraMae, Me.TextBox131, Me.txtOutraEE, Me.TextBox133})
        Me.Panel32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(37.00145721435547R))
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.911590576171875R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        Me.TextBox117.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox117.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.621782302856445R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.TextBox117.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox117.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox117.Style.Color = System.Drawing.Color.Gray
        Me.TextBox117.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox117.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox117.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox117, "TextBox117")
        Me.txtOutraPai.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtOutraPai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.621782302856445R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtOutraPai.Name = "txtOutraPai"
        Me.txtOutraPai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1612578630447388R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.txtOutraPai.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtOutraPai.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtOutraPai.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtOutraPai.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtOutraPai.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtOutraPai.Style.Color = System.Drawing.Color.Black
        Me.txtOutraPai.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtOutraPai.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtOutraPai.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtOutraPai, "txtOutraPai")
        Me.TextBox128.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox128.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.783040046691895R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2121925354003906R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        Me.TextBox128.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox128.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox128.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox128.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox128.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox128.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox128.Style.Color = System.Drawing.Color.Black
        Me.TextBox128.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox128.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox128.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox128, "TextBox128")
        Me.txtOutraMae.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtOutraMae.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.995232582092285R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtOutraMae.Name = "txtOutraMae"
        Me.txtOutraMae.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2997992038726807R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.txtOutraMae.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtOutraMae.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtOutraMae.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtOutraMae.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtOutraMae.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtOutraMae.Style.Color = System.Drawing.Color.Black
        Me.txtOutraMae.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtOutraMae.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtOutraMae.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtOutraMae.TextWrap = True
        resources.ApplyResources(Me.txtOutraMae, "txtOutraMae")
        Me.TextBox131.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox131.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.295031547546387R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2000001668930054R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        Me.TextBox131.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox131.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox131.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox131.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox131.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox131.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox131.Style.Color = System.Drawing.Color.Black
        Me.TextBox131.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox131.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox131.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox131, "TextBox131")
        Me.txtOutraEE.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtOutraEE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.49503231048584R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtOutraEE.Name = "txtOutraEE"
        Me.txtOutraEE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2997992038726807R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.txtOutraEE.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtOutraEE.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtOutraEE.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtOutraEE.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtOutraEE.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtOutraEE.Style.Color = System.Drawing.Color.Black
        Me.txtOutraEE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtOutraEE.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtOutraEE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtOutraEE, "txtOutraEE")
        Me.TextBox133.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox133.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.794831275939941R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox133.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0999997854232788R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        Me.TextBox133.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox133.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox133.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox133.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox133.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox133.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox133.Style.Color = System.Drawing.Color.Black
        Me.TextBox133.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox133.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox133.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox133, "TextBox133")
        Me.Panel5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox58, Me.Panel53, Me.Panel54})
        Me.Panel5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(5.103616714477539R))
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.979999542236328R), Telerik.Reporting.Drawing.Unit.Mm(11.963839530944824R))
        Me.Panel5.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.Panel5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox58.Docking = Telerik.Reporting.DockingStyle.Top
        Me.TextBox58.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00019974152382928878R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.979999542236328R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox58.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox58.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox58.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox58.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox58.Style.Color = System.Drawing.Color.Navy
        Me.TextBox58.Style.Font.Bold = True
        Me.TextBox58.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox58.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox58.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox58, "TextBox58")
        Me.Panel53.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel53.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_moradaREs, Me.txtResidencia, Me.TextBox30})
        Me.Panel53.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.Panel53.Name = "Panel53"
        Me.Panel53.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.979999542236328R), Telerik.Reporting.Drawing.Unit.Cm(0.3904498815536499R))
        Me.txt_moradaREs.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txt_moradaREs.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txt_moradaREs.Name = "txt_moradaREs"
        Me.txt_moradaREs.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.200000047683716R), Telerik.Reporting.Drawing.Unit.Cm(0.3904498815536499R))
        Me.txt_moradaREs.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_moradaREs.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_moradaREs.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_moradaREs.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_moradaREs.Style.Color = System.Drawing.Color.Navy
        Me.txt_moradaREs.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_moradaREs.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_moradaREs.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_moradaREs, "txt_moradaREs")
        Me.txtResidencia.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtResidencia.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.200000047683716R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtResidencia.Name = "txtResidencia"
        Me.txtResidencia.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.340000152587891R), Telerik.Reporting.Drawing.Unit.Cm(0.3904498815536499R))
        Me.txtResidencia.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtResidencia.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtResidencia.Style.Color = System.Drawing.Color.Black
        Me.txtResidencia.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtResidencia.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtResidencia.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtResidencia, "txtResidencia")
        Me.TextBox30.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.539999961853027R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.442801475524902R), Telerik.Reporting.Drawing.Unit.Cm(0.3904498815536499R))
        Me.TextBox30.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox30.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox30.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox30.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        resources.ApplyResources(Me.TextBox30, "TextBox30")
        Me.Panel54.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel54.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_MoradaCP, Me.txtCodigoPostal, Me.TextBox31})
        Me.Panel54.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.790449857711792R))
        Me.Panel54.Name = "Panel54"
        Me.Panel54.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.979999542236328R), Telerik.Reporting.Drawing.Unit.Cm(0.3904498815536499R))
        Me.txt_MoradaCP.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txt_MoradaCP.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txt_MoradaCP.Name = "txt_MoradaCP"
        Me.txt_MoradaCP.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.200000047683716R), Telerik.Reporting.Drawing.Unit.Cm(0.3904498815536499R))
        Me.txt_MoradaCP.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_MoradaCP.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_MoradaCP.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_MoradaCP.Style.Color = System.Drawing.Color.Navy
        Me.txt_MoradaCP.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_MoradaCP.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_MoradaCP.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_MoradaCP, "txt_MoradaCP")
        Me.txtCodigoPostal.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtCodigoPostal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.200000047683716R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtCodigoPostal.Name = "txtCodigoPostal"
        Me.txtCodigoPostal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.340000152587891R), Telerik.Reporting.Drawing.Unit.Cm(0.3904498815536499R))
        Me.txtCodigoPostal.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtCodigoPostal.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCodigoPostal.Style.Color = System.Drawing.Color.Black
        Me.txtCodigoPostal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtCodigoPostal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtCodigoPostal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtCodigoPostal, "txtCodigoPostal")
        Me.TextBox31.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.539999961853027R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.442801475524902R), Telerik.Reporting.Drawing.Unit.Cm(0.3904498815536499R))
        Me.TextBox31.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox31.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox31.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        resources.ApplyResources(Me.TextBox31, "TextBox31")
        Me.Panel62.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_outros, Me.Panel50, Me.Panel51, Me.Panel52})
        Me.Panel62.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.4694870976181846E-08R), Telerik.Reporting.Drawing.Unit.Cm(6.519270896911621R))
        Me.Panel62.Name = "Panel62"
        Me.Panel62.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.977684020996094R), Telerik.Reporting.Drawing.Unit.Cm(1.5807298421859741R))
        Me.Panel62.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.Panel62.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_outros.Docking = Telerik.Reporting.DockingStyle.Top
        Me.txt_outros.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txt_outros.Name = "txt_outros"
        Me.txt_outros.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.977684020996094R), Telerik.Reporting.Drawing.Unit.Cm(0.3998014032840729R))
        Me.txt_outros.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.txt_outros.Style.BorderColor.Bottom = System.Drawing.Color.Gainsboro
        Me.txt_outros.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_outros.Style.BorderColor.Top = System.Drawing.Color.Gainsboro
        Me.txt_outros.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_outros.Style.Color = System.Drawing.Color.Navy
        Me.txt_outros.Style.Font.Bold = True
        Me.txt_outros.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_outros.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_outros.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_outros, "txt_outros")
        Me.Panel50.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel50.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_outrosEMAIL, Me.txtOutrosEmail, Me.TextBox15})
        Me.Panel50.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.3998014032840729R))
        Me.Panel50.Name = "Panel50"
        Me.Panel50.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.977684020996094R), Telerik.Reporting.Drawing.Unit.Cm(0.3904498815536499R))
        Me.txt_outrosEMAIL.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txt_outrosEMAIL.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txt_outrosEMAIL.Name = "txt_outrosEMAIL"
        Me.txt_outrosEMAIL.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.200000047683716R), Telerik.Reporting.Drawing.Unit.Cm(0.3904498815536499R))
        Me.txt_outrosEMAIL.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_outrosEMAIL.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_outrosEMAIL.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_outrosEMAIL.Style.Color = System.Drawing.Color.Navy
        Me.txt_outrosEMAIL.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_outrosEMAIL.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_outrosEMAIL.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_outrosEMAIL, "txt_outrosEMAIL")
        Me.txtOutrosEmail.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtOutrosEmail.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.200000047683716R), Telerik.Reporting.Drawing.Unit.Cm(0R))
    End Sub
End Class
End Namespace

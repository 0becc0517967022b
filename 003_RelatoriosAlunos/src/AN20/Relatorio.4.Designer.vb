Namespace Relatorios.Alunos.AN20
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Relatorio))
        '
        'TextBox72
        '
        Me.TextBox72.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox72.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox72, "TextBox72")
        '
        'Panel19
        '
        Me.Panel19.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox29, Me.txtTerceiroCicloPai, Me.TextBox65, Me.txtTerceiroCicloMae, Me.TextBox75, Me.txtTerceiroCicloEE, Me.TextBox77})
        Me.Panel19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(28.161455154418945R))
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.899999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        '
        'TextBox29
        '
        Me.TextBox29.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.621782302856445R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.TextBox29.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox29.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox29.Style.Color = System.Drawing.Color.Gray
        Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox29, "TextBox29")
        '
        'txtTerceiroCicloPai
        '
        Me.txtTerceiroCicloPai.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtTerceiroCicloPai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.621782302856445R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtTerceiroCicloPai.Name = "txtTerceiroCicloPai"
        Me.txtTerceiroCicloPai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1612578630447388R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.txtTerceiroCicloPai.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtTerceiroCicloPai.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTerceiroCicloPai.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTerceiroCicloPai.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTerceiroCicloPai.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTerceiroCicloPai.Style.Color = System.Drawing.Color.Black
        Me.txtTerceiroCicloPai.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTerceiroCicloPai.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTerceiroCicloPai.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtTerceiroCicloPai, "txtTerceiroCicloPai")
        '
        'TextBox65
        '
        Me.TextBox65.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox65.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.783040046691895R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2121925354003906R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        Me.TextBox65.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox65.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox65.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox65.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox65.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox65.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox65.Style.Color = System.Drawing.Color.Black
        Me.TextBox65.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox65.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox65.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox65, "TextBox65")
        '
        'txtTerceiroCicloMae
        '
        Me.txtTerceiroCicloMae.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtTerceiroCicloMae.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.995232582092285R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtTerceiroCicloMae.Name = "txtTerceiroCicloMae"
        Me.txtTerceiroCicloMae.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2997992038726807R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.txtTerceiroCicloMae.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtTerceiroCicloMae.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTerceiroCicloMae.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTerceiroCicloMae.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTerceiroCicloMae.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTerceiroCicloMae.Style.Color = System.Drawing.Color.Black
        Me.txtTerceiroCicloMae.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTerceiroCicloMae.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTerceiroCicloMae.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTerceiroCicloMae.TextWrap = True
        resources.ApplyResources(Me.txtTerceiroCicloMae, "txtTerceiroCicloMae")
        '
        'TextBox75
        '
        Me.TextBox75.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox75.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.295031547546387R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2000001668930054R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        Me.TextBox75.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox75.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox75.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox75.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox75.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox75.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox75.Style.Color = System.Drawing.Color.Black
        Me.TextBox75.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox75.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox75.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox75, "TextBox75")
        '
        'txtTerceiroCicloEE
        '
        Me.txtTerceiroCicloEE.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtTerceiroCicloEE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.49503231048584R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtTerceiroCicloEE.Name = "txtTerceiroCicloEE"
        Me.txtTerceiroCicloEE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2997992038726807R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.txtTerceiroCicloEE.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtTerceiroCicloEE.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTerceiroCicloEE.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTerceiroCicloEE.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTerceiroCicloEE.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTerceiroCicloEE.Style.Color = System.Drawing.Color.Black
        Me.txtTerceiroCicloEE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTerceiroCicloEE.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTerceiroCicloEE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtTerceiroCicloEE, "txtTerceiroCicloEE")
        '
        'TextBox77
        '
        Me.TextBox77.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox77.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.794831275939941R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0999997854232788R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        Me.TextBox77.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox77.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox77.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox77.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox77.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox77.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox77.Style.Color = System.Drawing.Color.Black
        Me.TextBox77.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox77.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox77.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox77, "TextBox77")
        '
        'Panel21
        '
        Me.Panel21.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox32, Me.txtSecPai, Me.TextBox69, Me.txtSecMae, Me.TextBox79, Me.txtSecEE, Me.TextBox81})
        Me.Panel21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(28.661457061767578R))
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.899999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        '
        'TextBox32
        '
        Me.TextBox32.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.621782302856445R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.TextBox32.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox32.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox32.Style.Color = System.Drawing.Color.Gray
        Me.TextBox32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox32, "TextBox32")
        '
        'txtSecPai
        '
        Me.txtSecPai.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtSecPai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.621782302856445R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtSecPai.Name = "txtSecPai"
        Me.txtSecPai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1612578630447388R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.txtSecPai.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtSecPai.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtSecPai.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtSecPai.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSecPai.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtSecPai.Style.Color = System.Drawing.Color.Black
        Me.txtSecPai.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtSecPai.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtSecPai.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtSecPai, "txtSecPai")
        '
        'TextBox69
        '
        Me.TextBox69.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox69.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.783040046691895R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2121925354003906R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        Me.TextBox69.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox69.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox69.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox69.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox69.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox69.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox69.Style.Color = System.Drawing.Color.Black
        Me.TextBox69.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox69.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox69.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox69, "TextBox69")
        '
        'txtSecMae
        '
        Me.txtSecMae.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtSecMae.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.995232582092285R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtSecMae.Name = "txtSecMae"
        Me.txtSecMae.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2997992038726807R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.txtSecMae.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtSecMae.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtSecMae.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtSecMae.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSecMae.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtSecMae.Style.Color = System.Drawing.Color.Black
        Me.txtSecMae.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtSecMae.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtSecMae.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtSecMae.TextWrap = True
        resources.ApplyResources(Me.txtSecMae, "txtSecMae")
        '
        'TextBox79
        '
        Me.TextBox79.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox79.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.295031547546387R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2000001668930054R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        Me.TextBox79.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox79.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox79.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox79.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox79.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox79.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox79.Style.Color = System.Drawing.Color.Black
        Me.TextBox79.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox79.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox79.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox79, "TextBox79")
        '
        'txtSecEE
        '
        Me.txtSecEE.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtSecEE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.49503231048584R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtSecEE.Name = "txtSecEE"
        Me.txtSecEE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2997992038726807R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.txtSecEE.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtSecEE.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtSecEE.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtSecEE.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSecEE.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtSecEE.Style.Color = System.Drawing.Color.Black
        Me.txtSecEE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtSecEE.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtSecEE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtSecEE, "txtSecEE")
        '
        'TextBox81
        '
        Me.TextBox81.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox81.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.794831275939941R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0999997854232788R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        Me.TextBox81.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox81.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox81.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox81.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox81.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox81.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox81.Style.Color = System.Drawing.Color.Black
        Me.TextBox81.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox81.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox81.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox81, "TextBox81")
        '
        'Panel22
        '
        Me.Panel22.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox28, Me.txtPosGradPai, Me.TextBox76, Me.txtPosGradMae, Me.TextBox83, Me.txtPosGradEE, Me.TextBox85})
        Me.Panel22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(29.16145896911621R))
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.899999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        '
        'TextBox28
        '
        Me.TextBox28.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.621782302856445R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.TextBox28.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox28.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox28.Style.Color = System.Drawing.Color.Gray
        Me.TextBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox28, "TextBox28")
        '
        'txtPosGradPai
        '
        Me.txtPosGradPai.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtPosGradPai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.621782302856445R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtPosGradPai.Name = "txtPosGradPai"
        Me.txtPosGradPai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1612578630447388R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.txtPosGradPai.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtPosGradPai.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtPosGradPai.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtPosGradPai.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtPosGradPai.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtPosGradPai.Style.Color = System.Drawing.Color.Black
        Me.txtPosGradPai.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtPosGradPai.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtPosGradPai.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtPosGradPai, "txtPosGradPai")
        '
        'TextBox76
        '
        Me.TextBox76.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox76.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.783040046691895R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2121925354003906R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        Me.TextBox76.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox76.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox76.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox76.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox76.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox76.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox76.Style.Color = System.Drawing.Color.Black
        Me.TextBox76.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox76.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox76.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox76, "TextBox76")
        '
        'txtPosGradMae
        '
        Me.txtPosGradMae.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtPosGradMae.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.995232582092285R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtPosGradMae.Name = "txtPosGradMae"
        Me.txtPosGradMae.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2997992038726807R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.txtPosGradMae.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtPosGradMae.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtPosGradMae.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtPosGradMae.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtPosGradMae.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtPosGradMae.Style.Color = System.Drawing.Color.Black
        Me.txtPosGradMae.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtPosGradMae.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtPosGradMae.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPosGradMae.TextWrap = True
        resources.ApplyResources(Me.txtPosGradMae, "txtPosGradMae")
        '
        'TextBox83
        '
        Me.TextBox83.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox83.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.295031547546387R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2000001668930054R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        Me.TextBox83.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox83.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox83.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox83.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox83.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox83.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox83.Style.Color = System.Drawing.Color.Black
        Me.TextBox83.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox83.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox83.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox83, "TextBox83")
        '
        'txtPosGradEE
        '
        Me.txtPosGradEE.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtPosGradEE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.49503231048584R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtPosGradEE.Name = "txtPosGradEE"
        Me.txtPosGradEE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2997992038726807R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.txtPosGradEE.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtPosGradEE.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtPosGradEE.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtPosGradEE.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtPosGradEE.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtPosGradEE.Style.Color = System.Drawing.Color.Black
        Me.txtPosGradEE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtPosGradEE.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtPosGradEE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtPosGradEE, "txtPosGradEE")
        '
        'TextBox85
        '
        Me.TextBox85.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox85.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.794831275939941R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0999997854232788R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        Me.TextBox85.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox85.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox85.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox85.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox85.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox85.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox85.Style.Color = System.Drawing.Color.Black
        Me.TextBox85.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox85.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox85.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox85, "TextBox85")
        '
        'Panel23
        '
        Me.Panel23.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox43, Me.txtBacharPai, Me.TextBox82, Me.txtBacharMae, Me.TextBox86, Me.txtBacharEE, Me.TextBox88})
        Me.Panel23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(29.661457061767578R))
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.899999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        '
        'TextBox43
        '
        Me.TextBox43.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.621782302856445R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.TextBox43.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox43.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox43.Style.Color = System.Drawing.Color.Gray
        Me.TextBox43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox43.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox43, "TextBox43")
        '
        'txtBacharPai
        '
        Me.txtBacharPai.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtBacharPai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.621782302856445R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtBacharPai.Name = "txtBacharPai"
        Me.txtBacharPai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1612578630447388R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.txtBacharPai.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtBacharPai.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtBacharPai.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtBacharPai.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtBacharPai.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtBacharPai.Style.Color = System.Drawing.Color.Black
        Me.txtBacharPai.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtBacharPai.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtBacharPai.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtBacharPai, "txtBacharPai")
        '
        'TextBox82
        '
        Me.TextBox82.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox82.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.783040046691895R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2121925354003906R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        Me.TextBox82.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox82.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox82.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox82.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox82.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox82.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox82.Style.Color = System.Drawing.Color.Black
        Me.TextBox82.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox82.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox82.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox82, "TextBox82")
        '
        'txtBacharMae
        '
        Me.txtBacharMae.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtBacharMae.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.995232582092285R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtBacharMae.Name = "txtBacharMae"
        Me.txtBacharMae.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2997992038726807R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.txtBacharMae.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtBacharMae.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtBacharMae.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtBacharMae.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtBacharMae.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtBacharMae.Style.Color = System.Drawing.Color.Black
        Me.txtBacharMae.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtBacharMae.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtBacharMae.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtBacharMae.TextWrap = True
        resources.ApplyResources(Me.txtBacharMae, "txtBacharMae")
        '
        'TextBox86
        '
        Me.TextBox86.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox86.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.295031547546387R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2000001668930054R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        Me.TextBox86.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox86.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox86.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox86.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox86.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox86.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox86.Style.Color = System.Drawing.Color.Black
        Me.TextBox86.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox86.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox86.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox86, "TextBox86")
        '
        'txtBacharEE
        '
        Me.txtBacharEE.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtBacharEE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.49503231048584R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtBacharEE.Name = "txtBacharEE"
        Me.txtBacharEE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2997992038726807R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.txtBacharEE.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtBacharEE.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtBacharEE.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtBacharEE.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtBacharEE.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtBacharEE.Style.Color = System.Drawing.Color.Black
        Me.txtBacharEE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtBacharEE.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtBacharEE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtBacharEE, "txtBacharEE")
        '
        'TextBox88
        '
        Me.TextBox88.Docking = Telerik.Reporting.DockingStyle.Left
    End Sub
End Class
End Namespace

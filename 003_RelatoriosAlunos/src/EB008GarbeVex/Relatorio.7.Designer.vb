Namespace Relatorios.Alunos.EB008GarbeVex
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Relatorio))
        Me.TextBox77.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox77.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox77.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox77.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox77.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox77.Style.Color = System.Drawing.Color.Black
        Me.TextBox77.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox77.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox77.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox77, "TextBox77")
        '
        'pnlHabSec
        '
        Me.pnlHabSec.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox32, Me.txtSecPai, Me.TextBox69, Me.txtSecMae, Me.TextBox79, Me.txtSecEE, Me.TextBox81})
        Me.pnlHabSec.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(3.5R))
        Me.pnlHabSec.Name = "pnlHabSec"
        Me.pnlHabSec.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.899999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        '
        'TextBox32
        '
        Me.TextBox32.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.6217823028564453R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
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
        Me.txtSecPai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.6217823028564453R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtSecPai.Name = "txtSecPai"
        Me.txtSecPai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1612578630447388R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.txtSecPai.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtSecPai.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtSecPai.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtSecPai.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSecPai.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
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
        Me.TextBox69.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox69.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox69.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox69.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox69.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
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
        Me.txtSecMae.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtSecMae.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSecMae.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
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
        Me.TextBox79.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox79.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox79.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox79.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox79.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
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
        Me.txtSecEE.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtSecEE.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSecEE.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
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
        Me.TextBox81.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox81.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox81.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox81.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox81.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox81.Style.Color = System.Drawing.Color.Black
        Me.TextBox81.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox81.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox81.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox81, "TextBox81")
        '
        'pnlHabPosGraduacao
        '
        Me.pnlHabPosGraduacao.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox28, Me.txtPosGradPai, Me.TextBox76, Me.txtPosGradMae, Me.TextBox83, Me.txtPosGradEE, Me.TextBox85})
        Me.pnlHabPosGraduacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(4.0R))
        Me.pnlHabPosGraduacao.Name = "pnlHabPosGraduacao"
        Me.pnlHabPosGraduacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.899999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        '
        'TextBox28
        '
        Me.TextBox28.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.6217823028564453R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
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
        Me.txtPosGradPai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.6217823028564453R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtPosGradPai.Name = "txtPosGradPai"
        Me.txtPosGradPai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1612578630447388R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.txtPosGradPai.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtPosGradPai.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtPosGradPai.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtPosGradPai.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtPosGradPai.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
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
        Me.TextBox76.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox76.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox76.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox76.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox76.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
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
        Me.txtPosGradMae.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtPosGradMae.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtPosGradMae.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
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
        Me.TextBox83.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox83.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox83.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox83.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox83.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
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
        Me.txtPosGradEE.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtPosGradEE.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtPosGradEE.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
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
        Me.TextBox85.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox85.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox85.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox85.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox85.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox85.Style.Color = System.Drawing.Color.Black
        Me.TextBox85.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox85.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox85.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox85, "TextBox85")
        '
        'pnlHabBacharelato
        '
        Me.pnlHabBacharelato.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox43, Me.txtBacharPai, Me.TextBox82, Me.txtBacharMae, Me.TextBox86, Me.txtBacharEE, Me.TextBox88})
        Me.pnlHabBacharelato.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(4.5R))
        Me.pnlHabBacharelato.Name = "pnlHabBacharelato"
        Me.pnlHabBacharelato.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.899999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        '
        'TextBox43
        '
        Me.TextBox43.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.6217823028564453R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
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
        Me.txtBacharPai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.6217823028564453R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtBacharPai.Name = "txtBacharPai"
        Me.txtBacharPai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1612578630447388R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.txtBacharPai.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtBacharPai.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtBacharPai.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtBacharPai.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtBacharPai.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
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
        Me.TextBox82.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox82.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox82.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox82.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox82.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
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
        Me.txtBacharMae.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtBacharMae.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtBacharMae.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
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
        Me.TextBox86.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox86.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox86.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox86.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox86.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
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
        Me.txtBacharEE.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtBacharEE.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtBacharEE.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtBacharEE.Style.Color = System.Drawing.Color.Black
        Me.txtBacharEE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtBacharEE.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtBacharEE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtBacharEE, "txtBacharEE")
        '
        'TextBox88
        '
        Me.TextBox88.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox88.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.794831275939941R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0999997854232788R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        Me.TextBox88.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox88.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox88.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox88.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox88.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox88.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox88.Style.Color = System.Drawing.Color.Black
        Me.TextBox88.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox88.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox88.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox88, "TextBox88")
        '
        'pnlHabLicenciatura
        '
        Me.pnlHabLicenciatura.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox53, Me.txtLicencPai, Me.TextBox84, Me.txtLicencMae, Me.TextBox89, Me.txtLicencEE, Me.TextBox92})
        Me.pnlHabLicenciatura.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(5.0R))
        Me.pnlHabLicenciatura.Name = "pnlHabLicenciatura"
        Me.pnlHabLicenciatura.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.899999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        '
        'TextBox53
        '
        Me.TextBox53.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox53.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.6217823028564453R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.TextBox53.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox53.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox53.Style.Color = System.Drawing.Color.Gray
        Me.TextBox53.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox53.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox53.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox53, "TextBox53")
        '
        'txtLicencPai
        '
        Me.txtLicencPai.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtLicencPai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.6217823028564453R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtLicencPai.Name = "txtLicencPai"
        Me.txtLicencPai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1612578630447388R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.txtLicencPai.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtLicencPai.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtLicencPai.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtLicencPai.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtLicencPai.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtLicencPai.Style.Color = System.Drawing.Color.Black
        Me.txtLicencPai.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtLicencPai.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtLicencPai.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtLicencPai, "txtLicencPai")
        '
        'TextBox84
        '
        Me.TextBox84.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox84.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.783040046691895R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2121925354003906R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        Me.TextBox84.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox84.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox84.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox84.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox84.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox84.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox84.Style.Color = System.Drawing.Color.Black
        Me.TextBox84.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox84.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox84.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox84, "TextBox84")
        '
        'txtLicencMae
        '
        Me.txtLicencMae.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtLicencMae.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.995232582092285R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtLicencMae.Name = "txtLicencMae"
        Me.txtLicencMae.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2997992038726807R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.txtLicencMae.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtLicencMae.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtLicencMae.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtLicencMae.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtLicencMae.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtLicencMae.Style.Color = System.Drawing.Color.Black
        Me.txtLicencMae.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtLicencMae.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtLicencMae.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtLicencMae.TextWrap = True
        resources.ApplyResources(Me.txtLicencMae, "txtLicencMae")
        '
        'TextBox89
        '
        Me.TextBox89.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox89.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.295031547546387R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2000001668930054R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        Me.TextBox89.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox89.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox89.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox89.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox89.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox89.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox89.Style.Color = System.Drawing.Color.Black
        Me.TextBox89.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox89.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox89.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox89, "TextBox89")
        '
        'txtLicencEE
        '
        Me.txtLicencEE.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtLicencEE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.49503231048584R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtLicencEE.Name = "txtLicencEE"
        Me.txtLicencEE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2997992038726807R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.txtLicencEE.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtLicencEE.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtLicencEE.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtLicencEE.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
    End Sub
End Class
End Namespace

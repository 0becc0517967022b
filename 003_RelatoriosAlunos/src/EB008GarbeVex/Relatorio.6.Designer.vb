Namespace Relatorios.Alunos.EB008GarbeVex
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Relatorio))
        Me.TextBox59.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.6217823028564453R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.TextBox59.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox59.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox59.Style.Color = System.Drawing.Color.Gray
        Me.TextBox59.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox59.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox59.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox59, "TextBox59")
        Me.txtSemHabPai.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtSemHabPai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.6217823028564453R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtSemHabPai.Name = "txtSemHabPai"
        Me.txtSemHabPai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1612578630447388R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.txtSemHabPai.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtSemHabPai.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtSemHabPai.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtSemHabPai.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSemHabPai.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtSemHabPai.Style.Color = System.Drawing.Color.Black
        Me.txtSemHabPai.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtSemHabPai.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtSemHabPai.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtSemHabPai, "txtSemHabPai")
        Me.TextBox62.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox62.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.783040046691895R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2121925354003906R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        Me.TextBox62.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox62.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox62.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox62.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox62.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox62.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox62.Style.Color = System.Drawing.Color.Black
        Me.TextBox62.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox62.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox62.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox62, "TextBox62")
        Me.txtSemHabMae.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtSemHabMae.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.995232582092285R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtSemHabMae.Name = "txtSemHabMae"
        Me.txtSemHabMae.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2997992038726807R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.txtSemHabMae.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtSemHabMae.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtSemHabMae.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtSemHabMae.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSemHabMae.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtSemHabMae.Style.Color = System.Drawing.Color.Black
        Me.txtSemHabMae.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtSemHabMae.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtSemHabMae.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtSemHabMae.TextWrap = True
        resources.ApplyResources(Me.txtSemHabMae, "txtSemHabMae")
        Me.TextBox64.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox64.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.295031547546387R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2000001668930054R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        Me.TextBox64.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox64.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox64.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox64.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox64.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox64.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox64.Style.Color = System.Drawing.Color.Black
        Me.TextBox64.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox64.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox64.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox64, "TextBox64")
        Me.txtSemHabEE.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtSemHabEE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.49503231048584R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtSemHabEE.Name = "txtSemHabEE"
        Me.txtSemHabEE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2997992038726807R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.txtSemHabEE.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtSemHabEE.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtSemHabEE.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtSemHabEE.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSemHabEE.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtSemHabEE.Style.Color = System.Drawing.Color.Black
        Me.txtSemHabEE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtSemHabEE.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtSemHabEE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtSemHabEE, "txtSemHabEE")
        Me.TextBox66.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox66.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.794831275939941R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0999997854232788R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        Me.TextBox66.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox66.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox66.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox66.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox66.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox66.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox66.Style.Color = System.Drawing.Color.Black
        Me.TextBox66.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox66.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox66.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox66, "TextBox66")
        Me.pnlHab1Ciclo.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox14, Me.txtPrimeiroCicloPai, Me.TextBox68, Me.txtPrimeiroCicloMae, Me.TextBox70, Me.txtPrimeiroCicloEE, Me.TextBox74})
        Me.pnlHab1Ciclo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        Me.pnlHab1Ciclo.Name = "pnlHab1Ciclo"
        Me.pnlHab1Ciclo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.899999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        Me.TextBox14.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.6217823028564453R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.TextBox14.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox14.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox14.Style.Color = System.Drawing.Color.Gray
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox14, "TextBox14")
        Me.txtPrimeiroCicloPai.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtPrimeiroCicloPai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.6217823028564453R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtPrimeiroCicloPai.Name = "txtPrimeiroCicloPai"
        Me.txtPrimeiroCicloPai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1612578630447388R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.txtPrimeiroCicloPai.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtPrimeiroCicloPai.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtPrimeiroCicloPai.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtPrimeiroCicloPai.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtPrimeiroCicloPai.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtPrimeiroCicloPai.Style.Color = System.Drawing.Color.Black
        Me.txtPrimeiroCicloPai.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtPrimeiroCicloPai.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtPrimeiroCicloPai.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtPrimeiroCicloPai, "txtPrimeiroCicloPai")
        Me.TextBox68.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox68.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.783040046691895R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2121925354003906R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        Me.TextBox68.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox68.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox68.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox68.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox68.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox68.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox68.Style.Color = System.Drawing.Color.Black
        Me.TextBox68.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox68.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox68.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox68, "TextBox68")
        Me.txtPrimeiroCicloMae.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtPrimeiroCicloMae.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.995232582092285R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtPrimeiroCicloMae.Name = "txtPrimeiroCicloMae"
        Me.txtPrimeiroCicloMae.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2997992038726807R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.txtPrimeiroCicloMae.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtPrimeiroCicloMae.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtPrimeiroCicloMae.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtPrimeiroCicloMae.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtPrimeiroCicloMae.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtPrimeiroCicloMae.Style.Color = System.Drawing.Color.Black
        Me.txtPrimeiroCicloMae.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtPrimeiroCicloMae.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtPrimeiroCicloMae.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPrimeiroCicloMae.TextWrap = True
        resources.ApplyResources(Me.txtPrimeiroCicloMae, "txtPrimeiroCicloMae")
        Me.TextBox70.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox70.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.295031547546387R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2000001668930054R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        Me.TextBox70.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox70.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox70.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox70.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox70.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox70.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox70.Style.Color = System.Drawing.Color.Black
        Me.TextBox70.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox70.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox70.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox70, "TextBox70")
        Me.txtPrimeiroCicloEE.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtPrimeiroCicloEE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.49503231048584R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtPrimeiroCicloEE.Name = "txtPrimeiroCicloEE"
        Me.txtPrimeiroCicloEE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2997992038726807R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.txtPrimeiroCicloEE.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtPrimeiroCicloEE.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtPrimeiroCicloEE.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtPrimeiroCicloEE.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtPrimeiroCicloEE.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtPrimeiroCicloEE.Style.Color = System.Drawing.Color.Black
        Me.txtPrimeiroCicloEE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtPrimeiroCicloEE.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtPrimeiroCicloEE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtPrimeiroCicloEE, "txtPrimeiroCicloEE")
        Me.TextBox74.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox74.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.794831275939941R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0999997854232788R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        Me.TextBox74.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox74.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox74.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox74.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox74.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox74.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox74.Style.Color = System.Drawing.Color.Black
        Me.TextBox74.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox74.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox74.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox74, "TextBox74")
        Me.pnlHab2Ciclo.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox21, Me.txtSegundoCicloPai, Me.TextBox63, Me.txtSegundoCicloMae, Me.TextBox67, Me.txtSegundoCicloEE, Me.TextBox72})
        Me.pnlHab2Ciclo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.5R))
        Me.pnlHab2Ciclo.Name = "pnlHab2Ciclo"
        Me.pnlHab2Ciclo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.899999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        Me.TextBox21.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.6217823028564453R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.TextBox21.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox21.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox21.Style.Color = System.Drawing.Color.Gray
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox21, "TextBox21")
        Me.txtSegundoCicloPai.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtSegundoCicloPai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.6217823028564453R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtSegundoCicloPai.Name = "txtSegundoCicloPai"
        Me.txtSegundoCicloPai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1612578630447388R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.txtSegundoCicloPai.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtSegundoCicloPai.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtSegundoCicloPai.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtSegundoCicloPai.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSegundoCicloPai.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtSegundoCicloPai.Style.Color = System.Drawing.Color.Black
        Me.txtSegundoCicloPai.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtSegundoCicloPai.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtSegundoCicloPai.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtSegundoCicloPai, "txtSegundoCicloPai")
        Me.TextBox63.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox63.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.783040046691895R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2121925354003906R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        Me.TextBox63.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox63.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox63.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox63.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox63.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox63.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox63.Style.Color = System.Drawing.Color.Black
        Me.TextBox63.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox63.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox63.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox63, "TextBox63")
        Me.txtSegundoCicloMae.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtSegundoCicloMae.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.995232582092285R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtSegundoCicloMae.Name = "txtSegundoCicloMae"
        Me.txtSegundoCicloMae.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2997992038726807R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.txtSegundoCicloMae.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtSegundoCicloMae.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtSegundoCicloMae.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtSegundoCicloMae.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSegundoCicloMae.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtSegundoCicloMae.Style.Color = System.Drawing.Color.Black
        Me.txtSegundoCicloMae.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtSegundoCicloMae.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtSegundoCicloMae.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtSegundoCicloMae.TextWrap = True
        resources.ApplyResources(Me.txtSegundoCicloMae, "txtSegundoCicloMae")
        Me.TextBox67.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox67.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.295031547546387R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2000001668930054R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        Me.TextBox67.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox67.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox67.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox67.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox67.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox67.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox67.Style.Color = System.Drawing.Color.Black
        Me.TextBox67.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox67.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox67.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox67, "TextBox67")
        Me.txtSegundoCicloEE.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtSegundoCicloEE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.49503231048584R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtSegundoCicloEE.Name = "txtSegundoCicloEE"
        Me.txtSegundoCicloEE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2997992038726807R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.txtSegundoCicloEE.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtSegundoCicloEE.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtSegundoCicloEE.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtSegundoCicloEE.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSegundoCicloEE.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtSegundoCicloEE.Style.Color = System.Drawing.Color.Black
        Me.txtSegundoCicloEE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtSegundoCicloEE.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtSegundoCicloEE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtSegundoCicloEE, "txtSegundoCicloEE")
        Me.TextBox72.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox72.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.794831275939941R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0999997854232788R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        Me.TextBox72.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox72.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox72.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox72.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox72.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox72.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox72.Style.Color = System.Drawing.Color.Black
        Me.TextBox72.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox72.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox72.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox72, "TextBox72")
        Me.pnlHab3Ciclo.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox29, Me.txtTerceiroCicloPai, Me.TextBox65, Me.txtTerceiroCicloMae, Me.TextBox75, Me.txtTerceiroCicloEE, Me.TextBox77})
        Me.pnlHab3Ciclo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(3.0R))
        Me.pnlHab3Ciclo.Name = "pnlHab3Ciclo"
        Me.pnlHab3Ciclo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.899999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        Me.TextBox29.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.6217823028564453R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.TextBox29.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox29.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox29.Style.Color = System.Drawing.Color.Gray
        Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox29, "TextBox29")
        Me.txtTerceiroCicloPai.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtTerceiroCicloPai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.6217823028564453R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtTerceiroCicloPai.Name = "txtTerceiroCicloPai"
        Me.txtTerceiroCicloPai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1612578630447388R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.txtTerceiroCicloPai.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtTerceiroCicloPai.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTerceiroCicloPai.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtTerceiroCicloPai.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTerceiroCicloPai.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtTerceiroCicloPai.Style.Color = System.Drawing.Color.Black
        Me.txtTerceiroCicloPai.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTerceiroCicloPai.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTerceiroCicloPai.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtTerceiroCicloPai, "txtTerceiroCicloPai")
        Me.TextBox65.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox65.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.783040046691895R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2121925354003906R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        Me.TextBox65.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox65.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox65.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox65.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox65.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox65.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox65.Style.Color = System.Drawing.Color.Black
        Me.TextBox65.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox65.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox65.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox65, "TextBox65")
        Me.txtTerceiroCicloMae.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtTerceiroCicloMae.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.995232582092285R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtTerceiroCicloMae.Name = "txtTerceiroCicloMae"
        Me.txtTerceiroCicloMae.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2997992038726807R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.txtTerceiroCicloMae.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtTerceiroCicloMae.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTerceiroCicloMae.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtTerceiroCicloMae.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTerceiroCicloMae.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtTerceiroCicloMae.Style.Color = System.Drawing.Color.Black
        Me.txtTerceiroCicloMae.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTerceiroCicloMae.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTerceiroCicloMae.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTerceiroCicloMae.TextWrap = True
        resources.ApplyResources(Me.txtTerceiroCicloMae, "txtTerceiroCicloMae")
        Me.TextBox75.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox75.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.295031547546387R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2000001668930054R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        Me.TextBox75.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox75.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox75.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox75.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox75.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox75.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox75.Style.Color = System.Drawing.Color.Black
        Me.TextBox75.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox75.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox75.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox75, "TextBox75")
        Me.txtTerceiroCicloEE.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtTerceiroCicloEE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.49503231048584R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtTerceiroCicloEE.Name = "txtTerceiroCicloEE"
        Me.txtTerceiroCicloEE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2997992038726807R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.txtTerceiroCicloEE.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtTerceiroCicloEE.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTerceiroCicloEE.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtTerceiroCicloEE.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTerceiroCicloEE.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtTerceiroCicloEE.Style.Color = System.Drawing.Color.Black
        Me.txtTerceiroCicloEE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTerceiroCicloEE.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTerceiroCicloEE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtTerceiroCicloEE, "txtTerceiroCicloEE")
        Me.TextBox77.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox77.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.794831275939941R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0999997854232788R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        Me.TextBox77.Style.BorderColor.Default = System.Drawing.Color.Silver
    End Sub

End Class
End Namespace

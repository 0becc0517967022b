Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos.EB008SELSATEC
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Implements IRelatoriosEB008

    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Relatorio))
        Me.TextBox32.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox32.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox32.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox32.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox32.Style.Color = System.Drawing.Color.Navy
        Me.TextBox32.Style.Font.Bold = True
        Me.TextBox32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox32, "TextBox32")
        Me.TextBox43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(32.0R))
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.190000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox43.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox43.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox43.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox43.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox43.Style.Color = System.Drawing.Color.Navy
        Me.TextBox43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox43.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox43, "TextBox43")
        Me.TextBox53.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.7804572582244873R), Telerik.Reporting.Drawing.Unit.Cm(32.0R))
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.980835199356079R), Telerik.Reporting.Drawing.Unit.Mm(4.000002384185791R))
        Me.TextBox53.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox53.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox53.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox53.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox53.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox53.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox53.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox53.Style.Color = System.Drawing.Color.Black
        Me.TextBox53.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox53.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox53.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox53, "TextBox53")
        Me.TextBox54.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.196197986602783R), Telerik.Reporting.Drawing.Unit.Cm(32.0R))
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.980835199356079R), Telerik.Reporting.Drawing.Unit.Mm(4.000002384185791R))
        Me.TextBox54.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox54.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox54.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox54.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox54.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox54.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox54.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox54.Style.Color = System.Drawing.Color.Black
        Me.TextBox54.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox54.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox54.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox54, "TextBox54")
        Me.TextBox55.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.631667137145996R), Telerik.Reporting.Drawing.Unit.Cm(32.0R))
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.980835199356079R), Telerik.Reporting.Drawing.Unit.Mm(4.000002384185791R))
        Me.TextBox55.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox55.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox55.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox55.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox55.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox55.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox55.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox55.Style.Color = System.Drawing.Color.Black
        Me.TextBox55.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox55.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox55.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox55, "TextBox55")
        Me.TextBox57.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.100000381469727R), Telerik.Reporting.Drawing.Unit.Cm(32.0R))
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.980835199356079R), Telerik.Reporting.Drawing.Unit.Mm(4.000002384185791R))
        Me.TextBox57.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox57.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox57.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox57.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox57.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox57.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox57.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox57.Style.Color = System.Drawing.Color.Black
        Me.TextBox57.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox57.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox57.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox57, "TextBox57")
        Me.txtSoAlmoco.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.761492729187012R), Telerik.Reporting.Drawing.Unit.Cm(32.0R))
        Me.txtSoAlmoco.Name = "txtSoAlmoco"
        Me.txtSoAlmoco.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2100000381469727R), Telerik.Reporting.Drawing.Unit.Mm(4.0R))
        Me.txtSoAlmoco.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtSoAlmoco.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSoAlmoco.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtSoAlmoco.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSoAlmoco.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSoAlmoco.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSoAlmoco.Style.Color = System.Drawing.Color.Black
        Me.txtSoAlmoco.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtSoAlmoco.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtSoAlmoco.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtSoAlmoco, "txtSoAlmoco")
        Me.txtCompleta.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.17723274230957R), Telerik.Reporting.Drawing.Unit.Cm(32.0R))
        Me.txtCompleta.Name = "txtCompleta"
        Me.txtCompleta.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2100000381469727R), Telerik.Reporting.Drawing.Unit.Mm(4.0R))
        Me.txtCompleta.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtCompleta.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCompleta.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtCompleta.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCompleta.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCompleta.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCompleta.Style.Color = System.Drawing.Color.Black
        Me.txtCompleta.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtCompleta.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCompleta.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtCompleta, "txtCompleta")
        Me.txttrazDeCasa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.612702369689941R), Telerik.Reporting.Drawing.Unit.Cm(32.0R))
        Me.txttrazDeCasa.Name = "txttrazDeCasa"
        Me.txttrazDeCasa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2100000381469727R), Telerik.Reporting.Drawing.Unit.Mm(4.0R))
        Me.txttrazDeCasa.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txttrazDeCasa.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txttrazDeCasa.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txttrazDeCasa.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txttrazDeCasa.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txttrazDeCasa.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txttrazDeCasa.Style.Color = System.Drawing.Color.Black
        Me.txttrazDeCasa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txttrazDeCasa.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txttrazDeCasa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txttrazDeCasa, "txttrazDeCasa")
        Me.txtVaiACasa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.081035614013672R), Telerik.Reporting.Drawing.Unit.Cm(32.0R))
        Me.txtVaiACasa.Name = "txtVaiACasa"
        Me.txtVaiACasa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2100000381469727R), Telerik.Reporting.Drawing.Unit.Mm(4.0R))
        Me.txtVaiACasa.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtVaiACasa.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtVaiACasa.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtVaiACasa.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtVaiACasa.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtVaiACasa.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtVaiACasa.Style.Color = System.Drawing.Color.Black
        Me.txtVaiACasa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtVaiACasa.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtVaiACasa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtVaiACasa, "txtVaiACasa")
        Me.TextBox64.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(33.20000076293945R))
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.190000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox64.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox64.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox64.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox64.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox64.Style.Color = System.Drawing.Color.Navy
        Me.TextBox64.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox64.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox64.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox64, "TextBox64")
        Me.txtTransParticular.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.780057668685913R), Telerik.Reporting.Drawing.Unit.Cm(33.60332489013672R))
        Me.txtTransParticular.Name = "txtTransParticular"
        Me.txtTransParticular.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9812345504760742R), Telerik.Reporting.Drawing.Unit.Mm(4.0R))
        Me.txtTransParticular.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTransParticular.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTransParticular.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTransParticular.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTransParticular.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTransParticular.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTransParticular.Style.Color = System.Drawing.Color.Black
        Me.txtTransParticular.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTransParticular.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTransParticular.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtTransParticular, "txtTransParticular")
        Me.TextBox66.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.780057668685913R), Telerik.Reporting.Drawing.Unit.Cm(33.203125R))
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.980835199356079R), Telerik.Reporting.Drawing.Unit.Mm(4.000002384185791R))
        Me.TextBox66.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox66.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox66.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox66.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox66.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox66.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox66.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox66.Style.Color = System.Drawing.Color.Black
        Me.TextBox66.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox66.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox66.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox66, "TextBox66")
        Me.TextBox67.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.7692365646362305R), Telerik.Reporting.Drawing.Unit.Cm(34.39706039428711R))
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.980835199356079R), Telerik.Reporting.Drawing.Unit.Mm(4.000002384185791R))
        Me.TextBox67.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox67.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox67.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox67.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox67.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox67.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox67.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox67.Style.Color = System.Drawing.Color.Black
        Me.TextBox67.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox67.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox67.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox67, "TextBox67")
        Me.txtTransColegio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.7688369750976562R), Telerik.Reporting.Drawing.Unit.Cm(34.79726028442383R))
        Me.txtTransColegio.Name = "txtTransColegio"
        Me.txtTransColegio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9812345504760742R), Telerik.Reporting.Drawing.Unit.Mm(4.0R))
        Me.txtTransColegio.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTransColegio.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTransColegio.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTransColegio.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTransColegio.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTransColegio.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTransColegio.Style.Color = System.Drawing.Color.Black
        Me.txtTransColegio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTransColegio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTransColegio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtTransColegio, "txtTransColegio")
        Me.TextBox69.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.999364852905273R), Telerik.Reporting.Drawing.Unit.Cm(34.39706039428711R))
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.800000190734863R), Telerik.Reporting.Drawing.Unit.Mm(8.0R))
        Me.TextBox69.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox69.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox69.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox69.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox69.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox69.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox69.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox69.Style.Color = System.Drawing.Color.Black
        Me.TextBox69.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox69.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox69.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        resources.ApplyResources(Me.TextBox69, "TextBox69")
        Me.TextBox70.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.116482734680176R), Telerik.Reporting.Drawing.Unit.Cm(34.39706039428711R))
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.800000190734863R), Telerik.Reporting.Drawing.Unit.Mm(8.0R))
        Me.TextBox70.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox70.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox70.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox70.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox70.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox70.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox70.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox70.Style.Color = System.Drawing.Color.Black
        Me.TextBox70.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox70.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox70.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        resources.ApplyResources(Me.TextBox70, "TextBox70")
        Me.Panel19.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox72, Me.TextBox73})
        Me.Panel19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(33.20000076293945R))
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.916483879089355R), Telerik.Reporting.Drawing.Unit.Cm(0.8033262491226196R))
        Me.Panel19.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Panel19.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox72.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox72.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.599999189376831R), Telerik.Reporting.Drawing.Unit.Cm(0.8033262491226196R))
        Me.TextBox72.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox72.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox72.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox72.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox72.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox72.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox72.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox72.Style.Color = System.Drawing.Color.Black
        Me.TextBox72.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox72.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox72.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        resources.ApplyResources(Me.TextBox72, "TextBox72")
        Me.TextBox73.Docking = Telerik.Reporting.DockingStyle.Top
        Me.TextBox73.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.6001994609832764R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.316484451293945R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox73.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox73.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox73.Style.BorderColor.Left = System.Drawing.Color.Transparent
        Me.TextBox73.Style.BorderColor.Right = System.Drawing.Color.Transparent
        Me.TextBox73.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        resources.ApplyResources(Me.TextBox73, "TextBox73")
        Me.TextBox74.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(35.5R))
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.749871253967285R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001192092896R))
        Me.TextBox74.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox74.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox74.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox74.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox74.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox74.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox74.Style.Color = System.Drawing.Color.Navy
        Me.TextBox74.Style.Font.Bold = True
        Me.TextBox74.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox74.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox74.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox74, "TextBox74")
        Me.TextBox75.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(36.20000076293945R))
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.999999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.40000250935554504R))
        Me.TextBox75.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox75.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox75.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox75.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox75.Style.Color = System.Drawing.Color.Navy
        Me.TextBox75.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox75.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox75.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox75, "TextBox75")
        Me.Panel21.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox76, Me.txtNatacaoFacultativaSim, Me.TextBox78, Me.txtNatacaoFacultativaNao})
        Me.Panel21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.005154609680176R), Telerik.Reporting.Drawing.Unit.Cm(36.20000076293945R))
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.985352516174316R), Telerik.Reporting.Drawing.Unit.Cm(0.4000028669834137R))
        Me.TextBox76.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox76.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1612578630447388R), Telerik.Reporting.Drawing.Unit.Cm(0.4000028669834137R))
        Me.TextBox76.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox76.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox76.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox76.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox76.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox76.Style.Color = System.Drawing.Color.Black
        Me.TextBox76.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox76.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox76.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox76, "TextBox76")
        Me.txtNatacaoFacultativaSim.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNatacaoFacultativaSim.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.1612578630447388R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtNatacaoFacultativaSim.Name = "txtNatacaoFacultativaSim"
        Me.txtNatacaoFacultativaSim.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2121925354003906R), Telerik.Reporting.Drawing.Unit.Cm(0.4000028669834137R))
        Me.txtNatacaoFacultativaSim.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNatacaoFacultativaSim.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNatacaoFacultativaSim.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNatacaoFacultativaSim.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNatacaoFacultativaSim.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNatacaoFacultativaSim.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNatacaoFacultativaSim.Style.Color = System.Drawing.Color.Black
        Me.txtNatacaoFacultativaSim.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNatacaoFacultativaSim.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNatacaoFacultativaSim.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtNatacaoFacultativaSim, "txtNatacaoFacultativaSim")
        Me.TextBox78.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox78.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.37345027923584R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1612578630447388R), Telerik.Reporting.Drawing.Unit.Cm(0.4000028669834137R))
        Me.TextBox78.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox78.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox78.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox78.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox78.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox78.Style.Color = System.Drawing.Color.Black
        Me.TextBox78.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox78.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox78.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox78, "TextBox78")
        Me.txtNatacaoFacultativaNao.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNatacaoFacultativaNao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.534708261489868R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtNatacaoFacultativaNao.Name = "txtNatacaoFacultativaNao"
        Me.txtNatacaoFacultativaNao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2121925354003906R), Telerik.Reporting.Drawing.Unit.Cm(0.4000028669834137R))
        Me.txtNatacaoFacultativaNao.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNatacaoFacultativaNao.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNatacaoFacultativaNao.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNatacaoFacultativaNao.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNatacaoFacultativaNao.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNatacaoFacultativaNao.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNatacaoFacultativaNao.Style.Color = System.Drawing.Color.Black
        Me.txtNatacaoFacultativaNao.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNatacaoFacultativaNao.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNatacaoFacultativaNao.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtNatacaoFacultativaNao, "txtNatacaoFacultativaNao")
        Me.Panel5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox58, Me.Panel53, Me.Panel54, Me.Panel55, Me.Panel57, Me.Panel56})
        Me.Panel5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(-6.308157995960073E-09R), Telerik.Reporting.Drawing.Unit.Cm(4.7921576499938965R))
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.964616775512695R), Telerik.Reporting.Drawing.Unit.Mm(19.531530380249023R))
        Me.TextBox58.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox58.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00019974152382928878R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4699999988079071R), Telerik.Reporting.Drawing.Unit.Mm(19.530000686645508R))
        Me.TextBox58.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox58.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox58.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox58.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox58.Style.Color = System.Drawing.Color.Navy
        Me.TextBox58.Style.Font.Bold = True
        Me.TextBox58.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox58.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox58, "TextBox58")
        Me.Panel53.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_moradaREs, Me.txtResidencia, Me.TextBox30})
        Me.Panel53.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4897986352443695R), Telerik.Reporting.Drawing.Unit.Cm(0.00010119967919308692R))
        Me.Panel53.Name = "Panel53"
        Me.Panel53.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.456775665283203R), Telerik.Reporting.Drawing.Unit.Cm(0.3904498815536499R))
        Me.txt_moradaREs.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txt_moradaREs.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txt_moradaREs.Name = "txt_moradaREs"
        Me.txt_moradaREs.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.999899685382843R), Telerik.Reporting.Drawing.Unit.Cm(0.3904498815536499R))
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
        Me.txtResidencia.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.999899685382843R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtResidencia.Name = "txtResidencia"
        Me.txtResidencia.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.09614086151123R), Telerik.Reporting.Drawing.Unit.Cm(0.3904498815536499R))
        Me.txtResidencia.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
    End Sub

End Class
End Namespace

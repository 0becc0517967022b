Option Strict Off

Namespace Relatorios.Alunos.EB008GarbeVex
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Relatorio))
        Me.txtLicencEE.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtLicencEE.Style.Color = System.Drawing.Color.Black
        Me.txtLicencEE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtLicencEE.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtLicencEE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtLicencEE, "txtLicencEE")
        Me.TextBox92.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox92.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.794831275939941R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0999997854232788R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        Me.TextBox92.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox92.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox92.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox92.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox92.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox92.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox92.Style.Color = System.Drawing.Color.Black
        Me.TextBox92.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox92.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox92.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox92, "TextBox92")
        Me.pnlHabMestrado.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox54, Me.txtMestrPai, Me.TextBox87, Me.txtMestrMae, Me.TextBox93, Me.txtMestrEE, Me.TextBox95})
        Me.pnlHabMestrado.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(5.5R))
        Me.pnlHabMestrado.Name = "pnlHabMestrado"
        Me.pnlHabMestrado.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.89483070373535R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        Me.TextBox54.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox54.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.621782302856445R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.TextBox54.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox54.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox54.Style.Color = System.Drawing.Color.Gray
        Me.TextBox54.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox54.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox54.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox54, "TextBox54")
        Me.txtMestrPai.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMestrPai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.621782302856445R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMestrPai.Name = "txtMestrPai"
        Me.txtMestrPai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1612578630447388R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.txtMestrPai.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtMestrPai.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMestrPai.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMestrPai.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMestrPai.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMestrPai.Style.Color = System.Drawing.Color.Black
        Me.txtMestrPai.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtMestrPai.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMestrPai.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtMestrPai, "txtMestrPai")
        Me.TextBox87.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox87.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.783040046691895R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2121925354003906R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        Me.TextBox87.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox87.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox87.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox87.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox87.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox87.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox87.Style.Color = System.Drawing.Color.Black
        Me.TextBox87.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox87.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox87.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox87, "TextBox87")
        Me.txtMestrMae.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMestrMae.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.995232582092285R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMestrMae.Name = "txtMestrMae"
        Me.txtMestrMae.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2997992038726807R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.txtMestrMae.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtMestrMae.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMestrMae.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMestrMae.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMestrMae.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMestrMae.Style.Color = System.Drawing.Color.Black
        Me.txtMestrMae.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtMestrMae.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMestrMae.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMestrMae.TextWrap = True
        resources.ApplyResources(Me.txtMestrMae, "txtMestrMae")
        Me.TextBox93.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox93.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.295031547546387R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2000001668930054R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        Me.TextBox93.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox93.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox93.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox93.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox93.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox93.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox93.Style.Color = System.Drawing.Color.Black
        Me.TextBox93.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox93.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox93.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox93, "TextBox93")
        Me.txtMestrEE.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtMestrEE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.49503231048584R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMestrEE.Name = "txtMestrEE"
        Me.txtMestrEE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2997992038726807R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.txtMestrEE.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtMestrEE.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMestrEE.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMestrEE.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMestrEE.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMestrEE.Style.Color = System.Drawing.Color.Black
        Me.txtMestrEE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtMestrEE.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMestrEE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtMestrEE, "txtMestrEE")
        Me.TextBox95.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox95.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.794831275939941R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0999997854232788R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        Me.TextBox95.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox95.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox95.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox95.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox95.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox95.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox95.Style.Color = System.Drawing.Color.Black
        Me.TextBox95.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox95.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox95.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox95, "TextBox95")
        Me.pnlHabDoutoramento.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox57, Me.txtDoutPai, Me.TextBox194, Me.txtDoutMae, Me.TextBox192, Me.txtDoutEE, Me.TextBox190})
        Me.pnlHabDoutoramento.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(6.0R))
        Me.pnlHabDoutoramento.Name = "pnlHabDoutoramento"
        Me.pnlHabDoutoramento.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.90289878845215R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox57.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox57.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.619800567626953R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.TextBox57.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox57.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox57.Style.Color = System.Drawing.Color.Gray
        Me.TextBox57.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox57.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox57.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox57, "TextBox57")
        Me.txtDoutPai.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDoutPai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.619800567626953R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDoutPai.Name = "txtDoutPai"
        Me.txtDoutPai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1612578630447388R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtDoutPai.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDoutPai.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDoutPai.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDoutPai.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDoutPai.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDoutPai.Style.Color = System.Drawing.Color.Black
        Me.txtDoutPai.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDoutPai.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDoutPai.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtDoutPai, "txtDoutPai")
        Me.TextBox194.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox194.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.781058311462402R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox194.Name = "TextBox194"
        Me.TextBox194.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2139739990234375R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox194.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox194.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox194.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox194.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox194.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox194.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox194.Style.Color = System.Drawing.Color.Black
        Me.TextBox194.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox194.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox194.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox194, "TextBox194")
        Me.txtDoutMae.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDoutMae.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.99503231048584R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDoutMae.Name = "txtDoutMae"
        Me.txtDoutMae.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2994908094406128R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtDoutMae.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDoutMae.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDoutMae.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDoutMae.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDoutMae.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDoutMae.Style.Color = System.Drawing.Color.Black
        Me.txtDoutMae.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDoutMae.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDoutMae.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtDoutMae, "txtDoutMae")
        Me.TextBox192.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox192.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.294523239135742R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox192.Name = "TextBox192"
        Me.TextBox192.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2003117799758911R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox192.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox192.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox192.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox192.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox192.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox192.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox192.Style.Color = System.Drawing.Color.Black
        Me.TextBox192.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox192.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox192.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox192, "TextBox192")
        Me.txtDoutEE.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDoutEE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.494834899902344R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDoutEE.Name = "txtDoutEE"
        Me.txtDoutEE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2953517436981201R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtDoutEE.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDoutEE.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDoutEE.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDoutEE.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDoutEE.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDoutEE.Style.Color = System.Drawing.Color.Black
        Me.txtDoutEE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDoutEE.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDoutEE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtDoutEE, "txtDoutEE")
        Me.TextBox190.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox190.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.790186882019043R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox190.Name = "TextBox190"
        Me.TextBox190.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.100000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox190.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox190.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox190.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox190.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox190.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox190.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox190.Style.Color = System.Drawing.Color.Black
        Me.TextBox190.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox190.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox190.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox190, "TextBox190")
        Me.pnlHabOutra.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox73, Me.txtOutraHabPai, Me.TextBox185, Me.txtOutrHabMae, Me.TextBox187, Me.txtOutraHabEE, Me.TextBox189})
        Me.pnlHabOutra.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(6.5R))
        Me.pnlHabOutra.Name = "pnlHabOutra"
        Me.pnlHabOutra.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.911588668823242R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox73.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox73.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.619999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox73.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox73.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox73.Style.Color = System.Drawing.Color.Gray
        Me.TextBox73.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox73.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox73.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox73, "TextBox73")
        Me.txtOutraHabPai.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtOutraHabPai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.619999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtOutraHabPai.Name = "txtOutraHabPai"
        Me.txtOutraHabPai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1612578630447388R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtOutraHabPai.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtOutraHabPai.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtOutraHabPai.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtOutraHabPai.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtOutraHabPai.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtOutraHabPai.Style.Color = System.Drawing.Color.Black
        Me.txtOutraHabPai.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtOutraHabPai.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtOutraHabPai.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtOutraHabPai, "txtOutraHabPai")
        Me.TextBox185.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox185.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.781257629394531R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox185.Name = "TextBox185"
        Me.TextBox185.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.210992693901062R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox185.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox185.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox185.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox185.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox185.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox185.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox185.Style.Color = System.Drawing.Color.Black
        Me.TextBox185.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox185.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox185.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox185, "TextBox185")
        Me.txtOutrHabMae.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtOutrHabMae.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.992250442504883R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtOutrHabMae.Name = "txtOutrHabMae"
        Me.txtOutrHabMae.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3062652349472046R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtOutrHabMae.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtOutrHabMae.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtOutrHabMae.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtOutrHabMae.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtOutrHabMae.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtOutrHabMae.Style.Color = System.Drawing.Color.Black
        Me.txtOutrHabMae.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtOutrHabMae.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtOutrHabMae.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtOutrHabMae, "txtOutrHabMae")
        Me.TextBox187.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox187.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.298515319824219R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox187.Name = "TextBox187"
        Me.TextBox187.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.200001835823059R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox187.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox187.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox187.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox187.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox187.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox187.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox187.Style.Color = System.Drawing.Color.Black
        Me.TextBox187.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox187.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox187.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox187, "TextBox187")
        Me.txtOutraHabEE.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtOutraHabEE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.498517990112305R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtOutraHabEE.Name = "txtOutraHabEE"
        Me.txtOutraHabEE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2888890504837036R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtOutraHabEE.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtOutraHabEE.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtOutraHabEE.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtOutraHabEE.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtOutraHabEE.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtOutraHabEE.Style.Color = System.Drawing.Color.Black
        Me.txtOutraHabEE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtOutraHabEE.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtOutraHabEE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtOutraHabEE, "txtOutraHabEE")
        Me.TextBox189.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox189.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.787406921386719R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox189.Name = "TextBox189"
        Me.TextBox189.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.100000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox189.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox189.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox189.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox189.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox189.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox189.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox189.Style.Color = System.Drawing.Color.Black
        Me.TextBox189.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox189.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox189.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox189, "TextBox189")
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Mm(16.99998664855957R)
    End Sub
End Class
End Namespace

Imports System.ComponentModel
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos.EB008
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Relatorio))
        '
        'txtOutraHabEE
        '
        Me.txtOutraHabEE.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtOutraHabEE.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtOutraHabEE.Style.Color = System.Drawing.Color.Black
        Me.txtOutraHabEE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtOutraHabEE.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtOutraHabEE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtOutraHabEE, "txtOutraHabEE")
        '
        'TextBox189
        '
        Me.TextBox189.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox189.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.1674065589904785R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox189.Name = "TextBox189"
        Me.TextBox189.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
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
        '
        'Panel14
        '
        Me.Panel14.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtDoutPai, Me.TextBox194, Me.txtDoutMae, Me.TextBox192, Me.txtDoutEE, Me.TextBox190})
        Me.Panel14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.619999885559082R), Telerik.Reporting.Drawing.Unit.Cm(30.401460647583008R))
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.282900333404541R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        '
        'txtDoutPai
        '
        Me.txtDoutPai.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDoutPai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDoutPai.Name = "txtDoutPai"
        Me.txtDoutPai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1612578630447388R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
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
        '
        'TextBox194
        '
        Me.TextBox194.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox194.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.1612578630447388R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox194.Name = "TextBox194"
        Me.TextBox194.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2139739990234375R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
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
        '
        'txtDoutMae
        '
        Me.txtDoutMae.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDoutMae.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.375231981277466R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDoutMae.Name = "txtDoutMae"
        Me.txtDoutMae.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2994908094406128R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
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
        '
        'TextBox192
        '
        Me.TextBox192.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox192.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.674722671508789R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox192.Name = "TextBox192"
        Me.TextBox192.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2003117799758911R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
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
        '
        'txtDoutEE
        '
        Me.txtDoutEE.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDoutEE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.875034332275391R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDoutEE.Name = "txtDoutEE"
        Me.txtDoutEE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2953517436981201R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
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
        '
        'TextBox190
        '
        Me.TextBox190.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox190.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.17038631439209R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox190.Name = "TextBox190"
        Me.TextBox190.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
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
        '
        'Panel16
        '
        Me.Panel16.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox59, Me.txtSemHabPai, Me.TextBox62, Me.txtSemHabMae, Me.TextBox64, Me.txtSemHabEE, Me.TextBox66})
        Me.Panel16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(25.88146209716797R))
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.899999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        '
        'TextBox59
        '
        Me.TextBox59.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox59.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.6217823028564453R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.TextBox59.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox59.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox59.Style.Color = System.Drawing.Color.Gray
        Me.TextBox59.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox59.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox59.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox59, "TextBox59")
        '
        'txtSemHabPai
        '
        Me.txtSemHabPai.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtSemHabPai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.6217823028564453R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtSemHabPai.Name = "txtSemHabPai"
        Me.txtSemHabPai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1612578630447388R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.txtSemHabPai.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtSemHabPai.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtSemHabPai.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtSemHabPai.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSemHabPai.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtSemHabPai.Style.Color = System.Drawing.Color.Black
        Me.txtSemHabPai.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtSemHabPai.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtSemHabPai.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtSemHabPai, "txtSemHabPai")
        '
        'TextBox62
        '
        Me.TextBox62.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox62.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.783040046691895R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2121925354003906R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        Me.TextBox62.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox62.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox62.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox62.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox62.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox62.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox62.Style.Color = System.Drawing.Color.Black
        Me.TextBox62.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox62.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox62.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox62, "TextBox62")
        '
        'txtSemHabMae
        '
        Me.txtSemHabMae.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtSemHabMae.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.995232582092285R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtSemHabMae.Name = "txtSemHabMae"
        Me.txtSemHabMae.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2997992038726807R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.txtSemHabMae.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtSemHabMae.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtSemHabMae.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtSemHabMae.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSemHabMae.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtSemHabMae.Style.Color = System.Drawing.Color.Black
        Me.txtSemHabMae.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtSemHabMae.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtSemHabMae.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtSemHabMae.TextWrap = True
        resources.ApplyResources(Me.txtSemHabMae, "txtSemHabMae")
        '
        'TextBox64
        '
        Me.TextBox64.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox64.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.295031547546387R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2000001668930054R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        Me.TextBox64.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox64.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox64.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox64.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox64.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox64.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox64.Style.Color = System.Drawing.Color.Black
        Me.TextBox64.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox64.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox64.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox64, "TextBox64")
        '
        'txtSemHabEE
        '
        Me.txtSemHabEE.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtSemHabEE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.49503231048584R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtSemHabEE.Name = "txtSemHabEE"
        Me.txtSemHabEE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2997992038726807R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.txtSemHabEE.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtSemHabEE.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtSemHabEE.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtSemHabEE.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSemHabEE.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtSemHabEE.Style.Color = System.Drawing.Color.Black
        Me.txtSemHabEE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtSemHabEE.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtSemHabEE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtSemHabEE, "txtSemHabEE")
        '
        'TextBox66
        '
        Me.TextBox66.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox66.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.794831275939941R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0999997854232788R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        Me.TextBox66.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox66.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox66.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox66.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox66.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox66.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox66.Style.Color = System.Drawing.Color.Black
        Me.TextBox66.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox66.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox66.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox66, "TextBox66")
        '
        'Panel17
        '
        Me.Panel17.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox14, Me.txtPrimeiroCicloPai, Me.TextBox68, Me.txtPrimeiroCicloMae, Me.TextBox70, Me.txtPrimeiroCicloEE, Me.TextBox74})
        Me.Panel17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(26.411462783813477R))
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.899999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        '
        'TextBox14
        '
        Me.TextBox14.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.6217823028564453R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.TextBox14.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox14.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox14.Style.Color = System.Drawing.Color.Gray
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox14, "TextBox14")
        '
        'txtPrimeiroCicloPai
        '
        Me.txtPrimeiroCicloPai.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtPrimeiroCicloPai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.6217823028564453R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtPrimeiroCicloPai.Name = "txtPrimeiroCicloPai"
        Me.txtPrimeiroCicloPai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1612578630447388R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.txtPrimeiroCicloPai.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtPrimeiroCicloPai.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtPrimeiroCicloPai.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtPrimeiroCicloPai.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtPrimeiroCicloPai.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtPrimeiroCicloPai.Style.Color = System.Drawing.Color.Black
        Me.txtPrimeiroCicloPai.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtPrimeiroCicloPai.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtPrimeiroCicloPai.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtPrimeiroCicloPai, "txtPrimeiroCicloPai")
        '
        'TextBox68
        '
        Me.TextBox68.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox68.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.783040046691895R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2121925354003906R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        Me.TextBox68.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox68.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox68.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox68.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox68.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox68.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox68.Style.Color = System.Drawing.Color.Black
        Me.TextBox68.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox68.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox68.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox68, "TextBox68")
        '
        'txtPrimeiroCicloMae
        '
        Me.txtPrimeiroCicloMae.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtPrimeiroCicloMae.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.995232582092285R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtPrimeiroCicloMae.Name = "txtPrimeiroCicloMae"
        Me.txtPrimeiroCicloMae.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2997992038726807R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.txtPrimeiroCicloMae.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtPrimeiroCicloMae.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtPrimeiroCicloMae.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtPrimeiroCicloMae.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtPrimeiroCicloMae.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtPrimeiroCicloMae.Style.Color = System.Drawing.Color.Black
        Me.txtPrimeiroCicloMae.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtPrimeiroCicloMae.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtPrimeiroCicloMae.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPrimeiroCicloMae.TextWrap = True
        resources.ApplyResources(Me.txtPrimeiroCicloMae, "txtPrimeiroCicloMae")
        '
        'TextBox70
        '
        Me.TextBox70.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox70.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.295031547546387R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2000001668930054R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        Me.TextBox70.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox70.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox70.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox70.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox70.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox70.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox70.Style.Color = System.Drawing.Color.Black
        Me.TextBox70.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox70.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox70.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox70, "TextBox70")
        '
        'txtPrimeiroCicloEE
        '
        Me.txtPrimeiroCicloEE.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtPrimeiroCicloEE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.49503231048584R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtPrimeiroCicloEE.Name = "txtPrimeiroCicloEE"
        Me.txtPrimeiroCicloEE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2997992038726807R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.txtPrimeiroCicloEE.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtPrimeiroCicloEE.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtPrimeiroCicloEE.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtPrimeiroCicloEE.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtPrimeiroCicloEE.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtPrimeiroCicloEE.Style.Color = System.Drawing.Color.Black
        Me.txtPrimeiroCicloEE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtPrimeiroCicloEE.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtPrimeiroCicloEE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtPrimeiroCicloEE, "txtPrimeiroCicloEE")
        '
        'TextBox74
        '
        Me.TextBox74.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox74.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.794831275939941R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0999997854232788R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        Me.TextBox74.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox74.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox74.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox74.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox74.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox74.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox74.Style.Color = System.Drawing.Color.Black
        Me.TextBox74.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox74.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox74.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox74, "TextBox74")
        '
        'Panel18
        '
        Me.Panel18.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox21, Me.txtSegundoCicloPai, Me.TextBox63, Me.txtSegundoCicloMae, Me.TextBox67, Me.txtSegundoCicloEE, Me.TextBox72})
        Me.Panel18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(26.911460876464844R))
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.899999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        '
        'TextBox21
        '
        Me.TextBox21.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.6217823028564453R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.TextBox21.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox21.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox21.Style.Color = System.Drawing.Color.Gray
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox21, "TextBox21")
        '
        'txtSegundoCicloPai
        '
        Me.txtSegundoCicloPai.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtSegundoCicloPai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.6217823028564453R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtSegundoCicloPai.Name = "txtSegundoCicloPai"
        Me.txtSegundoCicloPai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1612578630447388R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.txtSegundoCicloPai.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtSegundoCicloPai.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtSegundoCicloPai.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtSegundoCicloPai.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSegundoCicloPai.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtSegundoCicloPai.Style.Color = System.Drawing.Color.Black
        Me.txtSegundoCicloPai.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtSegundoCicloPai.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtSegundoCicloPai.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtSegundoCicloPai, "txtSegundoCicloPai")
        '
        'TextBox63
        '
        Me.TextBox63.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox63.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.783040046691895R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2121925354003906R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        Me.TextBox63.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox63.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox63.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox63.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox63.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox63.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox63.Style.Color = System.Drawing.Color.Black
        Me.TextBox63.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox63.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox63.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox63, "TextBox63")
        '
        'txtSegundoCicloMae
        '
        Me.txtSegundoCicloMae.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtSegundoCicloMae.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.995232582092285R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtSegundoCicloMae.Name = "txtSegundoCicloMae"
        Me.txtSegundoCicloMae.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2997992038726807R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.txtSegundoCicloMae.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtSegundoCicloMae.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtSegundoCicloMae.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtSegundoCicloMae.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSegundoCicloMae.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtSegundoCicloMae.Style.Color = System.Drawing.Color.Black
        Me.txtSegundoCicloMae.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtSegundoCicloMae.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtSegundoCicloMae.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtSegundoCicloMae.TextWrap = True
        resources.ApplyResources(Me.txtSegundoCicloMae, "txtSegundoCicloMae")
        '
        'TextBox67
        '
        Me.TextBox67.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox67.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.295031547546387R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2000001668930054R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        Me.TextBox67.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox67.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox67.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox67.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox67.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox67.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox67.Style.Color = System.Drawing.Color.Black
        Me.TextBox67.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox67.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox67.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox67, "TextBox67")
        '
        'txtSegundoCicloEE
        '
        Me.txtSegundoCicloEE.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtSegundoCicloEE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.49503231048584R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtSegundoCicloEE.Name = "txtSegundoCicloEE"
    End Sub

End Class
End Namespace

Namespace Relatorios.Alunos.RelatorioS003F_PFE_alineas
Partial Class Relatorio
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart4()
        Me.TextBox189.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox189.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox189.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox189.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox189.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox189.Value = "AL"
        '
        'TextBox207
        '
        Me.TextBox207.Name = "TextBox207"
        Me.TextBox207.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.8900001049041748R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.2999999523162842R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox207.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox207.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox207.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox207.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox207.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox207.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox207.Style.Color = System.Drawing.Color.Navy
        Me.TextBox207.Style.Font.Name = "Arial"
        Me.TextBox207.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox207.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox207.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox207.Value = "= Fields.Disc4"
        '
        'TextBox208
        '
        Me.TextBox208.Name = "TextBox208"
        Me.TextBox208.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.8900001049041748R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.2999999523162842R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox208.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox208.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox208.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox208.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox208.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox208.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox208.Style.Color = System.Drawing.Color.Navy
        Me.TextBox208.Style.Font.Name = "Arial"
        Me.TextBox208.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox208.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox208.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox208.Value = "= Fields.TipoFormacao4"
        '
        'TextBox94
        '
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.47269028425216675R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.2999999523162842R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox94.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox94.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox94.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox94.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox94.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox94.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox94.Style.Color = System.Drawing.Color.Navy
        Me.TextBox94.Style.Font.Name = "Arial"
        Me.TextBox94.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox94.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox94.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox94.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox94.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox94.Value = "CF"
        '
        'TextBox128
        '
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.4726817011833191R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.2999999523162842R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox128.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox128.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox128.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox128.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox128.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox128.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox128.Style.Color = System.Drawing.Color.Navy
        Me.TextBox128.Style.Font.Name = "Arial"
        Me.TextBox128.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox128.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox128.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox128.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox128.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox128.Value = "CIF"
        '
        'TextBox182
        '
        Me.TextBox182.Name = "TextBox182"
        Me.TextBox182.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.4726732075214386R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.2999999523162842R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox182.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox182.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox182.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox182.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox182.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox182.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox182.Style.Color = System.Drawing.Color.Navy
        Me.TextBox182.Style.Font.Name = "Arial"
        Me.TextBox182.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox182.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox182.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox182.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox182.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox182.Value = "AV"
        '
        'TextBox190
        '
        Me.TextBox190.Name = "TextBox190"
        Me.TextBox190.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.47266462445259094R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.2999999523162842R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox190.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox190.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox190.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox190.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox190.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox190.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox190.Style.Color = System.Drawing.Color.Navy
        Me.TextBox190.Style.Font.Name = "Arial"
        Me.TextBox190.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox190.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox190.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox190.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox190.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox190.Value = "AL"
        '
        'TextBox215
        '
        Me.TextBox215.Name = "TextBox215"
        Me.TextBox215.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.8899999856948853R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.2999999523162842R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox215.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox215.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox215.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox215.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox215.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox215.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox215.Style.Color = System.Drawing.Color.Navy
        Me.TextBox215.Style.Font.Name = "Arial"
        Me.TextBox215.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox215.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox215.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox215.Value = "= Fields.Disc5"
        '
        'TextBox216
        '
        Me.TextBox216.Name = "TextBox216"
        Me.TextBox216.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.8899999856948853R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.2999999523162842R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox216.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox216.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox216.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox216.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox216.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox216.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox216.Style.Color = System.Drawing.Color.Navy
        Me.TextBox216.Style.Font.Name = "Arial"
        Me.TextBox216.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox216.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox216.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox216.Value = "= Fields.TipoFormacao5"
        '
        'TextBox103
        '
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.4726560711860657R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.2999999523162842R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox103.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox103.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox103.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox103.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox103.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox103.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox103.Style.Color = System.Drawing.Color.Navy
        Me.TextBox103.Style.Font.Name = "Arial"
        Me.TextBox103.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox103.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox103.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox103.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox103.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox103.Value = "CF"
        '
        'TextBox147
        '
        Me.TextBox147.Name = "TextBox147"
        Me.TextBox147.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.4726475477218628R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.2999999523162842R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox147.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox147.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox147.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox147.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox147.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox147.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox147.Style.Color = System.Drawing.Color.Navy
        Me.TextBox147.Style.Font.Name = "Arial"
        Me.TextBox147.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox147.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox147.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox147.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox147.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox147.Value = "CIF"
        '
        'TextBox185
        '
        Me.TextBox185.Name = "TextBox185"
        Me.TextBox185.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.4726390540599823R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.2999999523162842R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox185.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox185.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox185.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox185.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox185.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox185.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox185.Style.Color = System.Drawing.Color.Navy
        Me.TextBox185.Style.Font.Name = "Arial"
        Me.TextBox185.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox185.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox185.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox185.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox185.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox185.Value = "AV"
        '
        'TextBox193
        '
        Me.TextBox193.Name = "TextBox193"
        Me.TextBox193.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.4726305305957794R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.2999999523162842R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox193.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox193.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox193.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox193.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox193.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox193.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox193.Style.Color = System.Drawing.Color.Navy
        Me.TextBox193.Style.Font.Name = "Arial"
        Me.TextBox193.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox193.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox193.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox193.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox193.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox193.Value = "AL"
        '
        'TextBox223
        '
        Me.TextBox223.Name = "TextBox223"
        Me.TextBox223.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.8899998664855957R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.2999999523162842R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox223.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox223.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox223.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox223.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox223.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox223.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox223.Style.Color = System.Drawing.Color.Navy
        Me.TextBox223.Style.Font.Name = "Arial"
        Me.TextBox223.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox223.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox223.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox223.Value = "= Fields.Disc6"
        '
        'TextBox224
        '
        Me.TextBox224.Name = "TextBox224"
        Me.TextBox224.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.8899998664855957R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.2999999523162842R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox224.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox224.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox224.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox224.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox224.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox224.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox224.Style.Color = System.Drawing.Color.Navy
        Me.TextBox224.Style.Font.Name = "Arial"
        Me.TextBox224.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox224.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox224.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox224.Value = "= Fields.TipoFormacao6"
        '
        'TextBox110
        '
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.47262200713157654R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.2999999523162842R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox110.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox110.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox110.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox110.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox110.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox110.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox110.Style.Color = System.Drawing.Color.Navy
        Me.TextBox110.Style.Font.Name = "Arial"
        Me.TextBox110.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox110.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox110.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox110.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox110.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox110.Value = "CF"
        '
        'TextBox148
        '
        Me.TextBox148.Name = "TextBox148"
        Me.TextBox148.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.47261345386505127R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.2999999523162842R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox148.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox148.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox148.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox148.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox148.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox148.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox148.Style.Color = System.Drawing.Color.Navy
        Me.TextBox148.Style.Font.Name = "Arial"
        Me.TextBox148.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox148.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox148.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox148.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox148.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox148.Value = "CIF"
        '
        'TextBox186
        '
        Me.TextBox186.Name = "TextBox186"
        Me.TextBox186.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.4726049304008484R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.2999999523162842R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox186.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox186.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox186.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox186.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox186.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox186.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox186.Style.Color = System.Drawing.Color.Navy
        Me.TextBox186.Style.Font.Name = "Arial"
        Me.TextBox186.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox186.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox186.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox186.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox186.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox186.Value = "AV"
        '
        'TextBox194
        '
        Me.TextBox194.Name = "TextBox194"
        Me.TextBox194.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.4725963771343231R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.2999999523162842R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox194.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox194.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox194.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox194.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox194.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox194.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox194.Style.Color = System.Drawing.Color.Navy
        Me.TextBox194.Style.Font.Name = "Arial"
        Me.TextBox194.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox194.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox194.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox194.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox194.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox194.Value = "AL"
        '
        'TextBox233
        '
        Me.TextBox233.Name = "TextBox233"
        Me.TextBox233.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.8899998664855957R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.2999999523162842R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox233.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox233.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox233.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox233.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox233.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox233.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox233.Style.Color = System.Drawing.Color.Navy
        Me.TextBox233.Style.Font.Name = "Arial"
        Me.TextBox233.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox233.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox233.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox233.Value = "= Fields.Disc7"
        '
        'TextBox234
        '
        Me.TextBox234.Name = "TextBox234"
        Me.TextBox234.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.8899998664855957R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.2999999523162842R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox234.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox234.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox234.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox234.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox234.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox234.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox234.Style.Color = System.Drawing.Color.Navy
        Me.TextBox234.Style.Font.Name = "Arial"
        Me.TextBox234.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox234.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox234.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox234.Value = "= Fields.TipoFormacao7"
        '
        'TextBox196
        '
        Me.TextBox196.Name = "TextBox196"
        Me.TextBox196.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.47258782386779785R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.2999999523162842R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox196.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox196.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox196.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox196.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox196.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox196.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox196.Style.Color = System.Drawing.Color.Navy
        Me.TextBox196.Style.Font.Name = "Arial"
        Me.TextBox196.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox196.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox196.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox196.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox196.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox196.Value = "CF"
        '
        'TextBox197
        '
        Me.TextBox197.Name = "TextBox197"
        Me.TextBox197.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.47257936000823975R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.2999999523162842R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox197.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox197.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox197.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox197.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox197.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox197.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox197.Style.Color = System.Drawing.Color.Navy
        Me.TextBox197.Style.Font.Name = "Arial"
        Me.TextBox197.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox197.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox197.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox197.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox197.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox197.Value = "CIF"
        '
        'TextBox202
        '
        Me.TextBox202.Name = "TextBox202"
        Me.TextBox202.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.47257083654403687R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.2999999523162842R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox202.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox202.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox202.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox202.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox202.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox202.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox202.Style.Color = System.Drawing.Color.Navy
        Me.TextBox202.Style.Font.Name = "Arial"
        Me.TextBox202.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox202.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox202.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox202.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox202.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox202.Value = "AV"
        '
        'TextBox205
        '
        Me.TextBox205.Name = "TextBox205"
        Me.TextBox205.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.472562313079834R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.2999999523162842R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox205.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox205.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox205.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox205.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox205.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox205.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox205.Style.Color = System.Drawing.Color.Navy
        Me.TextBox205.Style.Font.Name = "Arial"
        Me.TextBox205.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox205.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox205.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox205.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox205.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox205.Value = "AL"
        '
        'TextBox119
        '
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox119.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.890249252319336R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.2999999523162842R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox119.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox119.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox119.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox119.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox119.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox119.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox119.Style.Color = System.Drawing.Color.Navy
        Me.TextBox119.Style.Font.Name = "Arial"
        Me.TextBox119.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox119.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox119.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox119.Value = "= Fields.Disc8"
        '
        'TextBox201
        '
        Me.TextBox201.Name = "TextBox201"
        Me.TextBox201.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.890249252319336R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.2999999523162842R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox201.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox201.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox201.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox201.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox201.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox201.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox201.Style.Color = System.Drawing.Color.Navy
        Me.TextBox201.Style.Font.Name = "Arial"
        Me.TextBox201.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox201.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox201.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox201.Value = "= Fields.TipoFormacao8"
        '
        'TextBox210
        '
        Me.TextBox210.Name = "TextBox210"
        Me.TextBox210.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.4725537598133087R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.2999999523162842R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox210.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox210.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox210.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox210.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox210.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox210.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox210.Style.Color = System.Drawing.Color.Navy
        Me.TextBox210.Style.Font.Name = "Arial"
        Me.TextBox210.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox210.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox210.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox210.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox210.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox210.Value = "CF"
        '
        'TextBox211
        '
        Me.TextBox211.Name = "TextBox211"
        Me.TextBox211.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.4725452959537506R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.2999999523162842R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox211.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox211.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox211.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox211.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox211.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox211.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox211.Style.Color = System.Drawing.Color.Navy
        Me.TextBox211.Style.Font.Name = "Arial"
        Me.TextBox211.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox211.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox211.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox211.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox211.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox211.Value = "CIF"
        '
        'TextBox214
        '
        Me.TextBox214.Name = "TextBox214"
        Me.TextBox214.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.4725366234779358R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.2999999523162842R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox214.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox214.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox214.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox214.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox214.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox214.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox214.Style.Color = System.Drawing.Color.Navy
        Me.TextBox214.Style.Font.Name = "Arial"
        Me.TextBox214.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox214.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox214.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox214.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox214.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox214.Value = "AV"
        '
        'TextBox219
        '
        Me.TextBox219.Name = "TextBox219"
        Me.TextBox219.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.47252821922302246R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.2999999523162842R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox219.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox219.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox219.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox219.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox219.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox219.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox219.Style.Color = System.Drawing.Color.Navy
        Me.TextBox219.Style.Font.Name = "Arial"
        Me.TextBox219.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox219.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox219.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox219.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox219.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox219.Value = "AL"
        '
        'TextBox204
        '
        Me.TextBox204.Name = "TextBox204"
        Me.TextBox204.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.8901128768920898R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.2999999523162842R, Telerik.Reporting.Drawing.UnitType.Cm))

    End Sub

End Class
End Namespace

Imports MilaLia.Core.Data
Imports MilaLia.Core.Util
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Reporting.Domain
Imports MilaLia.Reporting.Application.DTO.Relatorio

Namespace Relatorios.Alunos.S003_Anual
    Partial Public Class Relatorio
        Inherits Telerik.Reporting.Report

#Region "Component Designer generated code."
        '        Required method for telerik Reporting designer support -
        ' do not change the following procedure contents inside the source code editor

        Private Sub InitializeComponentPart3()
            '
            'TextBox65
            '
            Me.TextBox65.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox65.Value = "CIF"
            '
            'TextBox68
            '
            Me.TextBox68.Name = "TextBox68"
            Me.TextBox68.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44913449883461R), Telerik.Reporting.Drawing.Unit.Cm(0.4100000262260437R))
            Me.TextBox68.Style.BackgroundColor = System.Drawing.Color.LightGray
            Me.TextBox68.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox68.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox68.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox68.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox68.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox68.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox68.Style.Color = System.Drawing.Color.Navy
            Me.TextBox68.Style.Font.Name = "Arial"
            Me.TextBox68.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
            Me.TextBox68.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox68.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox68.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox68.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox68.Value = "CF"
            '
            'TextBox61
            '
            Me.TextBox61.Name = "TextBox61"
            Me.TextBox61.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2456724643707275R), Telerik.Reporting.Drawing.Unit.Cm(0.4299999475479126R))
            Me.TextBox61.Style.BackgroundColor = System.Drawing.Color.LightGray
            Me.TextBox61.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox61.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox61.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox61.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox61.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox61.Style.Color = System.Drawing.Color.Navy
            Me.TextBox61.Style.Font.Name = "Arial"
            Me.TextBox61.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
            Me.TextBox61.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox61.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox61.Value = "= Fields.Disc8"
            '
            'TextBox19
            '
            Me.TextBox19.Name = "TextBox19"
            Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0979881286621094R), Telerik.Reporting.Drawing.Unit.Cm(0.8399999737739563R))
            Me.TextBox19.Style.BackgroundColor = System.Drawing.Color.LightGray
            Me.TextBox19.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox19.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox19.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox19.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox19.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1R)
            Me.TextBox19.Style.Color = System.Drawing.Color.Navy
            Me.TextBox19.Style.Font.Name = "Arial"
            Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
            Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox19.Value = "Averbamentos"
            '
            'TextBox21
            '
            Me.TextBox21.Name = "TextBox21"
            Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9589132070541382R), Telerik.Reporting.Drawing.Unit.Cm(0.8399999737739563R))
            Me.TextBox21.Style.BackgroundColor = System.Drawing.Color.LightGray
            Me.TextBox21.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox21.Style.BorderColor.Right = System.Drawing.Color.LightGray
            Me.TextBox21.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox21.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox21.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox21.Style.Color = System.Drawing.Color.Navy
            Me.TextBox21.Style.Font.Name = "Arial"
            Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
            Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox21.Value = "Nº Proc."
            '
            'TextBox137
            '
            Me.TextBox137.Name = "TextBox137"
            Me.TextBox137.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0778794288635254R), Telerik.Reporting.Drawing.Unit.Cm(0.8400000333786011R))
            Me.TextBox137.Style.BackgroundColor = System.Drawing.Color.LightGray
            Me.TextBox137.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox137.Style.BorderColor.Left = System.Drawing.Color.LightGray
            Me.TextBox137.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox137.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox137.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox137.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox137.Style.Color = System.Drawing.Color.Navy
            Me.TextBox137.Style.Font.Name = "Arial"
            Me.TextBox137.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
            Me.TextBox137.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox137.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox137.Value = "Nº Matric."
            '
            'TextBox141
            '
            Me.TextBox141.Name = "TextBox141"
            Me.TextBox141.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.358255863189697R), Telerik.Reporting.Drawing.Unit.Cm(0.8400000333786011R))
            Me.TextBox141.Style.BackgroundColor = System.Drawing.Color.LightGray
            Me.TextBox141.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox141.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox141.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox141.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox141.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox141.Style.Color = System.Drawing.Color.Navy
            Me.TextBox141.Style.Font.Name = "Arial"
            Me.TextBox141.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
            Me.TextBox141.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox141.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox141.Value = "NOME"
            '
            'TextBox142
            '
            Me.TextBox142.Name = "TextBox142"
            Me.TextBox142.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44868069887161255R), Telerik.Reporting.Drawing.Unit.Cm(0.4100000262260437R))
            Me.TextBox142.Style.BackgroundColor = System.Drawing.Color.LightGray
            Me.TextBox142.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox142.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox142.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox142.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox142.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox142.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox142.Style.Color = System.Drawing.Color.Navy
            Me.TextBox142.Style.Font.Name = "Arial"
            Me.TextBox142.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
            Me.TextBox142.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox142.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox142.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox142.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox142.Value = "1ºS"
            '
            'TextBox144
            '
            Me.TextBox144.Name = "TextBox144"
            Me.TextBox144.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44868069887161255R), Telerik.Reporting.Drawing.Unit.Cm(0.4100000262260437R))
            Me.TextBox144.Style.BackgroundColor = System.Drawing.Color.LightGray
            Me.TextBox144.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox144.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox144.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox144.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox144.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox144.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox144.Style.Color = System.Drawing.Color.Navy
            Me.TextBox144.Style.Font.Name = "Arial"
            Me.TextBox144.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
            Me.TextBox144.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox144.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox144.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox144.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox144.Value = "2ºS"
            '
            'TextBox147
            '
            Me.TextBox147.Name = "TextBox147"
            Me.TextBox147.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44868069887161255R), Telerik.Reporting.Drawing.Unit.Cm(0.4100000262260437R))
            Me.TextBox147.Style.BackgroundColor = System.Drawing.Color.LightGray
            Me.TextBox147.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox147.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox147.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox147.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox147.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox147.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox147.Style.Color = System.Drawing.Color.Navy
            Me.TextBox147.Style.Font.Name = "Arial"
            Me.TextBox147.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
            Me.TextBox147.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox147.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox147.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox147.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox147.Value = "CIF"
            '
            'TextBox148
            '
            Me.TextBox148.Name = "TextBox148"
            Me.TextBox148.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44868069887161255R), Telerik.Reporting.Drawing.Unit.Cm(0.4100000262260437R))
            Me.TextBox148.Style.BackgroundColor = System.Drawing.Color.LightGray
            Me.TextBox148.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox148.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox148.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox148.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox148.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox148.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox148.Style.Color = System.Drawing.Color.Navy
            Me.TextBox148.Style.Font.Name = "Arial"
            Me.TextBox148.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
            Me.TextBox148.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox148.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox148.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox148.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox148.Value = "CF"
            '
            'TextBox151
            '
            Me.TextBox151.Name = "TextBox151"
            Me.TextBox151.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7947227954864502R), Telerik.Reporting.Drawing.Unit.Cm(0.4300000071525574R))
            Me.TextBox151.Style.BackgroundColor = System.Drawing.Color.LightGray
            Me.TextBox151.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox151.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox151.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox151.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox151.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox151.Style.Color = System.Drawing.Color.Navy
            Me.TextBox151.Style.Font.Name = "Arial"
            Me.TextBox151.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
            Me.TextBox151.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox151.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox151.Value = "= Fields.Disc1"
            '
            'TextBox152
            '
            Me.TextBox152.Name = "TextBox152"
            Me.TextBox152.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44868069887161255R), Telerik.Reporting.Drawing.Unit.Cm(0.4100000262260437R))
            Me.TextBox152.Style.BackgroundColor = System.Drawing.Color.LightGray
            Me.TextBox152.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox152.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox152.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox152.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox152.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox152.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox152.Style.Color = System.Drawing.Color.Navy
            Me.TextBox152.Style.Font.Name = "Arial"
            Me.TextBox152.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
            Me.TextBox152.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox152.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox152.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox152.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox152.Value = "1ºS"
            '
            'TextBox155
            '
            Me.TextBox155.Name = "TextBox155"
            Me.TextBox155.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44868069887161255R), Telerik.Reporting.Drawing.Unit.Cm(0.4100000262260437R))
            Me.TextBox155.Style.BackgroundColor = System.Drawing.Color.LightGray
            Me.TextBox155.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox155.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox155.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox155.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox155.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox155.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox155.Style.Color = System.Drawing.Color.Navy
            Me.TextBox155.Style.Font.Name = "Arial"
            Me.TextBox155.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
            Me.TextBox155.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox155.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox155.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox155.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox155.Value = "2ºS"
            '
            'TextBox161
            '
            Me.TextBox161.Name = "TextBox161"
            Me.TextBox161.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44868069887161255R), Telerik.Reporting.Drawing.Unit.Cm(0.4100000262260437R))
            Me.TextBox161.Style.BackgroundColor = System.Drawing.Color.LightGray
            Me.TextBox161.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox161.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox161.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox161.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox161.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox161.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox161.Style.Color = System.Drawing.Color.Navy
            Me.TextBox161.Style.Font.Name = "Arial"
            Me.TextBox161.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
            Me.TextBox161.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox161.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox161.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox161.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox161.Value = "CIF"
            '
            'TextBox165
            '
            Me.TextBox165.Name = "TextBox165"
            Me.TextBox165.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44868069887161255R), Telerik.Reporting.Drawing.Unit.Cm(0.4100000262260437R))
            Me.TextBox165.Style.BackgroundColor = System.Drawing.Color.LightGray
            Me.TextBox165.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox165.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox165.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox165.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox165.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox165.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox165.Style.Color = System.Drawing.Color.Navy
            Me.TextBox165.Style.Font.Name = "Arial"
            Me.TextBox165.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
            Me.TextBox165.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox165.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox165.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox165.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox165.Value = "CF"
            '
            'TextBox167
            '
            Me.TextBox167.Name = "TextBox167"
            Me.TextBox167.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7947227954864502R), Telerik.Reporting.Drawing.Unit.Cm(0.4300000071525574R))
            Me.TextBox167.Style.BackgroundColor = System.Drawing.Color.LightGray
            Me.TextBox167.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox167.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox167.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox167.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox167.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox167.Style.Color = System.Drawing.Color.Navy
            Me.TextBox167.Style.Font.Name = "Arial"
            Me.TextBox167.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
            Me.TextBox167.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox167.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox167.Value = "= Fields.Disc2"
            '
            'TextBox168
            '
            Me.TextBox168.Name = "TextBox168"
            Me.TextBox168.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44868069887161255R), Telerik.Reporting.Drawing.Unit.Cm(0.4100000262260437R))
            Me.TextBox168.Style.BackgroundColor = System.Drawing.Color.LightGray
            Me.TextBox168.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox168.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox168.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox168.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox168.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox168.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox168.Style.Color = System.Drawing.Color.Navy
            Me.TextBox168.Style.Font.Name = "Arial"
            Me.TextBox168.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
            Me.TextBox168.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox168.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox168.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox168.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox168.Value = "1ºS"
            '
            'TextBox174
            '
            Me.TextBox174.Name = "TextBox174"
            Me.TextBox174.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44868069887161255R), Telerik.Reporting.Drawing.Unit.Cm(0.4100000262260437R))
            Me.TextBox174.Style.BackgroundColor = System.Drawing.Color.LightGray
            Me.TextBox174.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox174.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox174.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox174.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox174.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox174.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox174.Style.Color = System.Drawing.Color.Navy
            Me.TextBox174.Style.Font.Name = "Arial"
            Me.TextBox174.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
            Me.TextBox174.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox174.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox174.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox174.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox174.Value = "2ºS"
            '
            'TextBox179
            '
            Me.TextBox179.Name = "TextBox179"
            Me.TextBox179.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44868069887161255R), Telerik.Reporting.Drawing.Unit.Cm(0.4100000262260437R))
            Me.TextBox179.Style.BackgroundColor = System.Drawing.Color.LightGray
            Me.TextBox179.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox179.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox179.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox179.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox179.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox179.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox179.Style.Color = System.Drawing.Color.Navy
            Me.TextBox179.Style.Font.Name = "Arial"
            Me.TextBox179.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
            Me.TextBox179.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox179.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox179.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox179.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox179.Value = "CIF"
            '
            'TextBox180
            '
            Me.TextBox180.Name = "TextBox180"
            Me.TextBox180.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44868069887161255R), Telerik.Reporting.Drawing.Unit.Cm(0.4100000262260437R))
            Me.TextBox180.Style.BackgroundColor = System.Drawing.Color.LightGray
            Me.TextBox180.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox180.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox180.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox180.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox180.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox180.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox180.Style.Color = System.Drawing.Color.Navy
            Me.TextBox180.Style.Font.Name = "Arial"
            Me.TextBox180.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
            Me.TextBox180.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox180.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox180.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox180.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox180.Value = "CF"
            '
            'TextBox183
            '
            Me.TextBox183.Name = "TextBox183"
            Me.TextBox183.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7947227954864502R), Telerik.Reporting.Drawing.Unit.Cm(0.4300000071525574R))
            Me.TextBox183.Style.BackgroundColor = System.Drawing.Color.LightGray
            Me.TextBox183.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox183.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox183.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox183.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox183.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox183.Style.Color = System.Drawing.Color.Navy
            Me.TextBox183.Style.Font.Name = "Arial"
            Me.TextBox183.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
            Me.TextBox183.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox183.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox183.Value = "= Fields.Disc3"
            '
            'TextBox184
            '
            Me.TextBox184.Name = "TextBox184"
            Me.TextBox184.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44868069887161255R), Telerik.Reporting.Drawing.Unit.Cm(0.4100000262260437R))
            Me.TextBox184.Style.BackgroundColor = System.Drawing.Color.LightGray
            Me.TextBox184.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox184.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox184.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox184.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox184.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox184.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox184.Style.Color = System.Drawing.Color.Navy
            Me.TextBox184.Style.Font.Name = "Arial"
            Me.TextBox184.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
            Me.TextBox184.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox184.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox184.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox184.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox184.Value = "1ºS"
            '
            'TextBox185
            '
            Me.TextBox185.Name = "TextBox185"
            Me.TextBox185.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44868069887161255R), Telerik.Reporting.Drawing.Unit.Cm(0.4100000262260437R))
            Me.TextBox185.Style.BackgroundColor = System.Drawing.Color.LightGray
            Me.TextBox185.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox185.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox185.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox185.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox185.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox185.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox185.Style.Color = System.Drawing.Color.Navy
            Me.TextBox185.Style.Font.Name = "Arial"
            Me.TextBox185.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
            Me.TextBox185.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox185.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox185.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox185.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox185.Value = "2ºS"
            '
            'TextBox189
            '
            Me.TextBox189.Name = "TextBox189"
            Me.TextBox189.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44868069887161255R), Telerik.Reporting.Drawing.Unit.Cm(0.4100000262260437R))
            Me.TextBox189.Style.BackgroundColor = System.Drawing.Color.LightGray
            Me.TextBox189.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox189.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox189.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox189.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox189.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox189.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox189.Style.Color = System.Drawing.Color.Navy
            Me.TextBox189.Style.Font.Name = "Arial"
            Me.TextBox189.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
            Me.TextBox189.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox189.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox189.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox189.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox189.Value = "CIF"
            '
            'TextBox190
            '
            Me.TextBox190.Name = "TextBox190"
            Me.TextBox190.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44868069887161255R), Telerik.Reporting.Drawing.Unit.Cm(0.4100000262260437R))
            Me.TextBox190.Style.BackgroundColor = System.Drawing.Color.LightGray
            Me.TextBox190.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox190.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox190.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox190.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox190.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox190.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox190.Style.Color = System.Drawing.Color.Navy
            Me.TextBox190.Style.Font.Name = "Arial"
            Me.TextBox190.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
            Me.TextBox190.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox190.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox190.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox190.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox190.Value = "CF"
            '
            'TextBox191
            '
            Me.TextBox191.Name = "TextBox191"
            Me.TextBox191.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7947227954864502R), Telerik.Reporting.Drawing.Unit.Cm(0.4300000071525574R))
            Me.TextBox191.Style.BackgroundColor = System.Drawing.Color.LightGray
            Me.TextBox191.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox191.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox191.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox191.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox191.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox191.Style.Color = System.Drawing.Color.Navy
            Me.TextBox191.Style.Font.Name = "Arial"
            Me.TextBox191.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
            Me.TextBox191.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox191.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox191.Value = "= Fields.Disc4"
            '
            'TextBox192
            '
            Me.TextBox192.Name = "TextBox192"
            Me.TextBox192.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44868069887161255R), Telerik.Reporting.Drawing.Unit.Cm(0.4100000262260437R))
            Me.TextBox192.Style.BackgroundColor = System.Drawing.Color.LightGray
            Me.TextBox192.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox192.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox192.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox192.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox192.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox192.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox192.Style.Color = System.Drawing.Color.Navy
            Me.TextBox192.Style.Font.Name = "Arial"
            Me.TextBox192.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
            Me.TextBox192.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox192.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox192.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox192.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox192.Value = "1ºS"
            '
            'TextBox195
            '
            Me.TextBox195.Name = "TextBox195"
            Me.TextBox195.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44868069887161255R), Telerik.Reporting.Drawing.Unit.Cm(0.4100000262260437R))
            Me.TextBox195.Style.BackgroundColor = System.Drawing.Color.LightGray
            Me.TextBox195.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox195.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox195.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox195.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox195.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox195.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox195.Style.Color = System.Drawing.Color.Navy
            Me.TextBox195.Style.Font.Name = "Arial"
            Me.TextBox195.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
            Me.TextBox195.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox195.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox195.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox195.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox195.Value = "2ºS"
            '
            'TextBox197
            '
            Me.TextBox197.Name = "TextBox197"
            Me.TextBox197.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44868069887161255R), Telerik.Reporting.Drawing.Unit.Cm(0.4100000262260437R))
            Me.TextBox197.Style.BackgroundColor = System.Drawing.Color.LightGray
            Me.TextBox197.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox197.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox197.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox197.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox197.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox197.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox197.Style.Color = System.Drawing.Color.Navy
            Me.TextBox197.Style.Font.Name = "Arial"
            Me.TextBox197.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
            Me.TextBox197.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        End Sub
#End Region
    End Class
End Namespace

Namespace Relatorios.Alunos
Partial Public Class Subreport_P071
    Inherits Telerik.Reporting.Report

    '''<summary>
    '''Required method for telerik Reporting designer support - 
    ''' do not change using code editor.
    '''</summary>
    <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Globalization", "CA1303:Do not pass literals as localized parameters", MessageId:="Telerik.Reporting.ReportItemBase.set_Value(System.String)")>
    <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Globalization", "CA1303:Do not pass literals as localized parameters", MessageId:="Telerik.Reporting.TextItemBase.set_Value(System.String)")>
    Private Sub InitializeComponentPart10()
        Me.TextBox102.Value = "=VerificaSeEZero(Fields.FI_17)"
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8000000715255737R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox79.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox79.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox79.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox79.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox79.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox79.Style.Color = System.Drawing.Color.Black
        Me.TextBox79.Style.Font.Bold = True
        Me.TextBox79.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox79.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox79.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox79.Value = "=VerificaSeEZero(Fields.FT_17)"
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox118.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox118.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox118.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox118.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox118.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox118.Style.Color = System.Drawing.Color.Black
        Me.TextBox118.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox118.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox118.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox118.Value = "=VerificaSeEZero(Fields.FJ_18)"
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox85.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox85.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox85.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox85.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox85.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox85.Style.Color = System.Drawing.Color.Black
        Me.TextBox85.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox85.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox85.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox85.Value = "=VerificaSeEZero(Fields.FI_18)"
        Me.TextBox159.Name = "TextBox159"
        Me.TextBox159.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8000000715255737R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox159.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox159.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox159.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox159.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox159.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox159.Style.Color = System.Drawing.Color.Black
        Me.TextBox159.Style.Font.Bold = True
        Me.TextBox159.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox159.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox159.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox159.Value = "=VerificaSeEZero(Fields.FT_18)"
        Me.TextBox198.Name = "TextBox198"
        Me.TextBox198.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox198.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox198.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox198.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox198.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox198.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox198.Style.Color = System.Drawing.Color.Black
        Me.TextBox198.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox198.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox198.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox198.Value = "=VerificaSeEZero(Fields.FJ_19)"
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox86.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox86.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox86.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox86.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox86.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox86.Style.Color = System.Drawing.Color.Black
        Me.TextBox86.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox86.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox86.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox86.Value = "=VerificaSeEZero(Fields.FI_19)"
        Me.TextBox165.Name = "TextBox165"
        Me.TextBox165.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8000000715255737R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox165.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox165.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox165.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox165.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox165.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox165.Style.Color = System.Drawing.Color.Black
        Me.TextBox165.Style.Font.Bold = True
        Me.TextBox165.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox165.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox165.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox165.Value = "=VerificaSeEZero(Fields.FT_19)"
        Me.TextBox213.Name = "TextBox213"
        Me.TextBox213.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox213.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox213.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox213.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox213.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox213.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox213.Style.Color = System.Drawing.Color.Black
        Me.TextBox213.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox213.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox213.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox213.Value = "=VerificaSeEZero(Fields.FJ_20)"
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox93.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox93.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox93.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox93.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox93.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox93.Style.Color = System.Drawing.Color.Black
        Me.TextBox93.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox93.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox93.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox93.Value = "=VerificaSeEZero(Fields.FI_20)"
        Me.TextBox166.Name = "TextBox166"
        Me.TextBox166.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8000000715255737R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox166.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox166.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox166.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox166.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox166.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox166.Style.Color = System.Drawing.Color.Black
        Me.TextBox166.Style.Font.Bold = True
        Me.TextBox166.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox166.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox166.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox166.Value = "=VerificaSeEZero(Fields.FT_20)"
        Me.TextBox214.Name = "TextBox214"
        Me.TextBox214.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox214.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox214.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox214.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox214.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox214.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox214.Style.Color = System.Drawing.Color.Black
        Me.TextBox214.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox214.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox214.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox214.Value = "=VerificaSeEZero(Fields.FJ_21)"
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox94.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox94.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox94.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox94.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox94.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox94.Style.Color = System.Drawing.Color.Black
        Me.TextBox94.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox94.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox94.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox94.Value = "=VerificaSeEZero(Fields.FI_21)"
        Me.TextBox171.Name = "TextBox171"
        Me.TextBox171.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8000000715255737R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox171.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox171.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox171.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox171.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox171.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox171.Style.Color = System.Drawing.Color.Black
        Me.TextBox171.Style.Font.Bold = True
        Me.TextBox171.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox171.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox171.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox171.Value = "=VerificaSeEZero(Fields.FT_21)"
        Me.TextBox219.Name = "TextBox219"
        Me.TextBox219.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox219.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox219.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox219.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox219.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox219.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox219.Style.Color = System.Drawing.Color.Black
        Me.TextBox219.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox219.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox219.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox219.Value = "=VerificaSeEZero(Fields.FJ_22)"
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox95.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox95.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox95.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox95.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox95.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox95.Style.Color = System.Drawing.Color.Black
        Me.TextBox95.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox95.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox95.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox95.Value = "=VerificaSeEZero(Fields.FI_22)"
        Me.TextBox173.Name = "TextBox173"
        Me.TextBox173.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8000000715255737R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox173.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox173.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox173.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox173.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox173.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox173.Style.Color = System.Drawing.Color.Black
        Me.TextBox173.Style.Font.Bold = True
        Me.TextBox173.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox173.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox173.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox173.Value = "=VerificaSeEZero(Fields.FT_22)"
        Me.TextBox221.Name = "TextBox221"
        Me.TextBox221.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox221.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox221.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox221.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox221.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox221.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox221.Style.Color = System.Drawing.Color.Black
        Me.TextBox221.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox221.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox221.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox221.Value = "=VerificaSeEZero(Fields.FJ_23)"
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox101.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox101.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox101.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox101.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox101.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox101.Style.Color = System.Drawing.Color.Black
        Me.TextBox101.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox101.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox101.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox101.Value = "=VerificaSeEZero(Fields.FI_23)"
        Me.TextBox174.Name = "TextBox174"
        Me.TextBox174.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8000000715255737R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox174.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox174.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox174.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox174.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox174.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox174.Style.Color = System.Drawing.Color.Black
        Me.TextBox174.Style.Font.Bold = True
        Me.TextBox174.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox174.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox174.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox174.Value = "=VerificaSeEZero(Fields.FT_23)"
        Me.TextBox222.Name = "TextBox222"
        Me.TextBox222.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox222.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox222.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox222.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox222.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox222.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox222.Style.Color = System.Drawing.Color.Black
        Me.TextBox222.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox222.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox222.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox222.Value = "=VerificaSeEZero(Fields.FJ_24)"
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox109.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox109.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox109.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox109.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox109.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox109.Style.Color = System.Drawing.Color.Black
        Me.TextBox109.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox109.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox109.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox109.Value = "=VerificaSeEZero(Fields.FI_24)"
        Me.TextBox175.Name = "TextBox175"
        Me.TextBox175.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8000000715255737R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox175.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox175.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox175.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox175.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox175.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox175.Style.Color = System.Drawing.Color.Black
        Me.TextBox175.Style.Font.Bold = True
        Me.TextBox175.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox175.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox175.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox175.Value = "=VerificaSeEZero(Fields.FT_24)"
        Me.TextBox223.Name = "TextBox223"
        Me.TextBox223.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox223.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox223.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox223.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox223.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox223.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox223.Style.Color = System.Drawing.Color.Black
        Me.TextBox223.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox223.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox223.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox223.Value = "=VerificaSeEZero(Fields.FJ_25)"
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox110.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox110.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox110.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox110.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox110.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox110.Style.Color = System.Drawing.Color.Black
        Me.TextBox110.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox110.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox110.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox110.Value = "=VerificaSeEZero(Fields.FI_25)"
        Me.TextBox181.Name = "TextBox181"
        Me.TextBox181.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8000000715255737R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox181.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox181.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox181.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox181.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox181.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox181.Style.Color = System.Drawing.Color.Black
        Me.TextBox181.Style.Font.Bold = True
        Me.TextBox181.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox181.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox181.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox181.Value = "=VerificaSeEZero(Fields.FT_25)"
        Me.TextBox225.Name = "TextBox225"
        Me.TextBox225.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox225.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox225.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox225.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox225.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox225.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox225.Style.Color = System.Drawing.Color.Black
        Me.TextBox225.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox225.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox225.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox225.Value = "=VerificaSeEZero(Fields.FJ_26)"
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox111.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox111.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox111.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox111.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox111.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox111.Style.Color = System.Drawing.Color.Black
        Me.TextBox111.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox111.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox111.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox111.Value = "=VerificaSeEZero(Fields.FI_26)"
        Me.TextBox182.Name = "TextBox182"
        Me.TextBox182.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8000000715255737R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox182.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox182.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox182.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox182.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox182.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox182.Style.Color = System.Drawing.Color.Black
        Me.TextBox182.Style.Font.Bold = True
        Me.TextBox182.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox182.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox182.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox182.Value = "=VerificaSeEZero(Fields.FT_26)"
        Me.TextBox229.Name = "TextBox229"
        Me.TextBox229.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox229.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox229.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox229.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox229.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox229.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox229.Style.Color = System.Drawing.Color.Black
        Me.TextBox229.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox229.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox229.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox229.Value = "=VerificaSeEZero(Fields.FJ_27)"
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox117.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox117.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox117.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox117.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox117.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox117.Style.Color = System.Drawing.Color.Black
        Me.TextBox117.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox117.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox117.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox117.Value = "=VerificaSeEZero(Fields.FI_27)"
        Me.TextBox187.Name = "TextBox187"
        Me.TextBox187.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8000000715255737R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox187.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox187.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox187.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox187.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox187.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox187.Style.Color = System.Drawing.Color.Black
        Me.TextBox187.Style.Font.Bold = True
        Me.TextBox187.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox187.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox187.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox187.Value = "=VerificaSeEZero(Fields.FT_27)"
        Me.TextBox235.Name = "TextBox235"
        Me.TextBox235.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox235.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox235.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox235.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox235.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox235.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox235.Style.Color = System.Drawing.Color.Black
        Me.TextBox235.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox235.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox235.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox235.Value = "=VerificaSeEZero(Fields.FJ_28)"
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox125.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox125.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox125.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox125.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox125.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox125.Style.Color = System.Drawing.Color.Black
        Me.TextBox125.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox125.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox125.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox125.Value = "=VerificaSeEZero(Fields.FI_28)"
        Me.TextBox189.Name = "TextBox189"
        Me.TextBox189.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8000000715255737R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox189.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox189.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox189.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox189.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox189.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox189.Style.Color = System.Drawing.Color.Black
        Me.TextBox189.Style.Font.Bold = True
        Me.TextBox189.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox189.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox189.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox189.Value = "=VerificaSeEZero(Fields.FT_28)"
        Me.TextBox236.Name = "TextBox236"
        Me.TextBox236.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox236.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox236.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox236.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox236.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox236.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox236.Style.Color = System.Drawing.Color.Black
        Me.TextBox236.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox236.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox236.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox236.Value = "=VerificaSeEZero(Fields.FJ_29)"
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox126.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox126.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox126.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox126.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox126.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox126.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox126.Style.Color = System.Drawing.Color.Black
        Me.TextBox126.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox126.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox126.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox126.Value = "=VerificaSeEZero(Fields.FI_29)"
        Me.TextBox190.Name = "TextBox190"
        Me.TextBox190.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8000000715255737R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox190.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox190.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox190.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox190.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox190.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox190.Style.Color = System.Drawing.Color.Black
    End Sub
End Class
End Namespace

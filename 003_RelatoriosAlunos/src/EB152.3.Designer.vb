Namespace Relatorios.Alunos
Partial Public Class EB152
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart3()
        Me.txtMod28.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod28.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod28.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod28.Style.Color = System.Drawing.Color.Green
        Me.txtMod28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtMod28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod28.Value = ""
        '
        'txtMod27
        '
        Me.txtMod27.CanGrow = False
        Me.txtMod27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.349802017211914R), Telerik.Reporting.Drawing.Unit.Cm(0.5001002550125122R))
        Me.txtMod27.Name = "txtMod27"
        Me.txtMod27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7499995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtMod27.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtMod27.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtMod27.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod27.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod27.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod27.Style.Color = System.Drawing.Color.Green
        Me.txtMod27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtMod27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod27.Value = ""
        '
        'txtMod31
        '
        Me.txtMod31.CanGrow = False
        Me.txtMod31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(28.350202560424805R), Telerik.Reporting.Drawing.Unit.Cm(0.5001002550125122R))
        Me.txtMod31.Name = "txtMod31"
        Me.txtMod31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7496006488800049R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtMod31.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtMod31.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtMod31.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod31.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod31.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod31.Style.Color = System.Drawing.Color.Green
        Me.txtMod31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtMod31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod31.Value = ""
        '
        'txtMod36
        '
        Me.txtMod36.CanGrow = False
        Me.txtMod36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(32.10000228881836R), Telerik.Reporting.Drawing.Unit.Cm(0.5001002550125122R))
        Me.txtMod36.Name = "txtMod36"
        Me.txtMod36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.749599039554596R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtMod36.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtMod36.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtMod36.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod36.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod36.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod36.Style.Color = System.Drawing.Color.Green
        Me.txtMod36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtMod36.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod36.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod36.Value = ""
        '
        'txtMod34
        '
        Me.txtMod34.CanGrow = False
        Me.txtMod34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(30.600000381469727R), Telerik.Reporting.Drawing.Unit.Cm(0.5001002550125122R))
        Me.txtMod34.Name = "txtMod34"
        Me.txtMod34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7543984651565552R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtMod34.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtMod34.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtMod34.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod34.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod34.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod34.Style.Color = System.Drawing.Color.Green
        Me.txtMod34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtMod34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod34.Value = ""
        '
        'txtMod35
        '
        Me.txtMod35.CanGrow = False
        Me.txtMod35.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(31.35460090637207R), Telerik.Reporting.Drawing.Unit.Cm(0.5001002550125122R))
        Me.txtMod35.Name = "txtMod35"
        Me.txtMod35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7452033162117004R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtMod35.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtMod35.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtMod35.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod35.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod35.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod35.Style.Color = System.Drawing.Color.Green
        Me.txtMod35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtMod35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod35.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod35.Value = ""
        '
        'txtMod33
        '
        Me.txtMod33.CanGrow = False
        Me.txtMod33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(29.850200653076172R), Telerik.Reporting.Drawing.Unit.Cm(0.5001002550125122R))
        Me.txtMod33.Name = "txtMod33"
        Me.txtMod33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.749599039554596R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtMod33.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtMod33.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtMod33.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod33.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod33.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod33.Style.Color = System.Drawing.Color.Green
        Me.txtMod33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtMod33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod33.Value = ""
        '
        'txtMod32
        '
        Me.txtMod32.CanGrow = False
        Me.txtMod32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(29.10000228881836R), Telerik.Reporting.Drawing.Unit.Cm(0.5001002550125122R))
        Me.txtMod32.Name = "txtMod32"
        Me.txtMod32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7499995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtMod32.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtMod32.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtMod32.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod32.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod32.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod32.Style.Color = System.Drawing.Color.Green
        Me.txtMod32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtMod32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod32.Value = ""
        '
        'txtMod13
        '
        Me.txtMod13.CanGrow = False
        Me.txtMod13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.70000171661377R), Telerik.Reporting.Drawing.Unit.Cm(0.5001002550125122R))
        Me.txtMod13.Name = "txtMod13"
        Me.txtMod13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7997981309890747R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtMod13.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtMod13.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtMod13.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod13.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod13.Style.Color = System.Drawing.Color.Green
        Me.txtMod13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtMod13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod13.Value = ""
        '
        'txtMod14
        '
        Me.txtMod14.CanGrow = False
        Me.txtMod14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.500000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.5001002550125122R))
        Me.txtMod14.Name = "txtMod14"
        Me.txtMod14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74959796667099R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtMod14.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtMod14.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtMod14.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod14.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod14.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod14.Style.Color = System.Drawing.Color.Green
        Me.txtMod14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtMod14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod14.Value = ""
        '
        'txtMod16
        '
        Me.txtMod16.CanGrow = False
        Me.txtMod16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5034081339836121R))
        Me.txtMod16.Name = "txtMod16"
        Me.txtMod16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7499995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtMod16.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtMod16.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtMod16.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod16.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod16.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod16.Style.Color = System.Drawing.Color.Green
        Me.txtMod16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtMod16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod16.Value = ""
        '
        'txtMod15
        '
        Me.txtMod15.CanGrow = False
        Me.txtMod15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.249799728393555R), Telerik.Reporting.Drawing.Unit.Cm(0.5001002550125122R))
        Me.txtMod15.Name = "txtMod15"
        Me.txtMod15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74959796667099R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtMod15.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtMod15.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtMod15.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod15.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod15.Style.Color = System.Drawing.Color.Green
        Me.txtMod15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtMod15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod15.Value = ""
        '
        'txtMod19
        '
        Me.txtMod19.CanGrow = False
        Me.txtMod19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.350202560424805R), Telerik.Reporting.Drawing.Unit.Cm(0.5001002550125122R))
        Me.txtMod19.Name = "txtMod19"
        Me.txtMod19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.749599039554596R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtMod19.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtMod19.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtMod19.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod19.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod19.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod19.Style.Color = System.Drawing.Color.Green
        Me.txtMod19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtMod19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod19.Value = ""
        '
        'txtMod20
        '
        Me.txtMod20.CanGrow = False
        Me.txtMod20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.10000228881836R), Telerik.Reporting.Drawing.Unit.Cm(0.5001002550125122R))
        Me.txtMod20.Name = "txtMod20"
        Me.txtMod20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7499995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtMod20.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtMod20.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtMod20.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod20.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod20.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod20.Style.Color = System.Drawing.Color.Green
        Me.txtMod20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtMod20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod20.Value = ""
        '
        'txtMod18
        '
        Me.txtMod18.CanGrow = False
        Me.txtMod18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.55019760131836R), Telerik.Reporting.Drawing.Unit.Cm(0.5001002550125122R))
        Me.txtMod18.Name = "txtMod18"
        Me.txtMod18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7998026609420776R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtMod18.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtMod18.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtMod18.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod18.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod18.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod18.Style.Color = System.Drawing.Color.Green
        Me.txtMod18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtMod18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod18.Value = ""
        '
        'txtMod17
        '
        Me.txtMod17.CanGrow = False
        Me.txtMod17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.75019645690918R), Telerik.Reporting.Drawing.Unit.Cm(0.5034081339836121R))
        Me.txtMod17.Name = "txtMod17"
        Me.txtMod17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7998026609420776R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtMod17.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtMod17.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtMod17.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod17.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod17.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod17.Style.Color = System.Drawing.Color.Green
        Me.txtMod17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtMod17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod17.Value = ""
        '
        'txtMod21
        '
        Me.txtMod21.CanGrow = False
        Me.txtMod21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.85019874572754R), Telerik.Reporting.Drawing.Unit.Cm(0.5001002550125122R))
        Me.txtMod21.Name = "txtMod21"
        Me.txtMod21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7496006488800049R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtMod21.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtMod21.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtMod21.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod21.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod21.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod21.Style.Color = System.Drawing.Color.Green
        Me.txtMod21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtMod21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod21.Value = ""
        '
        'txtMod12
        '
        Me.txtMod12.CanGrow = False
        Me.txtMod12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.950202941894531R), Telerik.Reporting.Drawing.Unit.Cm(0.5001002550125122R))
        Me.txtMod12.Name = "txtMod12"
        Me.txtMod12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.749599039554596R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtMod12.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtMod12.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtMod12.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod12.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod12.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod12.Style.Color = System.Drawing.Color.Green
        Me.txtMod12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtMod12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod12.Value = ""
        '
        'txtMod8
        '
        Me.txtMod8.CanGrow = False
        Me.txtMod8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.900003433227539R), Telerik.Reporting.Drawing.Unit.Cm(0.5001002550125122R))
        Me.txtMod8.Name = "txtMod8"
        Me.txtMod8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7498000860214233R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtMod8.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtMod8.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtMod8.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod8.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod8.Style.Color = System.Drawing.Color.Green
        Me.txtMod8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtMod8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod8.Value = ""
        '
        'txtMod9
        '
        Me.txtMod9.CanGrow = False
        Me.txtMod9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.650002479553223R), Telerik.Reporting.Drawing.Unit.Cm(0.5001002550125122R))
        Me.txtMod9.Name = "txtMod9"
        Me.txtMod9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7498000860214233R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtMod9.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtMod9.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtMod9.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod9.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod9.Style.Color = System.Drawing.Color.Green
        Me.txtMod9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtMod9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod9.Value = ""
        '
        'txtMod11
        '
        Me.txtMod11.CanGrow = False
        Me.txtMod11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.20000171661377R), Telerik.Reporting.Drawing.Unit.Cm(0.5001002550125122R))
        Me.txtMod11.Name = "txtMod11"
        Me.txtMod11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7500003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtMod11.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtMod11.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtMod11.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod11.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod11.Style.Color = System.Drawing.Color.Green
        Me.txtMod11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtMod11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod11.Value = ""
        '
        'txtMod10
        '
        Me.txtMod10.CanGrow = False
        Me.txtMod10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.400002479553223R), Telerik.Reporting.Drawing.Unit.Cm(0.5001002550125122R))
        Me.txtMod10.Name = "txtMod10"
        Me.txtMod10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7997981309890747R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtMod10.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtMod10.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtMod10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod10.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod10.Style.Color = System.Drawing.Color.Green
        Me.txtMod10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtMod10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod10.Value = ""
        '
        'txtMod6
        '
        Me.txtMod6.CanGrow = False
        Me.txtMod6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.400402069091797R), Telerik.Reporting.Drawing.Unit.Cm(0.5001002550125122R))
        Me.txtMod6.Name = "txtMod6"
        Me.txtMod6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7495988011360168R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtMod6.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtMod6.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtMod6.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod6.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod6.Style.Color = System.Drawing.Color.Green
        Me.txtMod6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtMod6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod6.Value = ""
        '
        'txtMod7
        '
        Me.txtMod7.CanGrow = False
        Me.txtMod7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.150201797485352R), Telerik.Reporting.Drawing.Unit.Cm(0.5001002550125122R))
        Me.txtMod7.Name = "txtMod7"
        Me.txtMod7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7495988011360168R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtMod7.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtMod7.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtMod7.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod7.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod7.Style.Color = System.Drawing.Color.Green
        Me.txtMod7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtMod7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod7.Value = ""
        '
        'txtMod5
        '
        Me.txtMod5.CanGrow = False
        Me.txtMod5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.650200843811035R), Telerik.Reporting.Drawing.Unit.Cm(0.5001002550125122R))
        Me.txtMod5.Name = "txtMod5"
        Me.txtMod5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7495983839035034R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtMod5.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtMod5.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtMod5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod5.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod5.Style.Color = System.Drawing.Color.Green
        Me.txtMod5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtMod5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod5.Value = ""
        '
        'txtMod4
        '
        Me.txtMod4.CanGrow = False
        Me.txtMod4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.900402069091797R), Telerik.Reporting.Drawing.Unit.Cm(0.5001002550125122R))
        Me.txtMod4.Name = "txtMod4"
        Me.txtMod4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7495988011360168R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtMod4.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtMod4.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtMod4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod4.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod4.Style.Color = System.Drawing.Color.Green
        Me.txtMod4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtMod4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod4.Value = ""
        '
        'txtMod3
        '
        Me.txtMod3.CanGrow = False
        Me.txtMod3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.149799346923828R), Telerik.Reporting.Drawing.Unit.Cm(0.5001002550125122R))
        Me.txtMod3.Name = "txtMod3"
        Me.txtMod3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7500002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtMod3.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtMod3.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtMod3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod3.Style.Color = System.Drawing.Color.Green
        Me.txtMod3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtMod3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod3.Value = ""
        '
        'txtMod41
        '
        Me.txtMod41.CanGrow = False
        Me.txtMod41.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(35.900001525878906R), Telerik.Reporting.Drawing.Unit.Cm(0.5001002550125122R))
        Me.txtMod41.Name = "txtMod41"
        Me.txtMod41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7499995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtMod41.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtMod41.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtMod41.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod41.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod41.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod41.Style.Color = System.Drawing.Color.Green
        Me.txtMod41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtMod41.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod41.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod41.Value = ""
        '
        'txtMod44
        '
        Me.txtMod44.CanGrow = False
        Me.txtMod44.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(38.15019989013672R), Telerik.Reporting.Drawing.Unit.Cm(0.5001002550125122R))
        Me.txtMod44.Name = "txtMod44"
        Me.txtMod44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.749599039554596R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtMod44.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtMod44.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtMod44.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod44.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod44.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod44.Style.Color = System.Drawing.Color.Green
        Me.txtMod44.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtMod44.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod44.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod44.Value = ""
        '
        'txtMod45
        '
        Me.txtMod45.CanGrow = False
        Me.txtMod45.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(38.900001525878906R), Telerik.Reporting.Drawing.Unit.Cm(0.5001002550125122R))
        Me.txtMod45.Name = "txtMod45"
        Me.txtMod45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7499994039535522R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtMod45.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtMod45.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtMod45.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod45.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod45.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod45.Style.Color = System.Drawing.Color.Green
        Me.txtMod45.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtMod45.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod45.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod45.Value = ""
        '
        'txtMod43
        '
        Me.txtMod43.CanGrow = False
        Me.txtMod43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(37.40040588378906R), Telerik.Reporting.Drawing.Unit.Cm(0.5001002550125122R))
        Me.txtMod43.Name = "txtMod43"
        Me.txtMod43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7495958209037781R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtMod43.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtMod43.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtMod43.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod43.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod43.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod43.Style.Color = System.Drawing.Color.Green
        Me.txtMod43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtMod43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod43.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod43.Value = ""
        '
        'txtMod42
        '
        Me.txtMod42.CanGrow = False
        Me.txtMod42.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(36.65019989013672R), Telerik.Reporting.Drawing.Unit.Cm(0.5001002550125122R))
        Me.txtMod42.Name = "txtMod42"
        Me.txtMod42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7496054768562317R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtMod42.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtMod42.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtMod42.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMod42.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod42.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
    End Sub
End Class
End Namespace

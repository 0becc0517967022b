Partial Public Class P56
    Inherits Telerik.Reporting.Report

    '''<summary>
    '''Required method for telerik Reporting designer support - 
    '''do not change using code editor.
    '''</summary>
    Private Sub InitializeComponentPart8()
        '
        'txt_pai4
        '
        Me.txt_pai4.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txt_pai4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_pai4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_pai4.Value = "X"
        '
        'txt_pai5
        '
        Me.txt_pai5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.78!), Telerik.Reporting.Drawing.Unit.Cm(31.75!))
        Me.txt_pai5.Name = "txt_pai5"
        Me.txt_pai5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txt_pai5.Style.Color = System.Drawing.Color.White
        Me.txt_pai5.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txt_pai5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_pai5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_pai5.Value = "X"
        '
        'txt_pai6
        '
        Me.txt_pai6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.78!), Telerik.Reporting.Drawing.Unit.Cm(32.33!))
        Me.txt_pai6.Name = "txt_pai6"
        Me.txt_pai6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txt_pai6.Style.Color = System.Drawing.Color.White
        Me.txt_pai6.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txt_pai6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_pai6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_pai6.Value = "X"
        '
        'txt_pai7
        '
        Me.txt_pai7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.78!), Telerik.Reporting.Drawing.Unit.Cm(32.91!))
        Me.txt_pai7.Name = "txt_pai7"
        Me.txt_pai7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txt_pai7.Style.Color = System.Drawing.Color.White
        Me.txt_pai7.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txt_pai7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_pai7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_pai7.Value = "X"
        '
        'txt_pai8
        '
        Me.txt_pai8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.78!), Telerik.Reporting.Drawing.Unit.Cm(33.49!))
        Me.txt_pai8.Name = "txt_pai8"
        Me.txt_pai8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txt_pai8.Style.Color = System.Drawing.Color.White
        Me.txt_pai8.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txt_pai8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_pai8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_pai8.Value = "X"
        '
        'txt_pai9
        '
        Me.txt_pai9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.78!), Telerik.Reporting.Drawing.Unit.Cm(34.08!))
        Me.txt_pai9.Name = "txt_pai9"
        Me.txt_pai9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txt_pai9.Style.Color = System.Drawing.Color.White
        Me.txt_pai9.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txt_pai9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_pai9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_pai9.Value = "X"
        '
        'txt_pai10
        '
        Me.txt_pai10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.78!), Telerik.Reporting.Drawing.Unit.Cm(34.63!))
        Me.txt_pai10.Name = "txt_pai10"
        Me.txt_pai10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txt_pai10.Style.Color = System.Drawing.Color.White
        Me.txt_pai10.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txt_pai10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_pai10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_pai10.Value = "X"
        '
        'txt_pai11
        '
        Me.txt_pai11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.78!), Telerik.Reporting.Drawing.Unit.Cm(35.21!))
        Me.txt_pai11.Name = "txt_pai11"
        Me.txt_pai11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txt_pai11.Style.Color = System.Drawing.Color.White
        Me.txt_pai11.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txt_pai11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_pai11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_pai11.Value = "X"
        '
        'txt_pai12
        '
        Me.txt_pai12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.82!), Telerik.Reporting.Drawing.Unit.Cm(38.2!))
        Me.txt_pai12.Name = "txt_pai12"
        Me.txt_pai12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txt_pai12.Style.Color = System.Drawing.Color.White
        Me.txt_pai12.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txt_pai12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_pai12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_pai12.Value = "X"
        '
        'txt_pai13
        '
        Me.txt_pai13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.82!), Telerik.Reporting.Drawing.Unit.Cm(38.8!))
        Me.txt_pai13.Name = "txt_pai13"
        Me.txt_pai13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txt_pai13.Style.Color = System.Drawing.Color.White
        Me.txt_pai13.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txt_pai13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_pai13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_pai13.Value = "X"
        '
        'txt_pai14
        '
        Me.txt_pai14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.82!), Telerik.Reporting.Drawing.Unit.Cm(39.4!))
        Me.txt_pai14.Name = "txt_pai14"
        Me.txt_pai14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txt_pai14.Style.Color = System.Drawing.Color.White
        Me.txt_pai14.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txt_pai14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_pai14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_pai14.Value = "X"
        '
        'txt_pai15
        '
        Me.txt_pai15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.82!), Telerik.Reporting.Drawing.Unit.Cm(40.0!))
        Me.txt_pai15.Name = "txt_pai15"
        Me.txt_pai15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txt_pai15.Style.Color = System.Drawing.Color.White
        Me.txt_pai15.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txt_pai15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_pai15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_pai15.Value = "X"
        '
        'txt_pai16
        '
        Me.txt_pai16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.82!), Telerik.Reporting.Drawing.Unit.Cm(40.61!))
        Me.txt_pai16.Name = "txt_pai16"
        Me.txt_pai16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txt_pai16.Style.Color = System.Drawing.Color.White
        Me.txt_pai16.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txt_pai16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_pai16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_pai16.Value = "X"
        '
        'txt_pai17
        '
        Me.txt_pai17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.82!), Telerik.Reporting.Drawing.Unit.Cm(41.22!))
        Me.txt_pai17.Name = "txt_pai17"
        Me.txt_pai17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txt_pai17.Style.Color = System.Drawing.Color.White
        Me.txt_pai17.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txt_pai17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_pai17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_pai17.Value = "X"
        '
        'txt_pai18
        '
        Me.txt_pai18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.82!), Telerik.Reporting.Drawing.Unit.Cm(41.8!))
        Me.txt_pai18.Name = "txt_pai18"
        Me.txt_pai18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txt_pai18.Style.Color = System.Drawing.Color.White
        Me.txt_pai18.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txt_pai18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_pai18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_pai18.Value = "X"
        '
        'txt_pai19
        '
        Me.txt_pai19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.82!), Telerik.Reporting.Drawing.Unit.Cm(42.41!))
        Me.txt_pai19.Name = "txt_pai19"
        Me.txt_pai19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txt_pai19.Style.Color = System.Drawing.Color.White
        Me.txt_pai19.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txt_pai19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_pai19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_pai19.Value = "X"
        '
        'txt_mae1
        '
        Me.txt_mae1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.28!), Telerik.Reporting.Drawing.Unit.Cm(29.43!))
        Me.txt_mae1.Name = "txt_mae1"
        Me.txt_mae1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txt_mae1.Style.Color = System.Drawing.Color.White
        Me.txt_mae1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txt_mae1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_mae1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_mae1.Value = "X"
        '
        'txt_mae2
        '
        Me.txt_mae2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.28!), Telerik.Reporting.Drawing.Unit.Cm(30.01!))
        Me.txt_mae2.Name = "txt_mae2"
        Me.txt_mae2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txt_mae2.Style.Color = System.Drawing.Color.White
        Me.txt_mae2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txt_mae2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_mae2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_mae2.Value = "X"
        '
        'txt_mae3
        '
        Me.txt_mae3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.28!), Telerik.Reporting.Drawing.Unit.Cm(30.59!))
        Me.txt_mae3.Name = "txt_mae3"
        Me.txt_mae3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txt_mae3.Style.Color = System.Drawing.Color.White
        Me.txt_mae3.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txt_mae3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_mae3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_mae3.Value = "X"
        '
        'txt_mae4
        '
        Me.txt_mae4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.28!), Telerik.Reporting.Drawing.Unit.Cm(31.15!))
        Me.txt_mae4.Name = "txt_mae4"
        Me.txt_mae4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txt_mae4.Style.Color = System.Drawing.Color.White
        Me.txt_mae4.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txt_mae4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_mae4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_mae4.Value = "X"
        '
        'txt_mae5
        '
        Me.txt_mae5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.28!), Telerik.Reporting.Drawing.Unit.Cm(31.73!))
        Me.txt_mae5.Name = "txt_mae5"
        Me.txt_mae5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txt_mae5.Style.Color = System.Drawing.Color.White
        Me.txt_mae5.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txt_mae5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_mae5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_mae5.Value = "X"
        '
        'txt_mae6
        '
        Me.txt_mae6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.28!), Telerik.Reporting.Drawing.Unit.Cm(32.31!))
        Me.txt_mae6.Name = "txt_mae6"
        Me.txt_mae6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txt_mae6.Style.Color = System.Drawing.Color.White
        Me.txt_mae6.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txt_mae6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_mae6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_mae6.Value = "X"
        '
        'txt_mae7
        '
        Me.txt_mae7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.28!), Telerik.Reporting.Drawing.Unit.Cm(32.9!))
        Me.txt_mae7.Name = "txt_mae7"
        Me.txt_mae7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txt_mae7.Style.Color = System.Drawing.Color.White
        Me.txt_mae7.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txt_mae7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_mae7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_mae7.Value = "X"
        '
        'txt_mae8
        '
        Me.txt_mae8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.28!), Telerik.Reporting.Drawing.Unit.Cm(33.48!))
        Me.txt_mae8.Name = "txt_mae8"
        Me.txt_mae8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txt_mae8.Style.Color = System.Drawing.Color.White
        Me.txt_mae8.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txt_mae8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_mae8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_mae8.Value = "X"
        '
        'txt_mae9
        '
        Me.txt_mae9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.28!), Telerik.Reporting.Drawing.Unit.Cm(34.06!))
        Me.txt_mae9.Name = "txt_mae9"
        Me.txt_mae9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txt_mae9.Style.Color = System.Drawing.Color.White
        Me.txt_mae9.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txt_mae9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_mae9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_mae9.Value = "X"
        '
        'txt_mae10
        '
        Me.txt_mae10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.28!), Telerik.Reporting.Drawing.Unit.Cm(34.62!))
        Me.txt_mae10.Name = "txt_mae10"
        Me.txt_mae10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txt_mae10.Style.Color = System.Drawing.Color.White
        Me.txt_mae10.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txt_mae10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_mae10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_mae10.Value = "X"
        '
        'txt_mae11
        '
        Me.txt_mae11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.28!), Telerik.Reporting.Drawing.Unit.Cm(35.2!))
        Me.txt_mae11.Name = "txt_mae11"
        Me.txt_mae11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txt_mae11.Style.Color = System.Drawing.Color.White
        Me.txt_mae11.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txt_mae11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_mae11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_mae11.Value = "X"
        '
        'txt_mae12
        '
        Me.txt_mae12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.31!), Telerik.Reporting.Drawing.Unit.Cm(38.2!))
        Me.txt_mae12.Name = "txt_mae12"
        Me.txt_mae12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txt_mae12.Style.Color = System.Drawing.Color.White
        Me.txt_mae12.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txt_mae12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_mae12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_mae12.Value = "X"
        '
        'txt_mae13
        '
        Me.txt_mae13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.309999465942383R), Telerik.Reporting.Drawing.Unit.Cm(38.8!))
        Me.txt_mae13.Name = "txt_mae13"
        Me.txt_mae13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txt_mae13.Style.Color = System.Drawing.Color.White
        Me.txt_mae13.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txt_mae13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_mae13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_mae13.Value = "X"
        '
        'txt_mae14
        '
        Me.txt_mae14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.31!), Telerik.Reporting.Drawing.Unit.Cm(39.4!))
        Me.txt_mae14.Name = "txt_mae14"
        Me.txt_mae14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txt_mae14.Style.Color = System.Drawing.Color.White
        Me.txt_mae14.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txt_mae14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_mae14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_mae14.Value = "X"
        '
        'txt_mae15
        '
        Me.txt_mae15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.31!), Telerik.Reporting.Drawing.Unit.Cm(40.0!))
        Me.txt_mae15.Name = "txt_mae15"
        Me.txt_mae15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txt_mae15.Style.Color = System.Drawing.Color.White
        Me.txt_mae15.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txt_mae15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_mae15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_mae15.Value = "X"
        '
        'txt_mae16
        '
        Me.txt_mae16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.31!), Telerik.Reporting.Drawing.Unit.Cm(40.61!))
        Me.txt_mae16.Name = "txt_mae16"
        Me.txt_mae16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txt_mae16.Style.Color = System.Drawing.Color.White
        Me.txt_mae16.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txt_mae16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_mae16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_mae16.Value = "X"
        '
        'txt_mae17
        '
        Me.txt_mae17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.31!), Telerik.Reporting.Drawing.Unit.Cm(41.22!))
        Me.txt_mae17.Name = "txt_mae17"
        Me.txt_mae17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txt_mae17.Style.Color = System.Drawing.Color.White
        Me.txt_mae17.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txt_mae17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_mae17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_mae17.Value = "X"
        '
        'txt_mae18
        '
        Me.txt_mae18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.31!), Telerik.Reporting.Drawing.Unit.Cm(41.8!))
        Me.txt_mae18.Name = "txt_mae18"
        Me.txt_mae18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txt_mae18.Style.Color = System.Drawing.Color.White
        Me.txt_mae18.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txt_mae18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_mae18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_mae18.Value = "X"
        '
        'txt_mae19
        '
        Me.txt_mae19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.31!), Telerik.Reporting.Drawing.Unit.Cm(42.41!))
        Me.txt_mae19.Name = "txt_mae19"
        Me.txt_mae19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txt_mae19.Style.Color = System.Drawing.Color.White
        Me.txt_mae19.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txt_mae19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_mae19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_mae19.Value = "X"
        '
        'txt_ee1
        '
        Me.txt_ee1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.82!), Telerik.Reporting.Drawing.Unit.Cm(29.42!))
        Me.txt_ee1.Name = "txt_ee1"
        Me.txt_ee1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txt_ee1.Style.Color = System.Drawing.Color.White
        Me.txt_ee1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txt_ee1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_ee1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_ee1.Value = "X"
        '
        'txt_ee2
        '
        Me.txt_ee2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.82!), Telerik.Reporting.Drawing.Unit.Cm(30.01!))
        Me.txt_ee2.Name = "txt_ee2"
        Me.txt_ee2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txt_ee2.Style.Color = System.Drawing.Color.White
        Me.txt_ee2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txt_ee2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_ee2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_ee2.Value = "X"
        '
        'txt_ee3
        '
        Me.txt_ee3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.82!), Telerik.Reporting.Drawing.Unit.Cm(30.59!))
        Me.txt_ee3.Name = "txt_ee3"
        Me.txt_ee3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txt_ee3.Style.Color = System.Drawing.Color.White
        Me.txt_ee3.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txt_ee3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_ee3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_ee3.Value = "X"
        '
        'txt_ee4
        '
        Me.txt_ee4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.82!), Telerik.Reporting.Drawing.Unit.Cm(31.14!))
        Me.txt_ee4.Name = "txt_ee4"
        Me.txt_ee4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txt_ee4.Style.Color = System.Drawing.Color.White
        Me.txt_ee4.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txt_ee4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_ee4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_ee4.Value = "X"
        '
        'txt_ee5
        '
        Me.txt_ee5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.82!), Telerik.Reporting.Drawing.Unit.Cm(31.73!))
        Me.txt_ee5.Name = "txt_ee5"
        Me.txt_ee5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txt_ee5.Style.Color = System.Drawing.Color.White
        Me.txt_ee5.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txt_ee5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_ee5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_ee5.Value = "X"
        '
        'txt_ee6
        '
        Me.txt_ee6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.82!), Telerik.Reporting.Drawing.Unit.Cm(32.31!))
        Me.txt_ee6.Name = "txt_ee6"
        Me.txt_ee6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txt_ee6.Style.Color = System.Drawing.Color.White
        Me.txt_ee6.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txt_ee6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_ee6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_ee6.Value = "X"
        '
        'txt_ee7
        '
        Me.txt_ee7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.82!), Telerik.Reporting.Drawing.Unit.Cm(32.89!))
        Me.txt_ee7.Name = "txt_ee7"
        Me.txt_ee7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txt_ee7.Style.Color = System.Drawing.Color.White
        Me.txt_ee7.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txt_ee7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_ee7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_ee7.Value = "X"
        '
        'txt_ee8
        '
        Me.txt_ee8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.82!), Telerik.Reporting.Drawing.Unit.Cm(33.47!))
        Me.txt_ee8.Name = "txt_ee8"
        Me.txt_ee8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txt_ee8.Style.Color = System.Drawing.Color.White
        Me.txt_ee8.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txt_ee8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_ee8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_ee8.Value = "X"
        '
        'txt_ee9
        '
        Me.txt_ee9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.82!), Telerik.Reporting.Drawing.Unit.Cm(34.05!))
        Me.txt_ee9.Name = "txt_ee9"
        Me.txt_ee9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txt_ee9.Style.Color = System.Drawing.Color.White
        Me.txt_ee9.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txt_ee9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_ee9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_ee9.Value = "X"
        '
        'txt_ee10
        '
        Me.txt_ee10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.82!), Telerik.Reporting.Drawing.Unit.Cm(34.61!))
        Me.txt_ee10.Name = "txt_ee10"
        Me.txt_ee10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txt_ee10.Style.Color = System.Drawing.Color.White
        Me.txt_ee10.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txt_ee10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_ee10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_ee10.Value = "X"
        '
        'txt_ee11
        '
        Me.txt_ee11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.82!), Telerik.Reporting.Drawing.Unit.Cm(35.19!))
        Me.txt_ee11.Name = "txt_ee11"
        Me.txt_ee11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txt_ee11.Style.Color = System.Drawing.Color.White
        Me.txt_ee11.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txt_ee11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_ee11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_ee11.Value = "X"
        '
        'txt_ee12
        '
        Me.txt_ee12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.86!), Telerik.Reporting.Drawing.Unit.Cm(38.2!))
        Me.txt_ee12.Name = "txt_ee12"
        Me.txt_ee12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txt_ee12.Style.Color = System.Drawing.Color.White
        Me.txt_ee12.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txt_ee12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_ee12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_ee12.Value = "X"
        '
        'txt_ee13
        '
        Me.txt_ee13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.86!), Telerik.Reporting.Drawing.Unit.Cm(38.8!))
        Me.txt_ee13.Name = "txt_ee13"
        Me.txt_ee13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txt_ee13.Style.Color = System.Drawing.Color.White
        Me.txt_ee13.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txt_ee13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_ee13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_ee13.Value = "X"
        '
        'txt_ee14
        '
        Me.txt_ee14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.86!), Telerik.Reporting.Drawing.Unit.Cm(39.4!))
        Me.txt_ee14.Name = "txt_ee14"
        Me.txt_ee14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txt_ee14.Style.Color = System.Drawing.Color.White
        Me.txt_ee14.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txt_ee14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_ee14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_ee14.Value = "X"
        '
        'txt_ee15
        '
        Me.txt_ee15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.86!), Telerik.Reporting.Drawing.Unit.Cm(40.0!))
        Me.txt_ee15.Name = "txt_ee15"
        Me.txt_ee15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))

    End Sub
End Class

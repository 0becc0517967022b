Partial Public Class P56
    Inherits Telerik.Reporting.Report

    '''<summary>
    ''' Required method for telerik Reporting designer support - do not modify
    '''the contents of this method with the code editor.
    '''</summary>
    Private Sub InitializeComponentPart6()
        '
        'Shape35
        '
        Me.Shape35.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.14060401916504R), Telerik.Reporting.Drawing.Unit.Cm(34.05495834350586R))
        Me.Shape35.Name = "Shape35"
        Me.Shape35.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0.0R)
        Me.Shape35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.Shape35.Style.Color = System.Drawing.Color.Silver
        '
        'Shape36
        '
        Me.Shape36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.14060401916504R), Telerik.Reporting.Drawing.Unit.Cm(33.477359771728516R))
        Me.Shape36.Name = "Shape36"
        Me.Shape36.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0.0R)
        Me.Shape36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.Shape36.Style.Color = System.Drawing.Color.Silver
        '
        'Shape37
        '
        Me.Shape37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.14060401916504R), Telerik.Reporting.Drawing.Unit.Cm(32.899757385253906R))
        Me.Shape37.Name = "Shape37"
        Me.Shape37.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0.0R)
        Me.Shape37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.Shape37.Style.Color = System.Drawing.Color.Silver
        '
        'TextBox122
        '
        Me.TextBox122.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(25.299999237060547R))
        Me.TextBox122.Name = "TextBox122"
        Me.TextBox122.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(1.4000033140182495R))
        Me.TextBox122.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox122.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox122.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox122.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox122.Style.Color = System.Drawing.Color.Gray
        Me.TextBox122.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox122.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox122.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox122.Value = "Observações:"
        '
        'shp_Bach
        '
        Me.shp_Bach.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.784722328186035R), Telerik.Reporting.Drawing.Unit.Cm(32.91276550292969R))
        Me.shp_Bach.Name = "shp_pai_Bach"
        Me.shp_Bach.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0.0R)
        Me.shp_Bach.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.shp_Bach.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.shp_Bach.Style.Color = System.Drawing.Color.Silver
        '
        'shp_licenc
        '
        Me.shp_licenc.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.784722328186035R), Telerik.Reporting.Drawing.Unit.Cm(33.494850158691406R))
        Me.shp_licenc.Name = "shp_pai_licenc"
        Me.shp_licenc.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0.0R)
        Me.shp_licenc.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.shp_licenc.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.shp_licenc.Style.Color = System.Drawing.Color.Silver
        '
        'shp_mestr
        '
        Me.shp_mestr.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.784722328186035R), Telerik.Reporting.Drawing.Unit.Cm(34.076934814453125R))
        Me.shp_mestr.Name = "shp_pai_mestr"
        Me.shp_mestr.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0.0R)
        Me.shp_mestr.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.shp_mestr.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.shp_mestr.Style.Color = System.Drawing.Color.Silver
        '
        'shp_outra
        '
        Me.shp_outra.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.784722328186035R), Telerik.Reporting.Drawing.Unit.Cm(35.21464157104492R))
        Me.shp_outra.Name = "shp_pai_outra"
        Me.shp_outra.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0.0R)
        Me.shp_outra.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.shp_outra.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.shp_outra.Style.Color = System.Drawing.Color.Silver
        '
        'shp_dout
        '
        Me.shp_dout.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.784722328186035R), Telerik.Reporting.Drawing.Unit.Cm(34.63256072998047R))
        Me.shp_dout.Name = "shp_pai_dout"
        Me.shp_dout.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0.0R)
        Me.shp_dout.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.shp_dout.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.shp_dout.Style.Color = System.Drawing.Color.Silver
        '
        'shp_3ciclo
        '
        Me.shp_3ciclo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.784722328186035R), Telerik.Reporting.Drawing.Unit.Cm(31.16651725769043R))
        Me.shp_3ciclo.Name = "shp_pai_3ciclo"
        Me.shp_3ciclo.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0.0R)
        Me.shp_3ciclo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.shp_3ciclo.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.shp_3ciclo.Style.Color = System.Drawing.Color.Silver
        '
        'shp_secund
        '
        Me.shp_secund.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.784722328186035R), Telerik.Reporting.Drawing.Unit.Cm(31.748600006103516R))
        Me.shp_secund.Name = "shp_pai_secund"
        Me.shp_secund.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0.0R)
        Me.shp_secund.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.shp_secund.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.shp_secund.Style.Color = System.Drawing.Color.Silver
        '
        'shp_PosGrad
        '
        Me.shp_PosGrad.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.784722328186035R), Telerik.Reporting.Drawing.Unit.Cm(32.330684661865234R))
        Me.shp_PosGrad.Name = "shp_pai_PosGrad"
        Me.shp_PosGrad.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0.0R)
        Me.shp_PosGrad.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.shp_PosGrad.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.shp_PosGrad.Style.Color = System.Drawing.Color.Silver
        '
        'shp_2ciclo
        '
        Me.shp_2ciclo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.784722328186035R), Telerik.Reporting.Drawing.Unit.Cm(30.61089324951172R))
        Me.shp_2ciclo.Name = "shp_pai_2ciclo"
        Me.shp_2ciclo.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0.0R)
        Me.shp_2ciclo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.shp_2ciclo.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.shp_2ciclo.Style.Color = System.Drawing.Color.Silver
        '
        'shp_sem1ciclo
        '
        Me.shp_sem1ciclo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.784722328186035R), Telerik.Reporting.Drawing.Unit.Cm(30.02880859375R))
        Me.shp_sem1ciclo.Name = "shp_pai_sem1ciclo"
        Me.shp_sem1ciclo.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0.0R)
        Me.shp_sem1ciclo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.shp_sem1ciclo.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.shp_sem1ciclo.Style.Color = System.Drawing.Color.Silver
        '
        'shp_semHab
        '
        Me.shp_semHab.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.784722328186035R), Telerik.Reporting.Drawing.Unit.Cm(29.446725845336914R))
        Me.shp_semHab.Name = "shp_pai_semHab"
        Me.shp_semHab.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0.0R)
        Me.shp_semHab.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.shp_semHab.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.shp_semHab.Style.Color = System.Drawing.Color.Silver
        '
        'shp_mae_semHab
        '
        Me.shp_mae_semHab.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.279998779296875R), Telerik.Reporting.Drawing.Unit.Cm(29.429231643676758R))
        Me.shp_mae_semHab.Name = "shp_mae_semHab"
        Me.shp_mae_semHab.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0.0R)
        Me.shp_mae_semHab.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.shp_mae_semHab.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.shp_mae_semHab.Style.Color = System.Drawing.Color.Silver
        '
        'shp_mae_sem1ciclo
        '
        Me.shp_mae_sem1ciclo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.279998779296875R), Telerik.Reporting.Drawing.Unit.Cm(30.011316299438477R))
        Me.shp_mae_sem1ciclo.Name = "shp_mae_sem1ciclo"
        Me.shp_mae_sem1ciclo.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0.0R)
        Me.shp_mae_sem1ciclo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.shp_mae_sem1ciclo.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.shp_mae_sem1ciclo.Style.Color = System.Drawing.Color.Silver
        '
        'shp_mae_2ciclo
        '
        Me.shp_mae_2ciclo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.279998779296875R), Telerik.Reporting.Drawing.Unit.Cm(30.593399047851562R))
        Me.shp_mae_2ciclo.Name = "shp_mae_2ciclo"
        Me.shp_mae_2ciclo.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0.0R)
        Me.shp_mae_2ciclo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.shp_mae_2ciclo.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.shp_mae_2ciclo.Style.Color = System.Drawing.Color.Silver
        '
        'shp_mae_PosGrad
        '
        Me.shp_mae_PosGrad.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.279998779296875R), Telerik.Reporting.Drawing.Unit.Cm(32.31319046020508R))
        Me.shp_mae_PosGrad.Name = "shp_mae_PosGrad"
        Me.shp_mae_PosGrad.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0.0R)
        Me.shp_mae_PosGrad.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.shp_mae_PosGrad.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.shp_mae_PosGrad.Style.Color = System.Drawing.Color.Silver
        '
        'shp_mae_secund
        '
        Me.shp_mae_secund.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.279998779296875R), Telerik.Reporting.Drawing.Unit.Cm(31.73110580444336R))
        Me.shp_mae_secund.Name = "shp_mae_secund"
        Me.shp_mae_secund.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0.0R)
        Me.shp_mae_secund.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.shp_mae_secund.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.shp_mae_secund.Style.Color = System.Drawing.Color.Silver
        '
        'shp_mae_3ciclo
        '
        Me.shp_mae_3ciclo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.279998779296875R), Telerik.Reporting.Drawing.Unit.Cm(31.149024963378906R))
        Me.shp_mae_3ciclo.Name = "shp_mae_3ciclo"
        Me.shp_mae_3ciclo.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0.0R)
        Me.shp_mae_3ciclo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.shp_mae_3ciclo.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.shp_mae_3ciclo.Style.Color = System.Drawing.Color.Silver
        '
        'shp_mae_dout
        '
        Me.shp_mae_dout.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.279998779296875R), Telerik.Reporting.Drawing.Unit.Cm(34.61506652832031R))
        Me.shp_mae_dout.Name = "shp_mae_dout"
        Me.shp_mae_dout.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0.0R)
        Me.shp_mae_dout.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.shp_mae_dout.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.shp_mae_dout.Style.Color = System.Drawing.Color.Silver
        '
        'shp_mae_outra
        '
        Me.shp_mae_outra.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.279998779296875R), Telerik.Reporting.Drawing.Unit.Cm(35.19715118408203R))
        Me.shp_mae_outra.Name = "shp_mae_outra"
        Me.shp_mae_outra.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0.0R)
        Me.shp_mae_outra.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.shp_mae_outra.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.shp_mae_outra.Style.Color = System.Drawing.Color.Silver
        '
        'shp_mae_mestr
        '
        Me.shp_mae_mestr.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.279998779296875R), Telerik.Reporting.Drawing.Unit.Cm(34.05944061279297R))
        Me.shp_mae_mestr.Name = "shp_mae_mestr"
        Me.shp_mae_mestr.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0.0R)
        Me.shp_mae_mestr.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.shp_mae_mestr.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.shp_mae_mestr.Style.Color = System.Drawing.Color.Silver
        '
        'shp_mae_licenc
        '
        Me.shp_mae_licenc.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.279998779296875R), Telerik.Reporting.Drawing.Unit.Cm(33.477359771728516R))
        Me.shp_mae_licenc.Name = "shp_mae_licenc"
        Me.shp_mae_licenc.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0.0R)
        Me.shp_mae_licenc.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.shp_mae_licenc.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.shp_mae_licenc.Style.Color = System.Drawing.Color.Silver
        '
        'shp_mae_Bach
        '
        Me.shp_mae_Bach.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.279998779296875R), Telerik.Reporting.Drawing.Unit.Cm(32.8952751159668R))
        Me.shp_mae_Bach.Name = "shp_mae_Bach"
        Me.shp_mae_Bach.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0.0R)
        Me.shp_mae_Bach.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.shp_mae_Bach.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.shp_mae_Bach.Style.Color = System.Drawing.Color.Silver
        '
        'shp_ee_Bach
        '
        Me.shp_ee_Bach.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.820602416992188R), Telerik.Reporting.Drawing.Unit.Cm(32.89079284667969R))
        Me.shp_ee_Bach.Name = "shp_ee_Bach"
        Me.shp_ee_Bach.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0.0R)
        Me.shp_ee_Bach.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.shp_ee_Bach.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.shp_ee_Bach.Style.Color = System.Drawing.Color.Silver
        '
        'shp_ee_licenc
        '
        Me.shp_ee_licenc.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.820602416992188R), Telerik.Reporting.Drawing.Unit.Cm(33.47287368774414R))
        Me.shp_ee_licenc.Name = "shp_ee_licenc"
        Me.shp_ee_licenc.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0.0R)
        Me.shp_ee_licenc.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.shp_ee_licenc.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.shp_ee_licenc.Style.Color = System.Drawing.Color.Silver
        '
        'shp_ee_mestr
        '
        Me.shp_ee_mestr.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.820602416992188R), Telerik.Reporting.Drawing.Unit.Cm(34.05495834350586R))
        Me.shp_ee_mestr.Name = "shp_ee_mestr"
        Me.shp_ee_mestr.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0.0R)
        Me.shp_ee_mestr.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.shp_ee_mestr.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.shp_ee_mestr.Style.Color = System.Drawing.Color.Silver
        '
        'shp_ee_outra
        '
        Me.shp_ee_outra.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.820602416992188R), Telerik.Reporting.Drawing.Unit.Cm(35.192665100097656R))
        Me.shp_ee_outra.Name = "shp_ee_outra"
        Me.shp_ee_outra.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0.0R)
        Me.shp_ee_outra.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.shp_ee_outra.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.shp_ee_outra.Style.Color = System.Drawing.Color.Silver
        '
        'shp_ee_dout
        '
        Me.shp_ee_dout.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.820602416992188R), Telerik.Reporting.Drawing.Unit.Cm(34.6105842590332R))
        Me.shp_ee_dout.Name = "shp_ee_dout"
        Me.shp_ee_dout.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0.0R)
        Me.shp_ee_dout.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.shp_ee_dout.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.shp_ee_dout.Style.Color = System.Drawing.Color.Silver
        '
        'shp_ee_3ciclo
        '
        Me.shp_ee_3ciclo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.820602416992188R), Telerik.Reporting.Drawing.Unit.Cm(31.144542694091797R))
        Me.shp_ee_3ciclo.Name = "shp_ee_3ciclo"
        Me.shp_ee_3ciclo.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0.0R)
        Me.shp_ee_3ciclo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.shp_ee_3ciclo.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.shp_ee_3ciclo.Style.Color = System.Drawing.Color.Silver
        '
        'shp_ee_secund
        '
        Me.shp_ee_secund.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.820602416992188R), Telerik.Reporting.Drawing.Unit.Cm(31.726625442504883R))
        Me.shp_ee_secund.Name = "shp_ee_secund"
        Me.shp_ee_secund.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0.0R)
        Me.shp_ee_secund.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.shp_ee_secund.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.shp_ee_secund.Style.Color = System.Drawing.Color.Silver
        '
        'shp_ee_PosGrad
        '
        Me.shp_ee_PosGrad.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.820602416992188R), Telerik.Reporting.Drawing.Unit.Cm(32.30870819091797R))
        Me.shp_ee_PosGrad.Name = "shp_ee_PosGrad"
        Me.shp_ee_PosGrad.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0.0R)
        Me.shp_ee_PosGrad.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.shp_ee_PosGrad.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.shp_ee_PosGrad.Style.Color = System.Drawing.Color.Silver
        '
        'shp_ee_2ciclo
        '
        Me.shp_ee_2ciclo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.820602416992188R), Telerik.Reporting.Drawing.Unit.Cm(30.588916778564453R))
        Me.shp_ee_2ciclo.Name = "shp_ee_2ciclo"
        Me.shp_ee_2ciclo.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0.0R)
        Me.shp_ee_2ciclo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.shp_ee_2ciclo.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.shp_ee_2ciclo.Style.Color = System.Drawing.Color.Silver
        '
        'shp_ee_sem1ciclo
        '
        Me.shp_ee_sem1ciclo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.820602416992188R), Telerik.Reporting.Drawing.Unit.Cm(30.006834030151367R))
        Me.shp_ee_sem1ciclo.Name = "shp_ee_sem1ciclo"
        Me.shp_ee_sem1ciclo.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0.0R)
        Me.shp_ee_sem1ciclo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.shp_ee_sem1ciclo.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.shp_ee_sem1ciclo.Style.Color = System.Drawing.Color.Silver
        '
        'shp_ee_semHab
        '
        Me.shp_ee_semHab.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.820602416992188R), Telerik.Reporting.Drawing.Unit.Cm(29.42474937438965R))
        Me.shp_ee_semHab.Name = "shp_ee_semHab"
        Me.shp_ee_semHab.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0.0R)
        Me.shp_ee_semHab.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.shp_ee_semHab.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.shp_ee_semHab.Style.Color = System.Drawing.Color.Silver
        '
        'TextBox116
        '
        Me.TextBox116.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0175837278366089R), Telerik.Reporting.Drawing.Unit.Cm(38.20000076293945R))
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9824161529541016R), Telerik.Reporting.Drawing.Unit.Cm(0.4999000132083893R))
        Me.TextBox116.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox116.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox116.Value = "Trabalha por conta de outrem"
        '
        'TrbCntOutr_mae
        '
        Me.TrbCntOutr_mae.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.30987548828125R), Telerik.Reporting.Drawing.Unit.Cm(38.20000076293945R))
        Me.TrbCntOutr_mae.Name = "TrbCntOutr_mae"
        Me.TrbCntOutr_mae.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0.0R)
        Me.TrbCntOutr_mae.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TrbCntOutr_mae.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TrbCntOutr_mae.Style.Color = System.Drawing.Color.Silver
        '
        'TrbCntOutr_pai
        '
        Me.TrbCntOutr_pai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.817375183105469R), Telerik.Reporting.Drawing.Unit.Cm(38.20000076293945R))
        Me.TrbCntOutr_pai.Name = "TrbCntOutr_pai"
        Me.TrbCntOutr_pai.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0.0R)
        Me.TrbCntOutr_pai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TrbCntOutr_pai.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TrbCntOutr_pai.Style.Color = System.Drawing.Color.Silver
        '
        'Shape41
        '
        Me.Shape41.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.17820930480957R), Telerik.Reporting.Drawing.Unit.Cm(38.20000076293945R))
        Me.Shape41.Name = "Shape41"
        Me.Shape41.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0.0R)
        Me.Shape41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.Shape41.Style.Color = System.Drawing.Color.Silver
        '
        'Shape42
        '
        Me.Shape42.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.632792472839355R), Telerik.Reporting.Drawing.Unit.Cm(38.20000076293945R))
        Me.Shape42.Name = "Shape42"
        Me.Shape42.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0.0R)
        Me.Shape42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.Shape42.Style.Color = System.Drawing.Color.Silver
        '
        'Shape43
        '
        Me.Shape43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.113834381103516R), Telerik.Reporting.Drawing.Unit.Cm(38.20000076293945R))
        Me.Shape43.Name = "Shape43"
        Me.Shape43.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0.0R)
        Me.Shape43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.Shape43.Style.Color = System.Drawing.Color.Silver
        '
        'TextBox113
        '
        Me.TextBox113.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.855292320251465R), Telerik.Reporting.Drawing.Unit.Cm(36.7712516784668R))
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0399999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox113.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox113.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox113.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox113.Style.Color = System.Drawing.Color.Gray
        Me.TextBox113.Style.Font.Bold = False
        Me.TextBox113.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox113.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox113.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox113.Value = "E. EDUC"
        '
        'TextBox114
        '
        Me.TextBox114.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.30987548828125R), Telerik.Reporting.Drawing.Unit.Cm(36.7712516784668R))
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0399999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox114.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox114.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox114.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox114.Style.Color = System.Drawing.Color.Gray
        Me.TextBox114.Style.Font.Bold = False
        Me.TextBox114.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox114.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox114.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox114.Value = "MÃE"
        '
        'TextBox115
        '
        Me.TextBox115.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.817375183105469R), Telerik.Reporting.Drawing.Unit.Cm(36.7712516784668R))
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0412497520446777R), Telerik.Reporting.Drawing.Unit.Cm(0.4999000132083893R))
        Me.TextBox115.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox115.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox115.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox115.Style.Color = System.Drawing.Color.Gray
        Me.TextBox115.Style.Font.Bold = True
        Me.TextBox115.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox115.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox115.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox115.Value = "PAI"
        '
        'TrbCntOutr_ee
        '
        Me.TrbCntOutr_ee.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.855292320251465R), Telerik.Reporting.Drawing.Unit.Cm(38.20000076293945R))
        Me.TrbCntOutr_ee.Name = "TrbCntOutr_ee"
        Me.TrbCntOutr_ee.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0.0R)
        Me.TrbCntOutr_ee.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TrbCntOutr_ee.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TrbCntOutr_ee.Style.Color = System.Drawing.Color.Silver
        '
        'TextBox117
        '
        Me.TextBox117.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0175837278366089R), Telerik.Reporting.Drawing.Unit.Cm(37.617919921875R))
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.236266613006592R), Telerik.Reporting.Drawing.Unit.Cm(0.4999000132083893R))
        Me.TextBox117.Style.Color = System.Drawing.Color.Navy
        Me.TextBox117.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox117.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox117.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox117.Value = "Situação no Emprego(*): "
        '
        'TextBox118
        '
        Me.TextBox118.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0175836086273193R), Telerik.Reporting.Drawing.Unit.Cm(38.80000305175781R))
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.382416248321533R), Telerik.Reporting.Drawing.Unit.Cm(0.4999000132083893R))
        Me.TextBox118.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox118.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox118.Value = "Trabalha por conta própria como isolado"
        '
        'TrCntPropIso_pai
        '
        Me.TrCntPropIso_pai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.817375659942627R), Telerik.Reporting.Drawing.Unit.Cm(38.79999923706055R))
        Me.TrCntPropIso_pai.Name = "TrCntPropIso_pai"
        Me.TrCntPropIso_pai.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0.0R)
        Me.TrCntPropIso_pai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TrCntPropIso_pai.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TrCntPropIso_pai.Style.Color = System.Drawing.Color.Silver
        '
        'Shape39
        '
        Me.Shape39.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.113834381103516R), Telerik.Reporting.Drawing.Unit.Cm(38.79999923706055R))
        Me.Shape39.Name = "Shape39"
        Me.Shape39.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0.0R)
        Me.Shape39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.Shape39.Style.Color = System.Drawing.Color.Silver
        '
        'Shape40
        '
        Me.Shape40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.632792472839355R), Telerik.Reporting.Drawing.Unit.Cm(38.79999923706055R))
        Me.Shape40.Name = "Shape40"
        Me.Shape40.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0.0R)
        Me.Shape40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.Shape40.Style.Color = System.Drawing.Color.Silver
        '
        'Shape44
        '
        Me.Shape44.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.17820930480957R), Telerik.Reporting.Drawing.Unit.Cm(38.79999923706055R))
        Me.Shape44.Name = "Shape44"
        Me.Shape44.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0.0R)
        Me.Shape44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.Shape44.Style.Color = System.Drawing.Color.Silver
        '
        'TrCntPropIso_ee
        '
        Me.TrCntPropIso_ee.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.855292320251465R), Telerik.Reporting.Drawing.Unit.Cm(38.79999923706055R))
        Me.TrCntPropIso_ee.Name = "TrCntPropIso_ee"
        Me.TrCntPropIso_ee.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0.0R)
        Me.TrCntPropIso_ee.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TrCntPropIso_ee.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TrCntPropIso_ee.Style.Color = System.Drawing.Color.Silver
    End Sub
End Class

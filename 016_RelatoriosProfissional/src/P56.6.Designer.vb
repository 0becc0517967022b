Partial Class P56
    Inherits Telerik.Reporting.Report

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Ele pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    Private Sub InitializeComponentPart5()
        'TextBox101
        Me.TextBox101.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox101.Value = "N.º Identificativo, para obtenção do Abono de Família ou outros subsídios"
        '
        'txtSegurancaSocialOuADSE
        '
        Me.txtSegurancaSocialOuADSE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.254051208496094R), Telerik.Reporting.Drawing.Unit.Cm(24.104900360107422R))
        Me.txtSegurancaSocialOuADSE.Name = "txtSegurancaSocialOuADSE"
        Me.txtSegurancaSocialOuADSE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.54656720161438R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001192092896R))
        Me.txtSegurancaSocialOuADSE.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.txtSegurancaSocialOuADSE.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSegurancaSocialOuADSE.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSegurancaSocialOuADSE.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtSegurancaSocialOuADSE.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtSegurancaSocialOuADSE.Style.Color = System.Drawing.Color.Black
        Me.txtSegurancaSocialOuADSE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtSegurancaSocialOuADSE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox103
        '
        Me.TextBox103.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.604374885559082R), Telerik.Reporting.Drawing.Unit.Cm(22.600000381469727R))
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.362834930419922R), Telerik.Reporting.Drawing.Unit.Cm(0.4999000132083893R))
        Me.TextBox103.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox103.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox103.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox103.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox103.Style.Color = System.Drawing.Color.Black
        Me.TextBox103.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox103.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox104
        '
        Me.TextBox104.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.604374885559082R), Telerik.Reporting.Drawing.Unit.Cm(23.177602767944336R))
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.362836837768555R), Telerik.Reporting.Drawing.Unit.Cm(0.4999000132083893R))
        Me.TextBox104.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox104.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox104.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox104.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox104.Style.Color = System.Drawing.Color.Black
        Me.TextBox104.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox104.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox105
        '
        Me.TextBox105.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.63665771484375R), Telerik.Reporting.Drawing.Unit.Cm(23.830989837646484R))
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.563342571258545R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox105.Style.Color = System.Drawing.Color.Navy
        Me.TextBox105.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox105.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox105.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox105.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox105.Value = "Segurança Social"
        '
        'Shape3
        '
        Me.Shape3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(23.930986404418945R))
        Me.Shape3.Name = "Shape3"
        Me.Shape3.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0R)
        Me.Shape3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.Shape3.Style.Color = System.Drawing.Color.Silver
        '
        'TextBox106
        '
        Me.TextBox106.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.636659622192383R), Telerik.Reporting.Drawing.Unit.Cm(24.399999618530273R))
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.563342571258545R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox106.Style.Color = System.Drawing.Color.Navy
        Me.TextBox106.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox106.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox106.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox106.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox106.Value = "C.G.Aposentações"
        '
        'Shape4
        '
        Me.Shape4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(24.399999618530273R))
        Me.Shape4.Name = "Shape4"
        Me.Shape4.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0R)
        Me.Shape4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.Shape4.Style.Color = System.Drawing.Color.Silver
        '
        'TextBox107
        '
        Me.TextBox107.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.40000057220459R), Telerik.Reporting.Drawing.Unit.Cm(24.104801177978516R))
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1999988555908203R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox107.Style.Color = System.Drawing.Color.Navy
        Me.TextBox107.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox107.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox107.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox107.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox107.Value = "Número"
        '
        'TextBox108
        '
        Me.TextBox108.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.600199699401855R), Telerik.Reporting.Drawing.Unit.Cm(24.104900360107422R))
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.367010593414307R), Telerik.Reporting.Drawing.Unit.Cm(0.4999000132083893R))
        Me.TextBox108.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox108.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox108.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox108.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox108.Style.Color = System.Drawing.Color.Black
        Me.TextBox108.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox108.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtNumSegSocialOuADSE
        '
        Me.txtNumSegSocialOuADSE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.80081844329834R), Telerik.Reporting.Drawing.Unit.Cm(24.104900360107422R))
        Me.txtNumSegSocialOuADSE.Name = "txtNumSegSocialOuADSE"
        Me.txtNumSegSocialOuADSE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6995835304260254R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001192092896R))
        Me.txtNumSegSocialOuADSE.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.txtNumSegSocialOuADSE.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNumSegSocialOuADSE.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNumSegSocialOuADSE.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNumSegSocialOuADSE.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtNumSegSocialOuADSE.Style.Color = System.Drawing.Color.Black
        Me.txtNumSegSocialOuADSE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtNumSegSocialOuADSE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox63
        '
        Me.TextBox63.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.9999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(28.856548309326172R))
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6001996994018555R), Telerik.Reporting.Drawing.Unit.Cm(0.4999000132083893R))
        Me.TextBox63.Style.Color = System.Drawing.Color.Navy
        Me.TextBox63.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox63.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox63.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox63.Value = "Habilitações(*): "
        '
        'TextBox83
        '
        Me.TextBox83.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.9999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(29.434154510498047R))
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.082616090774536R), Telerik.Reporting.Drawing.Unit.Cm(0.4999000132083893R))
        Me.TextBox83.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox83.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox83.Value = "Sem Habilitações"
        '
        'TextBox84
        '
        Me.TextBox84.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.9999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(30.011754989624023R))
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.800618648529053R), Telerik.Reporting.Drawing.Unit.Cm(0.4999000132083893R))
        Me.TextBox84.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox84.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox84.Value = "1º Ciclo do Ensino Básico"
        '
        'TextBox85
        '
        Me.TextBox85.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0175836086273193R), Telerik.Reporting.Drawing.Unit.Cm(30.58935546875R))
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.7830352783203125R), Telerik.Reporting.Drawing.Unit.Cm(0.4999000132083893R))
        Me.TextBox85.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox85.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox85.Value = "2º Ciclo do Ensino Básico"
        '
        'TextBox86
        '
        Me.TextBox86.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.9999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(31.166955947875977R))
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.800618648529053R), Telerik.Reporting.Drawing.Unit.Cm(0.4999000132083893R))
        Me.TextBox86.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox86.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox86.Value = "3º Ciclo do Ensino Básico"
        '
        'TextBox87
        '
        Me.TextBox87.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.9999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(31.744556427001953R))
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.800618648529053R), Telerik.Reporting.Drawing.Unit.Cm(0.4999000132083893R))
        Me.TextBox87.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox87.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox87.Value = "Secundário"
        '
        'TextBox88
        '
        Me.TextBox88.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.9999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(32.32215881347656R))
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.800618648529053R), Telerik.Reporting.Drawing.Unit.Cm(0.4999000132083893R))
        Me.TextBox88.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox88.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox88.Value = "Pós-Graduação"
        '
        'TextBox89
        '
        Me.TextBox89.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0175836086273193R), Telerik.Reporting.Drawing.Unit.Cm(32.899757385253906R))
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.7830352783203125R), Telerik.Reporting.Drawing.Unit.Cm(0.4999000132083893R))
        Me.TextBox89.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox89.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox89.Value = "Bacharelato"
        '
        'TextBox98
        '
        Me.TextBox98.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0175836086273193R), Telerik.Reporting.Drawing.Unit.Cm(33.477359771728516R))
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.7830352783203125R), Telerik.Reporting.Drawing.Unit.Cm(0.4999000132083893R))
        Me.TextBox98.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox98.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox98.Value = "Licenciatura"
        '
        'TextBox99
        '
        Me.TextBox99.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0175836086273193R), Telerik.Reporting.Drawing.Unit.Cm(34.05495834350586R))
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.7830352783203125R), Telerik.Reporting.Drawing.Unit.Cm(0.4999000132083893R))
        Me.TextBox99.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox99.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox99.Value = "Mestrado"
        '
        'TextBox102
        '
        Me.TextBox102.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0175836086273193R), Telerik.Reporting.Drawing.Unit.Cm(34.63256072998047R))
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.065032482147217R), Telerik.Reporting.Drawing.Unit.Cm(0.4999000132083893R))
        Me.TextBox102.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox102.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox102.Value = "Doutoramento"
        '
        'TextBox109
        '
        Me.TextBox109.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0175836086273193R), Telerik.Reporting.Drawing.Unit.Cm(35.21015930175781R))
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.065032482147217R), Telerik.Reporting.Drawing.Unit.Cm(0.4999000132083893R))
        Me.TextBox109.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox109.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox109.Value = "Outra"
        '
        'TextBox110
        '
        Me.TextBox110.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.778749942779541R), Telerik.Reporting.Drawing.Unit.Cm(28.00198745727539R))
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0412497520446777R), Telerik.Reporting.Drawing.Unit.Cm(0.4999000132083893R))
        Me.TextBox110.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox110.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox110.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox110.Style.Color = System.Drawing.Color.Gray
        Me.TextBox110.Style.Font.Bold = True
        Me.TextBox110.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox110.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox110.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox110.Value = "PAI"
        '
        'TextBox111
        '
        Me.TextBox111.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.279998779296875R), Telerik.Reporting.Drawing.Unit.Cm(28.00198745727539R))
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0399999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox111.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox111.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox111.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox111.Style.Color = System.Drawing.Color.Gray
        Me.TextBox111.Style.Font.Bold = False
        Me.TextBox111.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox111.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox111.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox111.Value = "MÃE"
        '
        'TextBox112
        '
        Me.TextBox112.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.820602416992188R), Telerik.Reporting.Drawing.Unit.Cm(28.00198745727539R))
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0399999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox112.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox112.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox112.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox112.Style.Color = System.Drawing.Color.Gray
        Me.TextBox112.Style.Font.Bold = False
        Me.TextBox112.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox112.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox112.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox112.Value = "E. EDUC"
        '
        'Shape5
        '
        Me.Shape5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.09999942779541R), Telerik.Reporting.Drawing.Unit.Cm(29.434154510498047R))
        Me.Shape5.Name = "Shape5"
        Me.Shape5.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0R)
        Me.Shape5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.Shape5.Style.Color = System.Drawing.Color.Silver
        '
        'Shape6
        '
        Me.Shape6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.59999942779541R), Telerik.Reporting.Drawing.Unit.Cm(29.434154510498047R))
        Me.Shape6.Name = "Shape6"
        Me.Shape6.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0R)
        Me.Shape6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.Shape6.Style.Color = System.Drawing.Color.Silver
        '
        'Shape7
        '
        Me.Shape7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.14060401916504R), Telerik.Reporting.Drawing.Unit.Cm(29.434154510498047R))
        Me.Shape7.Name = "Shape7"
        Me.Shape7.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0R)
        Me.Shape7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.Shape7.Style.Color = System.Drawing.Color.Silver
        '
        'Shape8
        '
        Me.Shape8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.09999942779541R), Telerik.Reporting.Drawing.Unit.Cm(30.011754989624023R))
        Me.Shape8.Name = "Shape8"
        Me.Shape8.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0R)
        Me.Shape8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.Shape8.Style.Color = System.Drawing.Color.Silver
        '
        'Shape9
        '
        Me.Shape9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.59999942779541R), Telerik.Reporting.Drawing.Unit.Cm(30.011754989624023R))
        Me.Shape9.Name = "Shape9"
        Me.Shape9.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0R)
        Me.Shape9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.Shape9.Style.Color = System.Drawing.Color.Silver
        '
        'Shape10
        '
        Me.Shape10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.14060401916504R), Telerik.Reporting.Drawing.Unit.Cm(30.011754989624023R))
        Me.Shape10.Name = "Shape10"
        Me.Shape10.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0R)
        Me.Shape10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.Shape10.Style.Color = System.Drawing.Color.Silver
        '
        'Shape11
        '
        Me.Shape11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.09999942779541R), Telerik.Reporting.Drawing.Unit.Cm(30.58935546875R))
        Me.Shape11.Name = "Shape11"
        Me.Shape11.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0R)
        Me.Shape11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.Shape11.Style.Color = System.Drawing.Color.Silver
        '
        'Shape12
        '
        Me.Shape12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.59999942779541R), Telerik.Reporting.Drawing.Unit.Cm(30.58935546875R))
        Me.Shape12.Name = "Shape12"
        Me.Shape12.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0R)
        Me.Shape12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.Shape12.Style.Color = System.Drawing.Color.Silver
        '
        'Shape13
        '
        Me.Shape13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.14060401916504R), Telerik.Reporting.Drawing.Unit.Cm(30.58935546875R))
        Me.Shape13.Name = "Shape13"
        Me.Shape13.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0R)
        Me.Shape13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.Shape13.Style.Color = System.Drawing.Color.Silver
        '
        'Shape14
        '
        Me.Shape14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.09999942779541R), Telerik.Reporting.Drawing.Unit.Cm(32.32215881347656R))
        Me.Shape14.Name = "Shape14"
        Me.Shape14.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0R)
        Me.Shape14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.Shape14.Style.Color = System.Drawing.Color.Silver
        '
        'Shape15
        '
        Me.Shape15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.09999942779541R), Telerik.Reporting.Drawing.Unit.Cm(31.744556427001953R))
        Me.Shape15.Name = "Shape15"
        Me.Shape15.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0R)
        Me.Shape15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.Shape15.Style.Color = System.Drawing.Color.Silver
        '
        'Shape16
        '
        Me.Shape16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.09999942779541R), Telerik.Reporting.Drawing.Unit.Cm(31.166955947875977R))
        Me.Shape16.Name = "Shape16"
        Me.Shape16.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0R)
        Me.Shape16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.Shape16.Style.Color = System.Drawing.Color.Silver
        '
        'Shape17
        '
        Me.Shape17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.09999942779541R), Telerik.Reporting.Drawing.Unit.Cm(34.63256072998047R))
        Me.Shape17.Name = "Shape17"
        Me.Shape17.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0R)
        Me.Shape17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.Shape17.Style.Color = System.Drawing.Color.Silver
        '
        'Shape18
        '
        Me.Shape18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.09999942779541R), Telerik.Reporting.Drawing.Unit.Cm(35.21015930175781R))
        Me.Shape18.Name = "Shape18"
        Me.Shape18.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0R)
        Me.Shape18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.Shape18.Style.Color = System.Drawing.Color.Silver
        '
        'Shape20
        '
        Me.Shape20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.09999942779541R), Telerik.Reporting.Drawing.Unit.Cm(34.05495834350586R))
        Me.Shape20.Name = "Shape20"
        Me.Shape20.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0R)
        Me.Shape20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.Shape20.Style.Color = System.Drawing.Color.Silver
        '
        'Shape21
        '
        Me.Shape21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.09999942779541R), Telerik.Reporting.Drawing.Unit.Cm(33.477359771728516R))
        Me.Shape21.Name = "Shape21"
        Me.Shape21.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0R)
        Me.Shape21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.Shape21.Style.Color = System.Drawing.Color.Silver
        '
        'Shape22
        '
        Me.Shape22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.09999942779541R), Telerik.Reporting.Drawing.Unit.Cm(32.899757385253906R))
        Me.Shape22.Name = "Shape22"
        Me.Shape22.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0R)
        Me.Shape22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.Shape22.Style.Color = System.Drawing.Color.Silver
        '
        'Shape19
        '
        Me.Shape19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.59999942779541R), Telerik.Reporting.Drawing.Unit.Cm(32.899757385253906R))
        Me.Shape19.Name = "Shape19"
        Me.Shape19.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0R)
        Me.Shape19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.Shape19.Style.Color = System.Drawing.Color.Silver
        '
        'Shape23
        '
        Me.Shape23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.59999942779541R), Telerik.Reporting.Drawing.Unit.Cm(33.477359771728516R))
        Me.Shape23.Name = "Shape23"
        Me.Shape23.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0R)
        Me.Shape23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.Shape23.Style.Color = System.Drawing.Color.Silver
        '
        'Shape24
        '
        Me.Shape24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.59999942779541R), Telerik.Reporting.Drawing.Unit.Cm(34.05495834350586R))
        Me.Shape24.Name = "Shape24"
        Me.Shape24.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0R)
        Me.Shape24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.Shape24.Style.Color = System.Drawing.Color.Silver
        '
        'Shape25
        '
        Me.Shape25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.59999942779541R), Telerik.Reporting.Drawing.Unit.Cm(35.21015930175781R))
        Me.Shape25.Name = "Shape25"
        Me.Shape25.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0R)
        Me.Shape25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.Shape25.Style.Color = System.Drawing.Color.Silver
        '
        'Shape26
        '
        Me.Shape26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.59999942779541R), Telerik.Reporting.Drawing.Unit.Cm(34.63256072998047R))
        Me.Shape26.Name = "Shape26"
        Me.Shape26.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0R)
        Me.Shape26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.Shape26.Style.Color = System.Drawing.Color.Silver
        '
        'Shape27
        '
        Me.Shape27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.59999942779541R), Telerik.Reporting.Drawing.Unit.Cm(31.166955947875977R))
        Me.Shape27.Name = "Shape27"
        Me.Shape27.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0R)
        Me.Shape27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.Shape27.Style.Color = System.Drawing.Color.Silver
        '
        'Shape28
        '
        Me.Shape28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.59999942779541R), Telerik.Reporting.Drawing.Unit.Cm(31.744556427001953R))
        Me.Shape28.Name = "Shape28"
        Me.Shape28.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0R)
        Me.Shape28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.Shape28.Style.Color = System.Drawing.Color.Silver
        '
        'Shape29
        '
        Me.Shape29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.59999942779541R), Telerik.Reporting.Drawing.Unit.Cm(32.32215881347656R))
        Me.Shape29.Name = "Shape29"
        Me.Shape29.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0R)
        Me.Shape29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.Shape29.Style.Color = System.Drawing.Color.Silver
        '
        'Shape30
        '
        Me.Shape30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.14060401916504R), Telerik.Reporting.Drawing.Unit.Cm(32.32215881347656R))
        Me.Shape30.Name = "Shape30"
        Me.Shape30.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0R)
        Me.Shape30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.Shape30.Style.Color = System.Drawing.Color.Silver
        '
        'Shape31
        '
        Me.Shape31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.14060401916504R), Telerik.Reporting.Drawing.Unit.Cm(31.744556427001953R))
        Me.Shape31.Name = "Shape31"
        Me.Shape31.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0R)
        Me.Shape31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.Shape31.Style.Color = System.Drawing.Color.Silver
        '
        'Shape32
        '
        Me.Shape32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.14060401916504R), Telerik.Reporting.Drawing.Unit.Cm(31.166955947875977R))
        Me.Shape32.Name = "Shape32"
        Me.Shape32.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0R)
        Me.Shape32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.Shape32.Style.Color = System.Drawing.Color.Silver
        '
        'Shape33
        '
        Me.Shape33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.14060401916504R), Telerik.Reporting.Drawing.Unit.Cm(34.63256072998047R))
        Me.Shape33.Name = "Shape33"
        Me.Shape33.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0R)
        Me.Shape33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.Shape33.Style.Color = System.Drawing.Color.Silver
        '
        'Shape34
        '
        Me.Shape34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.14060401916504R), Telerik.Reporting.Drawing.Unit.Cm(35.21015930175781R))
        Me.Shape34.Name = "Shape34"
        Me.Shape34.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0R)
        Me.Shape34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.Shape34.Style.Color = System.Drawing.Color.Silver

    End Sub

End Class

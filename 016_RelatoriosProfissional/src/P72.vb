Imports System.ComponentModel
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports System.Drawing.Printing
Imports Telerik.Reporting.Processing
Imports MilaLia.Core
Imports MilaLia.Reporting

Partial Public Class P72
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart4()
        Dim styleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        '
        'txtNomeMae
        '
        Me.txtNomeMae.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNomeMae.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNomeMae.Style.Font.Name = "Tahoma"
        Me.txtNomeMae.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNomeMae.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeMae.Value = ""
        '
        'Panel11
        '
        Me.Panel11.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox77, Me.txtParentescoEENomeEE, Me.TextBox81, Me.txtNaturalidadeEE, Me.txtNacionalidaeEE, Me.TextBox84, Me.TextBox85, Me.txtContactoEE, Me.txtFormacaoAcademicaEE, Me.TextBox88, Me.TextBox89, Me.txtProfissaoEE, Me.txtSituacaoEMpregoEE, Me.TextBox92, Me.TextBox93, Me.TextBox94, Me.TextBox95, Me.txtEmailEE, Me.txtMoradaEE, Me.txtCodPostalEE})
        Me.Panel11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.0999994277954102R), Telerik.Reporting.Drawing.Unit.Cm(17.703111648559571R))
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.899999618530273R), Telerik.Reporting.Drawing.Unit.Cm(5.7270889282226562R))
        Me.Panel11.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Panel11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        '
        'TextBox77
        '
        Me.TextBox77.Angle = 270.0R
        Me.TextBox77.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(5.7270874977111816R))
        Me.TextBox77.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox77.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox77.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox77.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox77.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox77.Style.Color = System.Drawing.Color.Navy
        Me.TextBox77.Style.Font.Bold = True
        Me.TextBox77.Style.Font.Name = "Arial"
        Me.TextBox77.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox77.Style.LineColor = System.Drawing.Color.Black
        Me.TextBox77.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox77.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox77.Value = "Encarregado" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Educação"
        '
        'txtParentescoEENomeEE
        '
        Me.txtParentescoEENomeEE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.99918395280838013R), Telerik.Reporting.Drawing.Unit.Cm(0.24167290329933167R))
        Me.txtParentescoEENomeEE.Name = "txtParentescoEENomeEE"
        Me.txtParentescoEENomeEE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.702908515930176R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtParentescoEENomeEE.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtParentescoEENomeEE.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtParentescoEENomeEE.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtParentescoEENomeEE.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtParentescoEENomeEE.Style.Color = System.Drawing.Color.Navy
        Me.txtParentescoEENomeEE.Style.Font.Bold = True
        Me.txtParentescoEENomeEE.Style.Font.Name = "Tahoma"
        Me.txtParentescoEENomeEE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtParentescoEENomeEE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtParentescoEENomeEE.Value = ""
        '
        'TextBox81
        '
        Me.TextBox81.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.99918395280838013R), Telerik.Reporting.Drawing.Unit.Cm(0.96790117025375366R))
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0004162788391113R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox81.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox81.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox81.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox81.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox81.Style.Color = System.Drawing.Color.Navy
        Me.TextBox81.Style.Font.Name = "Tahoma"
        Me.TextBox81.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox81.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox81.Value = "Naturalidade: "
        '
        'txtNaturalidadeEE
        '
        Me.txtNaturalidadeEE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.0100171566009521R), Telerik.Reporting.Drawing.Unit.Cm(0.96790117025375366R))
        Me.txtNaturalidadeEE.Name = "txtNaturalidadeEE"
        Me.txtNaturalidadeEE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.702292442321777R), Telerik.Reporting.Drawing.Unit.Cm(0.500000536441803R))
        Me.txtNaturalidadeEE.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNaturalidadeEE.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNaturalidadeEE.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNaturalidadeEE.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNaturalidadeEE.Style.Font.Name = "Tahoma"
        Me.txtNaturalidadeEE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNaturalidadeEE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNaturalidadeEE.Value = ""
        '
        'txtNacionalidaeEE
        '
        Me.txtNacionalidaeEE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.0100171566009521R), Telerik.Reporting.Drawing.Unit.Cm(1.4970678091049194R))
        Me.txtNacionalidaeEE.Name = "txtNacionalidaeEE"
        Me.txtNacionalidaeEE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.702292442321777R), Telerik.Reporting.Drawing.Unit.Cm(0.500000536441803R))
        Me.txtNacionalidaeEE.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNacionalidaeEE.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNacionalidaeEE.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNacionalidaeEE.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNacionalidaeEE.Style.Font.Name = "Tahoma"
        Me.txtNacionalidaeEE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNacionalidaeEE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNacionalidaeEE.Value = ""
        '
        'TextBox84
        '
        Me.TextBox84.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.99918395280838013R), Telerik.Reporting.Drawing.Unit.Cm(1.4970678091049194R))
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0004162788391113R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox84.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox84.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox84.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox84.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox84.Style.Color = System.Drawing.Color.Navy
        Me.TextBox84.Style.Font.Name = "Tahoma"
        Me.TextBox84.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox84.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox84.Value = "Nacionalidade: "
        '
        'TextBox85
        '
        Me.TextBox85.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.99918395280838013R), Telerik.Reporting.Drawing.Unit.Cm(1.9997761249542236R))
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4020915031433105R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox85.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox85.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox85.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox85.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox85.Style.Color = System.Drawing.Color.Navy
        Me.TextBox85.Style.Font.Name = "Tahoma"
        Me.TextBox85.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox85.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox85.Value = "Contacto: "
        '
        'txtContactoEE
        '
        Me.txtContactoEE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.4014756679534912R), Telerik.Reporting.Drawing.Unit.Cm(1.9997761249542236R))
        Me.txtContactoEE.Name = "txtContactoEE"
        Me.txtContactoEE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.3006162643432617R), Telerik.Reporting.Drawing.Unit.Cm(0.500000536441803R))
        Me.txtContactoEE.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtContactoEE.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtContactoEE.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtContactoEE.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtContactoEE.Style.Font.Name = "Tahoma"
        Me.txtContactoEE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtContactoEE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtContactoEE.Value = ""
        '
        'txtFormacaoAcademicaEE
        '
        Me.txtFormacaoAcademicaEE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.9096004962921143R), Telerik.Reporting.Drawing.Unit.Cm(4.04541015625R))
        Me.txtFormacaoAcademicaEE.Name = "txtFormacaoAcademicaEE"
        Me.txtFormacaoAcademicaEE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.8020915985107422R), Telerik.Reporting.Drawing.Unit.Cm(0.500000536441803R))
        Me.txtFormacaoAcademicaEE.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFormacaoAcademicaEE.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFormacaoAcademicaEE.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFormacaoAcademicaEE.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFormacaoAcademicaEE.Style.Font.Name = "Tahoma"
        Me.txtFormacaoAcademicaEE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFormacaoAcademicaEE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFormacaoAcademicaEE.Value = ""
        '
        'TextBox88
        '
        Me.TextBox88.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.99918395280838013R), Telerik.Reporting.Drawing.Unit.Cm(4.04541015625R))
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9006166458129883R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox88.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox88.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox88.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox88.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox88.Style.Color = System.Drawing.Color.Navy
        Me.TextBox88.Style.Font.Name = "Tahoma"
        Me.TextBox88.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox88.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox88.Value = "Formação Académica:"
        '
        'TextBox89
        '
        Me.TextBox89.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.99918395280838013R), Telerik.Reporting.Drawing.Unit.Cm(4.548118591308594R))
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox89.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox89.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox89.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox89.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox89.Style.Color = System.Drawing.Color.Navy
        Me.TextBox89.Style.Font.Name = "Tahoma"
        Me.TextBox89.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox89.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox89.Value = "Profissão:"
        '
        'txtProfissaoEE
        '
        Me.txtProfissaoEE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.4014756679534912R), Telerik.Reporting.Drawing.Unit.Cm(4.548118591308594R))
        Me.txtProfissaoEE.Name = "txtProfissaoEE"
        Me.txtProfissaoEE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.3006172180175781R), Telerik.Reporting.Drawing.Unit.Cm(0.500000536441803R))
        Me.txtProfissaoEE.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtProfissaoEE.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtProfissaoEE.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtProfissaoEE.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtProfissaoEE.Style.Font.Name = "Tahoma"
        Me.txtProfissaoEE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtProfissaoEE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtProfissaoEE.Value = ""
        '
        'txtSituacaoEMpregoEE
        '
        Me.txtSituacaoEMpregoEE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.9096004962921143R), Telerik.Reporting.Drawing.Unit.Cm(5.0508270263671875R))
        Me.txtSituacaoEMpregoEE.Name = "txtSituacaoEMpregoEE"
        Me.txtSituacaoEMpregoEE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.8020901679992676R), Telerik.Reporting.Drawing.Unit.Cm(0.500000536441803R))
        Me.txtSituacaoEMpregoEE.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtSituacaoEMpregoEE.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSituacaoEMpregoEE.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSituacaoEMpregoEE.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSituacaoEMpregoEE.Style.Font.Name = "Tahoma"
        Me.txtSituacaoEMpregoEE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtSituacaoEMpregoEE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtSituacaoEMpregoEE.Value = ""
        '
        'TextBox92
        '
        Me.TextBox92.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.99918395280838013R), Telerik.Reporting.Drawing.Unit.Cm(5.0508270263671875R))
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9006166458129883R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox92.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox92.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox92.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox92.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox92.Style.Color = System.Drawing.Color.Navy
        Me.TextBox92.Style.Font.Name = "Tahoma"
        Me.TextBox92.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox92.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox92.Value = "Situação no Emprego: "
        '
        'TextBox93
        '
        Me.TextBox93.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.99918395280838013R), Telerik.Reporting.Drawing.Unit.Cm(2.499976634979248R))
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4020915031433105R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox93.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox93.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox93.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox93.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox93.Style.Color = System.Drawing.Color.Navy
        Me.TextBox93.Style.Font.Name = "Tahoma"
        Me.TextBox93.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox93.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox93.Value = "Email:"
        '
        'TextBox94
        '
        Me.TextBox94.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.99918395280838013R), Telerik.Reporting.Drawing.Unit.Cm(3.0001769065856934R))
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4020915031433105R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox94.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox94.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox94.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox94.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox94.Style.Color = System.Drawing.Color.Navy
        Me.TextBox94.Style.Font.Name = "Tahoma"
        Me.TextBox94.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox94.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox94.Value = "Morada:"
        '
        'TextBox95
        '
        Me.TextBox95.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.99918395280838013R), Telerik.Reporting.Drawing.Unit.Cm(3.500375747680664R))
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8006168603897095R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox95.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox95.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox95.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox95.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox95.Style.Color = System.Drawing.Color.Navy
        Me.TextBox95.Style.Font.Name = "Tahoma"
        Me.TextBox95.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox95.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox95.Value = "Cód. Postal: "
        '
        'txtEmailEE
        '
        Me.txtEmailEE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.4014756679534912R), Telerik.Reporting.Drawing.Unit.Cm(2.499976634979248R))
        Me.txtEmailEE.Name = "txtEmailEE"
        Me.txtEmailEE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.29852294921875R), Telerik.Reporting.Drawing.Unit.Cm(0.500000536441803R))
        Me.txtEmailEE.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtEmailEE.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtEmailEE.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtEmailEE.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtEmailEE.Style.Font.Name = "Tahoma"
        Me.txtEmailEE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtEmailEE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEmailEE.Value = ""
        '
        'txtMoradaEE
        '
        Me.txtMoradaEE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.4137866497039795R), Telerik.Reporting.Drawing.Unit.Cm(3.0001769065856934R))
        Me.txtMoradaEE.Name = "txtMoradaEE"
        Me.txtMoradaEE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.2862129211425781R), Telerik.Reporting.Drawing.Unit.Cm(0.500000536441803R))
        Me.txtMoradaEE.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMoradaEE.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMoradaEE.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMoradaEE.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMoradaEE.Style.Font.Name = "Tahoma"
        Me.txtMoradaEE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtMoradaEE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMoradaEE.Value = ""
        '
        'txtCodPostalEE
        '
        Me.txtCodPostalEE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.8000009059906006R), Telerik.Reporting.Drawing.Unit.Cm(3.5003724098205566R))
        Me.txtCodPostalEE.Name = "txtCodPostalEE"
        Me.txtCodPostalEE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.899998664855957R), Telerik.Reporting.Drawing.Unit.Cm(0.500000536441803R))
        Me.txtCodPostalEE.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtCodPostalEE.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCodPostalEE.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCodPostalEE.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCodPostalEE.Style.Font.Name = "Tahoma"
        Me.txtCodPostalEE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtCodPostalEE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCodPostalEE.Value = ""
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(2.799999952316284R))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        Me.PictureBox1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.PictureBox1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.7000004053115845R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox99, Me.TextBox100, Me.TextBox101, Me.pbLogoRodape, Me.txtEscolaLicenciada, Me.txtEmpresa, Me.txtNomeMod})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.pageFooterSection1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'TextBox99
        '
        Me.TextBox99.Format = "{0:t}"
        Me.TextBox99.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.799999237060547R), Telerik.Reporting.Drawing.Unit.Cm(0.75938194990158081R))
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1811451911926269R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox99.Style.Font.Name = "Tahoma"
        Me.TextBox99.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox99.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox99.Value = "= Now()"
        '
        'TextBox100
        '
        Me.TextBox100.Format = "{0:d}"
        Me.TextBox100.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.799999237060547R), Telerik.Reporting.Drawing.Unit.Cm(0.20375694334506989R))
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1811466217041016R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox100.Style.Font.Name = "Tahoma"
        Me.TextBox100.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox100.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox100.Value = "= Now()"
        '
        'TextBox101
        '
        Me.TextBox101.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.400001525878906R), Telerik.Reporting.Drawing.Unit.Cm(0.20375801622867584R))
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3997993469238281R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox101.Style.Font.Name = "Tahoma"
        Me.TextBox101.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox101.Value = "Impresso em:"
        '
        'pbLogoRodape
        '
        Me.pbLogoRodape.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.6999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.20375694334506989R))
        Me.pbLogoRodape.Name = "pbLogoRodape"
        Me.pbLogoRodape.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.3000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.94999998807907104R))
        Me.pbLogoRodape.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'txtEscolaLicenciada
        '
        Me.txtEscolaLicenciada.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R), Telerik.Reporting.Drawing.Unit.Cm(1.156256914138794R))
        Me.txtEscolaLicenciada.Name = "txtEscolaLicenciada"
        Me.txtEscolaLicenciada.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.5999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtEscolaLicenciada.Style.Font.Name = "Tahoma"
        Me.txtEscolaLicenciada.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtEscolaLicenciada.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEscolaLicenciada.Value = ""
        '
        'txtEmpresa
        '
        Me.txtEmpresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R), Telerik.Reporting.Drawing.Unit.Cm(0.65354859828948975R))
        Me.txtEmpresa.Name = "txtEmpresa"
        Me.txtEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.5999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtEmpresa.Style.Font.Name = "Tahoma"
        Me.txtEmpresa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtEmpresa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEmpresa.Value = ""
        '
        'txtNomeMod
        '
        Me.txtNomeMod.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R), Telerik.Reporting.Drawing.Unit.Cm(0.20375694334506989R))
        Me.txtNomeMod.Name = "txtNomeMod"
        Me.txtNomeMod.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.5998997688293457R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtNomeMod.Style.Font.Name = "Tahoma"
        Me.txtNomeMod.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeMod.Value = ""
        '
        'P72
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "P72"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        styleRule2.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule2.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule2})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class

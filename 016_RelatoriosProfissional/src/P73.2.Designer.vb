Partial Class P73
    Inherits Telerik.Reporting.Report

    'REMARK: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart2()
        '
        'TextBox87
        '
        Me.TextBox87.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9599999785423279R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997019767761R))
        Me.TextBox87.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox87.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox87.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox87.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox87.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox87.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox87.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox87.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox87.Value = "=PreencheVazioSeZero(Sum(Fields.H2))"
        '
        'TextBox88
        '
        Me.TextBox88.CanGrow = False
        Me.TextBox88.Format = "{0:N2}"
        Me.TextBox88.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.0204010009765625R), Telerik.Reporting.Drawing.Unit.Cm(0.2961180508136749R))
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9599999785423279R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997019767761R))
        Me.TextBox88.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox88.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox88.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox88.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox88.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox88.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox88.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox88.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox88.Value = "=PreencheVazioSeZero(Sum(Fields.H1))"
        '
        'TextBox89
        '
        Me.TextBox89.CanGrow = False
        Me.TextBox89.Format = "{0:N2}"
        Me.TextBox89.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.36020040512085R), Telerik.Reporting.Drawing.Unit.Cm(0.2961180508136749R))
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6600000262260437R), Telerik.Reporting.Drawing.Unit.Cm(0.4996016323566437R))
        Me.TextBox89.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox89.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox89.Style.Color = System.Drawing.Color.Green
        Me.TextBox89.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox89.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox89.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox89.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox89.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox89.Value = "= PreencheVazioSeZeroSemCasasDecimais(Sum(Fields.T1))"
        '
        'TextBox90
        '
        Me.TextBox90.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.2949238419532776R))
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.360000133514404R), Telerik.Reporting.Drawing.Unit.Cm(0.4996008276939392R))
        Me.TextBox90.Style.Color = System.Drawing.Color.Gray
        Me.TextBox90.Style.Font.Bold = True
        Me.TextBox90.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox90.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox90.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox90.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox90.Value = "Totais"
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(1.3002992868423462R)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel1})
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.groupHeaderSection.PrintOnEveryPage = True
        '
        'Panel1
        '
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2, Me.txtStbr, Me.TextBox4, Me.TextBox5, Me.txtOut, Me.TextBox7, Me.TextBox6, Me.TextBox9, Me.TextBox10, Me.txtNov, Me.TextBox3, Me.TextBox8, Me.txtDez, Me.TextBox11, Me.TextBox12, Me.txtJan, Me.TextBox13, Me.TextBox14, Me.txtFev, Me.TextBox15, Me.TextBox16, Me.txtMar, Me.txtAbr, Me.TextBox18, Me.TextBox17, Me.TextBox19, Me.TextBox20, Me.txtMai, Me.TextBox21, Me.TextBox22, Me.txtJun, Me.TextBox23, Me.TextBox24, Me.txtJul, Me.TextBox25, Me.TextBox26, Me.txtAgo, Me.TextBox27, Me.TextBox28, Me.TextBox29, Me.TextBox30, Me.TextBox31, Me.TextBox32})
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.299999862909317R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.699798583984375R), Telerik.Reporting.Drawing.Unit.Cm(1.0002994537353516R))
        Me.Panel1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Panel1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.360000133514404R), Telerik.Reporting.Drawing.Unit.Cm(0.9997996091842651R))
        Me.TextBox2.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox2.Style.Color = System.Drawing.Color.Navy
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "NOME"
        '
        'txtStbr
        '
        Me.txtStbr.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.36020040512085R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtStbr.Name = "txtStbr"
        Me.txtStbr.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.620200514793396R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997019767761R))
        Me.txtStbr.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtStbr.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtStbr.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtStbr.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtStbr.Style.Color = System.Drawing.Color.Navy
        Me.txtStbr.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtStbr.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtStbr.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtStbr.Value = ""
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.36020040512085R), Telerik.Reporting.Drawing.Unit.Cm(0.5001996159553528R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6600000262260437R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997019767761R))
        Me.TextBox4.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox4.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox4.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox4.Style.Color = System.Drawing.Color.Green
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "T"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.0204010009765625R), Telerik.Reporting.Drawing.Unit.Cm(0.5002003908157349R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9599999785423279R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997019767761R))
        Me.TextBox5.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox5.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox5.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "H"
        '
        'txtOut
        '
        Me.txtOut.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.9806013107299805R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtOut.Name = "txtOut"
        Me.txtOut.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.620200514793396R), Telerik.Reporting.Drawing.Unit.Cm(0.4997003972530365R))
        Me.txtOut.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtOut.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtOut.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtOut.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtOut.Style.Color = System.Drawing.Color.Navy
        Me.txtOut.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtOut.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtOut.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtOut.Value = ""
        '
        'TextBox7
        '
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.9806013107299805R), Telerik.Reporting.Drawing.Unit.Cm(0.5002003908157349R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6600000262260437R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997019767761R))
        Me.TextBox7.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox7.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox7.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox7.Style.Color = System.Drawing.Color.Green
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.Value = "T"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.640802383422852R), Telerik.Reporting.Drawing.Unit.Cm(0.49990084767341614R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9599999785423279R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997019767761R))
        Me.TextBox6.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox6.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox6.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "H"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.26120376586914R), Telerik.Reporting.Drawing.Unit.Cm(0.5002003908157349R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9599999785423279R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997019767761R))
        Me.TextBox9.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox9.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox9.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.Value = "H"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.601003170013428R), Telerik.Reporting.Drawing.Unit.Cm(0.5002003908157349R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6600000262260437R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997019767761R))
        Me.TextBox10.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox10.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox10.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox10.Style.Color = System.Drawing.Color.Green
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.Value = "T"
        '
        'txtNov
        '
        Me.txtNov.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.601003170013428R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtNov.Name = "txtNov"
        Me.txtNov.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.620200514793396R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997019767761R))
        Me.txtNov.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtNov.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtNov.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNov.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNov.Style.Color = System.Drawing.Color.Navy
        Me.txtNov.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNov.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNov.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNov.Value = ""
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.881604194641113R), Telerik.Reporting.Drawing.Unit.Cm(0.49990084767341614R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9599999785423279R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997019767761R))
        Me.TextBox3.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox3.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox3.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox3.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox3.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "H"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.221404075622559R), Telerik.Reporting.Drawing.Unit.Cm(0.5002996921539307R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6600000262260437R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997019767761R))
        Me.TextBox8.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox8.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox8.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox8.Style.Color = System.Drawing.Color.Green
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.Value = "T"
        '
        'txtDez
        '
        Me.txtDez.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.221404075622559R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.txtDez.Name = "txtDez"
        Me.txtDez.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.620200514793396R), Telerik.Reporting.Drawing.Unit.Cm(0.49960029125213623R))
        Me.txtDez.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtDez.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtDez.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDez.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDez.Style.Color = System.Drawing.Color.Navy
        Me.txtDez.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDez.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDez.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDez.Value = ""
        '
        'TextBox11
        '
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.502005577087402R), Telerik.Reporting.Drawing.Unit.Cm(0.49990084767341614R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9599999785423279R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997019767761R))
        Me.TextBox11.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox11.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox11.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.Value = "H"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.841804504394531R), Telerik.Reporting.Drawing.Unit.Cm(0.5002996921539307R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6600000262260437R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997019767761R))
        Me.TextBox12.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox12.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox12.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox12.Style.Color = System.Drawing.Color.Green
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.Value = "T"
        '
        'txtJan
        '
        Me.txtJan.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.841804504394531R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtJan.Name = "txtJan"
        Me.txtJan.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.620200514793396R), Telerik.Reporting.Drawing.Unit.Cm(0.4997003972530365R))
        Me.txtJan.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtJan.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtJan.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtJan.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtJan.Style.Color = System.Drawing.Color.Navy
        Me.txtJan.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtJan.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtJan.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtJan.Value = ""
        '
        'TextBox13
        '
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.122406005859375R), Telerik.Reporting.Drawing.Unit.Cm(0.49990084767341614R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9599999785423279R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997019767761R))
        Me.TextBox13.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox13.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox13.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.Value = "H"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.46220588684082R), Telerik.Reporting.Drawing.Unit.Cm(0.5002996921539307R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6600000262260437R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997019767761R))
        Me.TextBox14.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox14.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox14.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox14.Style.Color = System.Drawing.Color.Green
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.Value = "T"
        '
        'txtFev
        '
        Me.txtFev.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.46220588684082R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtFev.Name = "txtFev"
        Me.txtFev.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.620200514793396R), Telerik.Reporting.Drawing.Unit.Cm(0.4997003972530365R))
        Me.txtFev.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtFev.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtFev.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtFev.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtFev.Style.Color = System.Drawing.Color.Navy
        Me.txtFev.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFev.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFev.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFev.Value = ""
        '
        'TextBox15
        '
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.742806434631348R), Telerik.Reporting.Drawing.Unit.Cm(0.5002996921539307R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9599999785423279R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997019767761R))
        Me.TextBox15.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox15.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox15.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.Value = "H"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.082605361938477R), Telerik.Reporting.Drawing.Unit.Cm(0.5002996921539307R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6600000262260437R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997019767761R))
        Me.TextBox16.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox16.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox16.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox16.Style.Color = System.Drawing.Color.Green
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.Value = "T"
        '
        'txtMar
        '
        Me.txtMar.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.082605361938477R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.txtMar.Name = "txtMar"
        Me.txtMar.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.620200514793396R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997019767761R))
        Me.txtMar.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtMar.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtMar.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMar.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMar.Style.Color = System.Drawing.Color.Navy
        Me.txtMar.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtMar.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMar.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMar.Value = ""
        '
        'txtAbr
        '
        Me.txtAbr.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.70300579071045R), Telerik.Reporting.Drawing.Unit.Cm(0.00010052680590888485R))
        Me.txtAbr.Name = "txtAbr"
        Me.txtAbr.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.620200514793396R), Telerik.Reporting.Drawing.Unit.Cm(0.49959975481033325R))
        Me.txtAbr.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtAbr.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAbr.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbr.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbr.Style.Color = System.Drawing.Color.Navy
        Me.txtAbr.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAbr.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbr.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbr.Value = ""
        '
        'TextBox18
        '
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.70300579071045R), Telerik.Reporting.Drawing.Unit.Cm(0.5003005266189575R))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6600000262260437R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997019767761R))
        Me.TextBox18.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox18.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox18.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox18.Style.Color = System.Drawing.Color.Green
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.Value = "T"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.36320686340332R), Telerik.Reporting.Drawing.Unit.Cm(0.49990084767341614R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9599999785423279R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997019767761R))
        Me.TextBox17.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox17.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox17.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.Value = "H"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.983606338500977R), Telerik.Reporting.Drawing.Unit.Cm(0.5003005266189575R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9599999785423279R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997019767761R))
        Me.TextBox19.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox19.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox19.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.Value = "H"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.323406219482422R), Telerik.Reporting.Drawing.Unit.Cm(0.5003005266189575R))
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6600000262260437R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997019767761R))
        Me.TextBox20.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox20.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox20.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox20.Style.Color = System.Drawing.Color.Green
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox20.Value = "T"
        '
        'txtMai
        '
        Me.txtMai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.323406219482422R), Telerik.Reporting.Drawing.Unit.Cm(0.00010093052696902305R))
        Me.txtMai.Name = "txtMai"
        Me.txtMai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.620200514793396R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997019767761R))
        Me.txtMai.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtMai.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtMai.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMai.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMai.Style.Color = System.Drawing.Color.Navy
        Me.txtMai.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtMai.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMai.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMai.Value = ""
        '
        'TextBox21
        '
        Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.604005813598633R), Telerik.Reporting.Drawing.Unit.Cm(0.5003005266189575R))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9599999785423279R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997019767761R))
        Me.TextBox21.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox21.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox21.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox21.Value = "H"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.943805694580078R), Telerik.Reporting.Drawing.Unit.Cm(0.5003005266189575R))
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6600000262260437R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997019767761R))
        Me.TextBox22.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox22.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox22.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox22.Style.Color = System.Drawing.Color.Green
        Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox22.Value = "T"
        '
        'txtJun
        '
        Me.txtJun.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.943805694580078R), Telerik.Reporting.Drawing.Unit.Cm(0.00010093052696902305R))
        Me.txtJun.Name = "txtJun"
        Me.txtJun.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.620200514793396R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997019767761R))
        Me.txtJun.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtJun.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtJun.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtJun.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtJun.Style.Color = System.Drawing.Color.Navy
        Me.txtJun.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtJun.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtJun.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtJun.Value = ""
        '
        'TextBox23
        '
        Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.224407196044922R), Telerik.Reporting.Drawing.Unit.Cm(0.5003005266189575R))
        Me.TextBox23.Name = "TextBox23"
    End Sub

End Class

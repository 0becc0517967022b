Partial Public Class P103
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Required method for telerik Reporting designer support - 
    ''' do not change the using contents of this method with the code editor.
    ''' </summary>
    Private Sub InitializeComponentPart2()

        Dim formattingRule17 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule20 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule23 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule26 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule29 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule32 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule35 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule38 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule41 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        '
        'P103.TextBox29 
        '
        formattingRule17.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule17.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox29.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule17})
        Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.011240005493164R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6800000071525574R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox29.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox29.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox29.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox29.Value = "= Fields.T_Mes9"
        '
        'P103.TextBox30 
        '
        formattingRule20.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule20.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox30.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule20})
        Me.TextBox30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.115625381469727R), Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331R))
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6999988555908203R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox30.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox30.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox30.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox30.Value = "= Fields.H_Mes10"
        '
        'P103.TextBox31 
        '
        formattingRule23.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule23.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox31.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule23})
        Me.TextBox31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.415624618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331R))
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6800000071525574R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox31.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox31.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox31.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox31.Value = "= Fields.T_Mes10"
        '
        'P103.TextBox32 
        '
        formattingRule26.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule26.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox32.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule26})
        Me.TextBox32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.51791763305664R), Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331R))
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6999988555908203R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox32.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox32.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox32.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox32.Value = "= Fields.H_Mes11"
        '
        'P103.TextBox33 
        '
        formattingRule29.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule29.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox33.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule29})
        Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.817916870117188R), Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331R))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6800000071525574R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox33.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox33.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox33.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox33.Value = "= Fields.T_Mes11"
        '
        'P103.TextBox80 
        '
        formattingRule32.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule32.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox80.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule32})
        Me.TextBox80.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(26.920406341552734R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7759546041488647R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox80.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox80.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox80.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox80.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox80.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox80.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox80.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox80.Value = "= Fields.H_Total"
        '
        'P103.TextBox34 
        '
        formattingRule35.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule35.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox34.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule35})
        Me.TextBox34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(26.220407485961914R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6800000071525574R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox34.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox34.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox34.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox34.Value = "= Fields.T_Total"
        '
        'P103.TextBox15 
        '
        formattingRule38.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule38.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox15.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule38})
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.21166706085205R), Telerik.Reporting.Drawing.Unit.Cm(0.000962473510298878R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6800000071525574R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox15.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox15.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.Value = "= Fields.T_Mes2"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.8000006675720215R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtEscolaLicenciada, Me.txtEmpresa, Me.txtNomeMod, Me.pbLogoRodape, Me.TextBox1, Me.TextBox38, Me.TextBox39})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        '
        'txtEscolaLicenciada
        '
        Me.txtEscolaLicenciada.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        formattingRule41.Filters.Add(New Telerik.Reporting.Filter("=Fields.MostraLicenciamento", Telerik.Reporting.FilterOperator.Equal, "FALSE"))
        formattingRule41.Style.Visible = False
        Me.txtEscolaLicenciada.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule41})
        Me.txtEscolaLicenciada.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.0525003671646118R))
        Me.txtEscolaLicenciada.Name = "txtEscolaLicenciada"
        Me.txtEscolaLicenciada.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(64.000022888183594R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtEscolaLicenciada.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtEscolaLicenciada.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtEscolaLicenciada.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtEscolaLicenciada.Style.Color = System.Drawing.Color.Black
        Me.txtEscolaLicenciada.Style.Font.Bold = False
        Me.txtEscolaLicenciada.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtEscolaLicenciada.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtEscolaLicenciada.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtEscolaLicenciada.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEscolaLicenciada.Value = ""
        '
        'txtEmpresa
        '
        Me.txtEmpresa.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.txtEmpresa.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule41})
        Me.txtEmpresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.5762503147125244R))
        Me.txtEmpresa.Name = "txtEmpresa"
        Me.txtEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(52.000019073486328R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtEmpresa.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtEmpresa.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtEmpresa.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtEmpresa.Style.Color = System.Drawing.Color.Black
        Me.txtEmpresa.Style.Font.Bold = False
        Me.txtEmpresa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtEmpresa.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtEmpresa.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtEmpresa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEmpresa.Value = ""
        '
        'txtNomeMod
        '
        Me.txtNomeMod.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.txtNomeMod.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.10000035166740417R))
        Me.txtNomeMod.Name = "txtNomeMod"
        Me.txtNomeMod.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(33.000003814697266R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtNomeMod.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNomeMod.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNomeMod.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtNomeMod.Style.Color = System.Drawing.Color.Black
        Me.txtNomeMod.Style.Font.Bold = False
        Me.txtNomeMod.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNomeMod.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtNomeMod.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNomeMod.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeMod.Value = ""
        '
        'P103.pbLogoRodape 
        '
        Me.pbLogoRodape.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.401873588562012R), Telerik.Reporting.Drawing.Unit.Cm(0.10000035166740417R))
        Me.pbLogoRodape.Name = "pbLogoRodape"
        Me.pbLogoRodape.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(1.3523004055023193R))
        Me.pbLogoRodape.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'P103.TextBox1 
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.5R), Telerik.Reporting.Drawing.Unit.Cm(0.18520833551883698R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.123857021331787R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox1.Style.Font.Name = "Tahoma"
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "Impresso em:"
        '
        'P103.TextBox38 
        '
        Me.TextBox38.Format = "{0:d}"
        Me.TextBox38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.696043014526367R), Telerik.Reporting.Drawing.Unit.Cm(0.18520833551883698R))
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9870918989181519R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox38.Style.Font.Name = "Tahoma"
        Me.TextBox38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox38.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox38.Value = "= Now()"
        '
        'P103.TextBox39 
        '
        Me.TextBox39.Format = "{0:t}"
        Me.TextBox39.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.696043014526367R), Telerik.Reporting.Drawing.Unit.Cm(0.6614583134651184R))
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9870918989181519R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox39.Style.Font.Name = "Tahoma"
        Me.TextBox39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox39.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox39.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox39.Value = "= Now()"
        '
        'TextBox81 
        '
        Me.TextBox81.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.2664727568626404R))
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8104239702224731R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox81.Style.Color = System.Drawing.Color.Gray
        Me.TextBox81.Style.Font.Bold = True
        Me.TextBox81.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox81.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox81.Value = "Totais"
        '
        'txt_T_Mes1T
        '
        Me.txt_T_Mes1T.CanGrow = False
        Me.txt_T_Mes1T.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.810625076293945R), Telerik.Reporting.Drawing.Unit.Cm(0.2664719521999359R))
        Me.txt_T_Mes1T.Name = "txt_T_Mes1T"
        Me.txt_T_Mes1T.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6841748952865601R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txt_T_Mes1T.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txt_T_Mes1T.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_T_Mes1T.Style.Color = System.Drawing.Color.Black
        Me.txt_T_Mes1T.Style.Font.Bold = False
        Me.txt_T_Mes1T.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txt_T_Mes1T.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txt_T_Mes1T.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txt_T_Mes1T.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_T_Mes1T.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_T_Mes1T.Value = ""
        '
        'txt_T_Mes1H
        '
        Me.txt_T_Mes1H.CanGrow = False
        Me.txt_T_Mes1H.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.494999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.2664719521999359R))
        Me.txt_T_Mes1H.Name = "txt_T_Mes1H"
        Me.txt_T_Mes1H.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txt_T_Mes1H.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txt_T_Mes1H.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_T_Mes1H.Style.Color = System.Drawing.Color.Black
        Me.txt_T_Mes1H.Style.Font.Bold = False
        Me.txt_T_Mes1H.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txt_T_Mes1H.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txt_T_Mes1H.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txt_T_Mes1H.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_T_Mes1H.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_T_Mes1H.Value = ""
        '
        'txt_T_Mes2T
        '
        Me.txt_T_Mes2T.CanGrow = False
        Me.txt_T_Mes2T.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.197291374206543R), Telerik.Reporting.Drawing.Unit.Cm(0.26647356152534485R))
        Me.txt_T_Mes2T.Name = "txt_T_Mes2T"
        Me.txt_T_Mes2T.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7141746878623962R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txt_T_Mes2T.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txt_T_Mes2T.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_T_Mes2T.Style.Color = System.Drawing.Color.Black
        Me.txt_T_Mes2T.Style.Font.Bold = False
        Me.txt_T_Mes2T.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txt_T_Mes2T.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txt_T_Mes2T.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txt_T_Mes2T.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_T_Mes2T.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_T_Mes2T.Value = ""
        '
        'txt_T_Mes2H
        '
        Me.txt_T_Mes2H.CanGrow = False
        Me.txt_T_Mes2H.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.911665916442871R), Telerik.Reporting.Drawing.Unit.Cm(0.2664719521999359R))
        Me.txt_T_Mes2H.Name = "txt_T_Mes2H"
        Me.txt_T_Mes2H.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6998000144958496R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txt_T_Mes2H.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txt_T_Mes2H.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_T_Mes2H.Style.Color = System.Drawing.Color.Black
        Me.txt_T_Mes2H.Style.Font.Bold = False
        Me.txt_T_Mes2H.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txt_T_Mes2H.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txt_T_Mes2H.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txt_T_Mes2H.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_T_Mes2H.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_T_Mes2H.Value = ""
        '
        'txt_T_Mes3T
        '
        Me.txt_T_Mes3T.CanGrow = False
        Me.txt_T_Mes3T.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.611666679382324R), Telerik.Reporting.Drawing.Unit.Cm(0.26647356152534485R))
        Me.txt_T_Mes3T.Name = "txt_T_Mes3T"
        Me.txt_T_Mes3T.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7141746878623962R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txt_T_Mes3T.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txt_T_Mes3T.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_T_Mes3T.Style.Color = System.Drawing.Color.Black
        Me.txt_T_Mes3T.Style.Font.Bold = False
        Me.txt_T_Mes3T.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txt_T_Mes3T.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txt_T_Mes3T.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txt_T_Mes3T.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_T_Mes3T.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_T_Mes3T.Value = ""
        '
        'txt_T_Mes3H
        '
        Me.txt_T_Mes3H.CanGrow = False
        Me.txt_T_Mes3H.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.326041221618652R), Telerik.Reporting.Drawing.Unit.Cm(0.2664719521999359R))
        Me.txt_T_Mes3H.Name = "txt_T_Mes3H"
        Me.txt_T_Mes3H.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6735408902168274R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txt_T_Mes3H.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txt_T_Mes3H.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_T_Mes3H.Style.Color = System.Drawing.Color.Black
        Me.txt_T_Mes3H.Style.Font.Bold = False
        Me.txt_T_Mes3H.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txt_T_Mes3H.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txt_T_Mes3H.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txt_T_Mes3H.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_T_Mes3H.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_T_Mes3H.Value = ""
        '
        'txt_T_Mes4T
        '
        Me.txt_T_Mes4T.CanGrow = False
        Me.txt_T_Mes4T.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.999783515930176R), Telerik.Reporting.Drawing.Unit.Cm(0.2664719521999359R))
        Me.txt_T_Mes4T.Name = "txt_T_Mes4T"
        Me.txt_T_Mes4T.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7018918395042419R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txt_T_Mes4T.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txt_T_Mes4T.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_T_Mes4T.Style.Color = System.Drawing.Color.Black
        Me.txt_T_Mes4T.Style.Font.Bold = False
        Me.txt_T_Mes4T.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txt_T_Mes4T.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txt_T_Mes4T.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txt_T_Mes4T.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_T_Mes4T.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_T_Mes4T.Value = ""
        '
        'txt_T_Mes4H
        '
        Me.txt_T_Mes4H.CanGrow = False
        Me.txt_T_Mes4H.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.701875686645508R), Telerik.Reporting.Drawing.Unit.Cm(0.2664719521999359R))
        Me.txt_T_Mes4H.Name = "txt_T_Mes4H"
        Me.txt_T_Mes4H.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.699999213218689R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txt_T_Mes4H.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txt_T_Mes4H.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_T_Mes4H.Style.Color = System.Drawing.Color.Black
        Me.txt_T_Mes4H.Style.Font.Bold = False
        Me.txt_T_Mes4H.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txt_T_Mes4H.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txt_T_Mes4H.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txt_T_Mes4H.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_T_Mes4H.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_T_Mes4H.Value = ""
        '
        'txt_T_Mes5T
        '
        Me.txt_T_Mes5T.CanGrow = False
        Me.txt_T_Mes5T.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.402074813842773R), Telerik.Reporting.Drawing.Unit.Cm(0.2664719521999359R))
        Me.txt_T_Mes5T.Name = "txt_T_Mes5T"
        Me.txt_T_Mes5T.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.699999213218689R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txt_T_Mes5T.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txt_T_Mes5T.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_T_Mes5T.Style.Color = System.Drawing.Color.Black
        Me.txt_T_Mes5T.Style.Font.Bold = False
        Me.txt_T_Mes5T.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txt_T_Mes5T.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txt_T_Mes5T.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txt_T_Mes5T.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_T_Mes5T.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_T_Mes5T.Value = ""
        '
        'txt_T_Mes9H
        '
        Me.txt_T_Mes9H.CanGrow = False
        Me.txt_T_Mes9H.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.713335037231445R), Telerik.Reporting.Drawing.Unit.Cm(0.2664719521999359R))
        Me.txt_T_Mes9H.Name = "txt_T_Mes9H"
        Me.txt_T_Mes9H.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.699999213218689R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txt_T_Mes9H.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txt_T_Mes9H.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_T_Mes9H.Style.Color = System.Drawing.Color.Black
        Me.txt_T_Mes9H.Style.Font.Bold = False
        Me.txt_T_Mes9H.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txt_T_Mes9H.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txt_T_Mes9H.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txt_T_Mes9H.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_T_Mes9H.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_T_Mes9H.Value = ""
        '
        'txt_T_Mes9T
        '
        Me.txt_T_Mes9T.CanGrow = False
        Me.txt_T_Mes9T.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.01667594909668R), Telerik.Reporting.Drawing.Unit.Cm(0.2664719521999359R))
        Me.txt_T_Mes9T.Name = "txt_T_Mes9T"
        Me.txt_T_Mes9T.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6964577436447144R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txt_T_Mes9T.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txt_T_Mes9T.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_T_Mes9T.Style.Color = System.Drawing.Color.Black
        Me.txt_T_Mes9T.Style.Font.Bold = False
        Me.txt_T_Mes9T.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txt_T_Mes9T.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txt_T_Mes9T.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txt_T_Mes9T.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_T_Mes9T.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_T_Mes9T.Value = ""
        '
        'txt_T_Mes8H
        '
        Me.txt_T_Mes8H.CanGrow = False
        Me.txt_T_Mes8H.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.31104278564453R), Telerik.Reporting.Drawing.Unit.Cm(0.2664719521999359R))
        Me.txt_T_Mes8H.Name = "txt_T_Mes8H"
        Me.txt_T_Mes8H.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.699999213218689R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txt_T_Mes8H.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txt_T_Mes8H.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_T_Mes8H.Style.Color = System.Drawing.Color.Black
        Me.txt_T_Mes8H.Style.Font.Bold = False
        Me.txt_T_Mes8H.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txt_T_Mes8H.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txt_T_Mes8H.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txt_T_Mes8H.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_T_Mes8H.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_T_Mes8H.Value = ""
        '
        'txt_T_Mes8T
        '
        Me.txt_T_Mes8T.CanGrow = False
        Me.txt_T_Mes8T.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.611042022705078R), Telerik.Reporting.Drawing.Unit.Cm(0.2664727568626404R))
        Me.txt_T_Mes8T.Name = "txt_T_Mes8T"
        Me.txt_T_Mes8T.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6998006105422974R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txt_T_Mes8T.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txt_T_Mes8T.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_T_Mes8T.Style.Color = System.Drawing.Color.Black
        Me.txt_T_Mes8T.Style.Font.Bold = False
        Me.txt_T_Mes8T.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txt_T_Mes8T.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txt_T_Mes8T.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txt_T_Mes8T.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_T_Mes8T.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_T_Mes8T.Value = ""
        '
        'txt_T_Mes7H
        '
        Me.txt_T_Mes7H.CanGrow = False
        Me.txt_T_Mes7H.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.908750534057617R), Telerik.Reporting.Drawing.Unit.Cm(0.2664719521999359R))
        Me.txt_T_Mes7H.Name = "txt_T_Mes7H"
        Me.txt_T_Mes7H.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.699999213218689R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txt_T_Mes7H.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txt_T_Mes7H.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_T_Mes7H.Style.Color = System.Drawing.Color.Black
        Me.txt_T_Mes7H.Style.Font.Bold = False
        Me.txt_T_Mes7H.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txt_T_Mes7H.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txt_T_Mes7H.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txt_T_Mes7H.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_T_Mes7H.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_T_Mes7H.Value = ""
        '
        'txt_T_Mes7T
        '
        Me.txt_T_Mes7T.CanGrow = False
        Me.txt_T_Mes7T.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.208749771118164R), Telerik.Reporting.Drawing.Unit.Cm(0.26647356152534485R))
        Me.txt_T_Mes7T.Name = "txt_T_Mes7T"
        Me.txt_T_Mes7T.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6998000144958496R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txt_T_Mes7T.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txt_T_Mes7T.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
    End Sub

End Class

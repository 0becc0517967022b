Partial Class P72
    Inherits Telerik.Reporting.Report

    '''<summary>
    '''Required method for telerik Reporting designer support
    '''- do not modify the following code 
    '''- you can use Telerik.Reporting.Report.ReportParameters collection to access the parameters by their name
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitializeComponentPart2()
        '
        'txtValidadeBI
        '
        Me.txtValidadeBI.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtValidadeBI.Style.Font.Name = "Tahoma"
        Me.txtValidadeBI.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtValidadeBI.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtValidadeBI.Value = ""
        '
        'txtNaturalidadeAluno
        '
        Me.txtNaturalidadeAluno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1999998986721039R), Telerik.Reporting.Drawing.Unit.Cm(3.027299880981445R))
        Me.txtNaturalidadeAluno.Name = "txtNaturalidadeAluno"
        Me.txtNaturalidadeAluno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.199598789215088R), Telerik.Reporting.Drawing.Unit.Cm(0.500000536441803R))
        Me.txtNaturalidadeAluno.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNaturalidadeAluno.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNaturalidadeAluno.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNaturalidadeAluno.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNaturalidadeAluno.Style.Font.Name = "Tahoma"
        Me.txtNaturalidadeAluno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNaturalidadeAluno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNaturalidadeAluno.Value = ""
        '
        'TextBox15
        '
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1999998986721039R), Telerik.Reporting.Drawing.Unit.Cm(2.524591445922852R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.900200605392456R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox15.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox15.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.Color = System.Drawing.Color.Navy
        Me.TextBox15.Style.Font.Name = "Tahoma"
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.Value = "Naturalidade: "
        '
        'TextBox16
        '
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2004003971815109R), Telerik.Reporting.Drawing.Unit.Cm(3.637709140777588R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.099599838256836R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox16.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox16.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.Color = System.Drawing.Color.Navy
        Me.TextBox16.Style.Font.Name = "Tahoma"
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.Value = "Nacionalidade:  "
        '
        'NacionalidaeAluno
        '
        Me.NacionalidaeAluno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2004003971815109R), Telerik.Reporting.Drawing.Unit.Cm(4.140417575836182R))
        Me.NacionalidaeAluno.Name = "NacionalidaeAluno"
        Me.NacionalidaeAluno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.199598789215088R), Telerik.Reporting.Drawing.Unit.Cm(0.500000536441803R))
        Me.NacionalidaeAluno.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.NacionalidaeAluno.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.NacionalidaeAluno.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.NacionalidaeAluno.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.NacionalidaeAluno.Style.Font.Name = "Tahoma"
        Me.NacionalidaeAluno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.NacionalidaeAluno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.NacionalidaeAluno.Value = ""
        '
        'Panel4
        '
        Me.Panel4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox18, Me.txtNifAluno, Me.txtSegSocialOuADSE, Me.txtNIB, Me.TextBox22, Me.TextBox23, Me.txtNumBenefeciario, Me.txtSSaude, Me.TextBox26, Me.TextBox27, Me.txtValidadeVacina})
        Me.Panel4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.900000095367432R), Telerik.Reporting.Drawing.Unit.Cm(2.5R))
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.900000095367432R), Telerik.Reporting.Drawing.Unit.Cm(3.1506969928741455R))
        Me.Panel4.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        '
        'TextBox18
        '
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.1000003516674042R))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox18.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox18.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.Color = System.Drawing.Color.Navy
        Me.TextBox18.Style.Font.Name = "Tahoma"
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.Value = "NIF:"
        '
        'txtNifAluno
        '
        Me.txtNifAluno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.000200510025024R), Telerik.Reporting.Drawing.Unit.Cm(0.1000003516674042R))
        Me.txtNifAluno.Name = "txtNifAluno"
        Me.txtNifAluno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.399599313735962R), Telerik.Reporting.Drawing.Unit.Cm(0.500000536441803R))
        Me.txtNifAluno.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNifAluno.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNifAluno.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNifAluno.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNifAluno.Style.Font.Name = "Tahoma"
        Me.txtNifAluno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNifAluno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNifAluno.Value = ""
        '
        'txtSegSocialOuADSE
        '
        Me.txtSegSocialOuADSE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(0.1000003516674042R))
        Me.txtSegSocialOuADSE.Name = "txtSegSocialOuADSE"
        Me.txtSegSocialOuADSE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4998977184295654R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtSegSocialOuADSE.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtSegSocialOuADSE.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSegSocialOuADSE.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSegSocialOuADSE.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSegSocialOuADSE.Style.Color = System.Drawing.Color.Navy
        Me.txtSegSocialOuADSE.Style.Font.Name = "Tahoma"
        Me.txtSegSocialOuADSE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtSegSocialOuADSE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtSegSocialOuADSE.Value = ""
        '
        'txtNIB
        '
        Me.txtNIB.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.021442770957947R), Telerik.Reporting.Drawing.Unit.Cm(0.7000000476837158R))
        Me.txtNIB.Name = "txtNIB"
        Me.txtNIB.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.8784565925598145R), Telerik.Reporting.Drawing.Unit.Cm(0.500000536441803R))
        Me.txtNIB.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNIB.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNIB.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNIB.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNIB.Style.Font.Name = "Tahoma"
        Me.txtNIB.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNIB.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNIB.Value = ""
        '
        'TextBox22
        '
        Me.TextBox22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.02124224230647087R), Telerik.Reporting.Drawing.Unit.Cm(0.7000000476837158R))
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox22.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox22.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox22.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox22.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox22.Style.Color = System.Drawing.Color.Navy
        Me.TextBox22.Style.Font.Name = "Tahoma"
        Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox22.Value = "NIB:"
        '
        'TextBox23
        '
        Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.02124224230647087R), Telerik.Reporting.Drawing.Unit.Cm(1.300000548362732R))
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2787578105926514R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox23.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox23.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox23.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox23.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox23.Style.Color = System.Drawing.Color.Navy
        Me.TextBox23.Style.Font.Name = "Tahoma"
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox23.Value = "N.º Beneficiário: "
        '
        'txtNumBenefeciario
        '
        Me.txtNumBenefeciario.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.300401449203491R), Telerik.Reporting.Drawing.Unit.Cm(1.300000548362732R))
        Me.txtNumBenefeciario.Name = "txtNumBenefeciario"
        Me.txtNumBenefeciario.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.599497318267822R), Telerik.Reporting.Drawing.Unit.Cm(0.500000536441803R))
        Me.txtNumBenefeciario.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNumBenefeciario.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNumBenefeciario.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNumBenefeciario.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNumBenefeciario.Style.Font.Name = "Tahoma"
        Me.txtNumBenefeciario.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNumBenefeciario.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNumBenefeciario.Value = ""
        '
        'txtSSaude
        '
        Me.txtSSaude.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.400200366973877R), Telerik.Reporting.Drawing.Unit.Cm(1.924391508102417R))
        Me.txtSSaude.Name = "txtSSaude"
        Me.txtSSaude.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.495955944061279R), Telerik.Reporting.Drawing.Unit.Cm(0.500000536441803R))
        Me.txtSSaude.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtSSaude.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSSaude.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSSaude.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSSaude.Style.Font.Name = "Tahoma"
        Me.txtSSaude.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtSSaude.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtSSaude.Value = ""
        '
        'TextBox26
        '
        Me.TextBox26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.02124224230647087R), Telerik.Reporting.Drawing.Unit.Cm(1.924391508102417R))
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3787578344345093R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox26.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox26.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox26.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox26.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox26.Style.Color = System.Drawing.Color.Navy
        Me.TextBox26.Style.Font.Name = "Tahoma"
        Me.TextBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox26.Value = "S. Saúde: "
        '
        'TextBox27
        '
        Me.TextBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.552999496459961R))
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.299999952316284R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox27.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox27.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox27.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox27.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox27.Style.Color = System.Drawing.Color.Navy
        Me.TextBox27.Style.Font.Name = "Tahoma"
        Me.TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox27.Value = "Validade Vacina:"
        '
        'txtValidadeVacina
        '
        Me.txtValidadeVacina.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.30737042427063R), Telerik.Reporting.Drawing.Unit.Cm(2.552999496459961R))
        Me.txtValidadeVacina.Name = "txtValidadeVacina"
        Me.txtValidadeVacina.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.592629909515381R), Telerik.Reporting.Drawing.Unit.Cm(0.500000536441803R))
        Me.txtValidadeVacina.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtValidadeVacina.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtValidadeVacina.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtValidadeVacina.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtValidadeVacina.Style.Font.Name = "Tahoma"
        Me.txtValidadeVacina.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtValidadeVacina.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtValidadeVacina.Value = ""
        '
        'Panel5
        '
        Me.Panel5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox29, Me.txtMoradaAluno, Me.txtCodPostalAluno, Me.TextBox32})
        Me.Panel5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.900000095367432R), Telerik.Reporting.Drawing.Unit.Cm(5.790400505065918R))
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.899999618530273R), Telerik.Reporting.Drawing.Unit.Cm(1.3896002769470215R))
        Me.Panel5.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        '
        'TextBox29
        '
        Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.1103089973330498R))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3787578344345093R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox29.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox29.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox29.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox29.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox29.Style.Color = System.Drawing.Color.Navy
        Me.TextBox29.Style.Font.Name = "Tahoma"
        Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox29.Value = "Morada:"
        '
        'txtMoradaAluno
        '
        Me.txtMoradaAluno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.3789581060409546R), Telerik.Reporting.Drawing.Unit.Cm(0.1103089973330498R))
        Me.txtMoradaAluno.Name = "txtMoradaAluno"
        Me.txtMoradaAluno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.492831230163574R), Telerik.Reporting.Drawing.Unit.Cm(0.500000536441803R))
        Me.txtMoradaAluno.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMoradaAluno.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMoradaAluno.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMoradaAluno.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMoradaAluno.Style.Font.Name = "Tahoma"
        Me.txtMoradaAluno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtMoradaAluno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMoradaAluno.Value = ""
        '
        'txtCodPostalAluno
        '
        Me.txtCodPostalAluno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.7002005577087402R), Telerik.Reporting.Drawing.Unit.Cm(0.7500171661376953R))
        Me.txtCodPostalAluno.Name = "txtCodPostalAluno"
        Me.txtCodPostalAluno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.189706325531006R), Telerik.Reporting.Drawing.Unit.Cm(0.500000536441803R))
        Me.txtCodPostalAluno.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtCodPostalAluno.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCodPostalAluno.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCodPostalAluno.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCodPostalAluno.Style.Font.Name = "Tahoma"
        Me.txtCodPostalAluno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtCodPostalAluno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCodPostalAluno.Value = ""
        '
        'TextBox32
        '
        Me.TextBox32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.02124224230647087R), Telerik.Reporting.Drawing.Unit.Cm(0.7500171661376953R))
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.678758144378662R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox32.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox32.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox32.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox32.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox32.Style.Color = System.Drawing.Color.Navy
        Me.TextBox32.Style.Font.Name = "Tahoma"
        Me.TextBox32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox32.Value = "Cód. Postal: "
        '
        'Panel6
        '
        Me.Panel6.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox33, Me.txtSubsidio, Me.txtNumAgregadoF, Me.TextBox36, Me.TextBox37, Me.txtNecessidadesEspeciais})
        Me.Panel6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(2.5R))
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.199999809265137R), Telerik.Reporting.Drawing.Unit.Cm(1.75R))
        Me.Panel6.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        '
        'TextBox33
        '
        Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1041603088378906R), Telerik.Reporting.Drawing.Unit.Cm(0.1000011637806892R))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.299999952316284R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox33.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox33.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox33.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox33.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox33.Style.Color = System.Drawing.Color.Navy
        Me.TextBox33.Style.Font.Name = "Tahoma"
        Me.TextBox33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox33.Value = "Escalão Subsídio:  "
        '
        'txtSubsidio
        '
        Me.txtSubsidio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.40436053276062R), Telerik.Reporting.Drawing.Unit.Cm(0.1000011637806892R))
        Me.txtSubsidio.Name = "txtSubsidio"
        Me.txtSubsidio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6954400539398193R), Telerik.Reporting.Drawing.Unit.Cm(0.500000536441803R))
        Me.txtSubsidio.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtSubsidio.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSubsidio.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSubsidio.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSubsidio.Style.Font.Name = "Tahoma"
        Me.txtSubsidio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtSubsidio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtSubsidio.Value = ""
        '
        'txtNumAgregadoF
        '
        Me.txtNumAgregadoF.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.8002007007598877R), Telerik.Reporting.Drawing.Unit.Cm(0.63499915599823R))
        Me.txtNumAgregadoF.Name = "txtNumAgregadoF"
        Me.txtNumAgregadoF.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2995998859405518R), Telerik.Reporting.Drawing.Unit.Cm(0.500000536441803R))
        Me.txtNumAgregadoF.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNumAgregadoF.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNumAgregadoF.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNumAgregadoF.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNumAgregadoF.Style.Font.Name = "Tahoma"
        Me.txtNumAgregadoF.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNumAgregadoF.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNumAgregadoF.Value = ""
        '
        'TextBox36
        '
        Me.TextBox36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1058333292603493R), Telerik.Reporting.Drawing.Unit.Cm(0.6349999904632568R))
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.694167137145996R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox36.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox36.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox36.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox36.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox36.Style.Color = System.Drawing.Color.Navy
        Me.TextBox36.Style.Font.Name = "Tahoma"
        Me.TextBox36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox36.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox36.Value = "Nº Elem. Agregado Familiar:  "
        '
        'TextBox37
        '
        Me.TextBox37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1058333292603493R), Telerik.Reporting.Drawing.Unit.Cm(1.2000001668930054R))
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox37.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox37.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox37.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox37.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox37.Style.Color = System.Drawing.Color.Navy
        Me.TextBox37.Style.Font.Name = "Tahoma"
        Me.TextBox37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox37.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox37.Value = "Necessid. Educ. Escpeciais:  "
        '
        'txtNecessidadesEspeciais
        '
        Me.txtNecessidadesEspeciais.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.70603346824646R), Telerik.Reporting.Drawing.Unit.Cm(1.2000001668930054R))
        Me.txtNecessidadesEspeciais.Name = "txtNecessidadesEspeciais"
        Me.txtNecessidadesEspeciais.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3987685441970825R), Telerik.Reporting.Drawing.Unit.Cm(0.500000536441803R))
        Me.txtNecessidadesEspeciais.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNecessidadesEspeciais.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNecessidadesEspeciais.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNecessidadesEspeciais.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNecessidadesEspeciais.Style.Font.Name = "Tahoma"
        Me.txtNecessidadesEspeciais.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNecessidadesEspeciais.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNecessidadesEspeciais.Value = ""
        '
        'Panel7
        '
        Me.Panel7.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox39, Me.txtLinguaEstrangeiraI, Me.TextBox41, Me.txtLinguaEstrangeiraII})
        Me.Panel7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(4.418752193450928R))
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.199999809265137R), Telerik.Reporting.Drawing.Unit.Cm(1.2999999523162842R))
        Me.Panel7.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        '
        'TextBox39
        '
        Me.TextBox39.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.09980010986328125R), Telerik.Reporting.Drawing.Unit.Cm(0.1158488690853119R))
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.8002004623413086R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox39.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox39.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox39.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox39.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox39.Style.Color = System.Drawing.Color.Navy
        Me.TextBox39.Style.Font.Name = "Tahoma"
        Me.TextBox39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox39.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox39.Value = "Língua Estrangeira I:  "
        '
        'txtLinguaEstrangeiraI
        '
        Me.txtLinguaEstrangeiraI.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.900200843811035R), Telerik.Reporting.Drawing.Unit.Cm(0.1158488690853119R))
        Me.txtLinguaEstrangeiraI.Name = "txtLinguaEstrangeiraI"
        Me.txtLinguaEstrangeiraI.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2046010494232178R), Telerik.Reporting.Drawing.Unit.Cm(0.500000536441803R))
        Me.txtLinguaEstrangeiraI.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtLinguaEstrangeiraI.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtLinguaEstrangeiraI.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtLinguaEstrangeiraI.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtLinguaEstrangeiraI.Style.Font.Name = "Tahoma"
        Me.txtLinguaEstrangeiraI.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtLinguaEstrangeiraI.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtLinguaEstrangeiraI.Value = ""
        '
        'TextBox41
        '
        Me.TextBox41.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1058333292603493R), Telerik.Reporting.Drawing.Unit.Cm(0.6835507750511169R))
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox41.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox41.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox41.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox41.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox41.Style.Color = System.Drawing.Color.Navy
        Me.TextBox41.Style.Font.Name = "Tahoma"
        Me.TextBox41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox41.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox41.Value = "Língua Estrangeira II:  "
        '
        'txtLinguaEstrangeiraII
        '
        Me.txtLinguaEstrangeiraII.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.0060341358184814R), Telerik.Reporting.Drawing.Unit.Cm(0.6835507750511169R))
        Me.txtLinguaEstrangeiraII.Name = "txtLinguaEstrangeiraII"
        Me.txtLinguaEstrangeiraII.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0987677574157715R), Telerik.Reporting.Drawing.Unit.Cm(0.500000536441803R))
        Me.txtLinguaEstrangeiraII.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtLinguaEstrangeiraII.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtLinguaEstrangeiraII.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtLinguaEstrangeiraII.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtLinguaEstrangeiraII.Style.Font.Name = "Tahoma"
        Me.txtLinguaEstrangeiraII.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtLinguaEstrangeiraII.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtLinguaEstrangeiraII.Value = ""
        '
        'Panel8
        '
        Me.Panel8.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox43, Me.txtTemPC, Me.TextBox45, Me.txtTemNet})
        Me.Panel8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(5.8600006103515625R))
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.199999809265137R), Telerik.Reporting.Drawing.Unit.Cm(1.3200000524520874R))
        Me.Panel8.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        '
        'TextBox43
        '
        Me.TextBox43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1058333292603493R), Telerik.Reporting.Drawing.Unit.Cm(0.1777087897062302R))
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox43.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox43.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox43.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox43.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox43.Style.Color = System.Drawing.Color.Navy
        Me.TextBox43.Style.Font.Name = "Tahoma"
        Me.TextBox43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox43.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox43.Value = "Tem computador em casa:  "
        '
        'txtTemPC
        '
        Me.txtTemPC.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.6060330867767334R), Telerik.Reporting.Drawing.Unit.Cm(0.1777087897062302R))
        Me.txtTemPC.Name = "txtTemPC"
        Me.txtTemPC.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4937676191329956R), Telerik.Reporting.Drawing.Unit.Cm(0.500000536441803R))
        Me.txtTemPC.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTemPC.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTemPC.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTemPC.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTemPC.Style.Font.Name = "Tahoma"
        Me.txtTemPC.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTemPC.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTemPC.Value = ""
    End Sub
End Class

Namespace Relatorios.Alunos.EB008
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Implements IRelatoriosEB008

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Relatorio))
        Me.txtNome.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.1000005006790161R), Telerik.Reporting.Drawing.Unit.Cm(0.20000030100345612R))
        Me.txtNome.Name = "txtNome"
        Me.txtNome.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.7997994422912598R), Telerik.Reporting.Drawing.Unit.Cm(0.42999997735023499R))
        Me.txtNome.Style.Color = System.Drawing.Color.Black
        Me.txtNome.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNome.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNome.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtNome, "txtNome")
        Me.txtSexo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.1000005006790161R), Telerik.Reporting.Drawing.Unit.Cm(0.63020050525665283R))
        Me.txtSexo.Name = "txtSexo"
        Me.txtSexo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9995996952056885R), Telerik.Reporting.Drawing.Unit.Cm(0.42999958992004395R))
        Me.txtSexo.Style.Color = System.Drawing.Color.Black
        Me.txtSexo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtSexo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtSexo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtSexo, "txtSexo")
        Me.txtDataNascimento.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.5995836257934570R), Telerik.Reporting.Drawing.Unit.Cm(0.63020050525665283R))
        Me.txtDataNascimento.Name = "txtDataNascimento"
        Me.txtDataNascimento.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3002164363861084R), Telerik.Reporting.Drawing.Unit.Cm(0.43000039458274841R))
        Me.txtDataNascimento.Style.Color = System.Drawing.Color.Black
        Me.txtDataNascimento.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDataNascimento.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtDataNascimento.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtDataNascimento, "txtDataNascimento")
        Me.txtCC.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.1000005006790161R), Telerik.Reporting.Drawing.Unit.Cm(1.0604012012481689R))
        Me.txtCC.Name = "txtCC"
        Me.txtCC.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9995994567871094R), Telerik.Reporting.Drawing.Unit.Cm(0.43000039458274841R))
        Me.txtCC.Style.Color = System.Drawing.Color.Black
        Me.txtCC.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtCC.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtCC.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtCC, "txtCC")
        Me.txtNIF.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.8000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(1.0604012012481689R))
        Me.txtNIF.Name = "txtNIF"
        Me.txtNIF.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.0998005867004395R), Telerik.Reporting.Drawing.Unit.Cm(0.43000039458274841R))
        Me.txtNIF.Style.Color = System.Drawing.Color.Black
        Me.txtNIF.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNIF.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNIF.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtNIF, "txtNIF")
        Me.txtValidade.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4744689464569092R), Telerik.Reporting.Drawing.Unit.Cm(1.4906017780303955R))
        Me.txtValidade.Name = "txtValidade"
        Me.txtValidade.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.4253330230712891R), Telerik.Reporting.Drawing.Unit.Cm(0.42999958992004395R))
        Me.txtValidade.Style.Color = System.Drawing.Color.Black
        Me.txtValidade.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtValidade.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtValidade.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtValidade, "txtValidade")
        Me.txtNaturalidade.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.1000008583068848R), Telerik.Reporting.Drawing.Unit.Cm(2.4000008106231689R))
        Me.txtNaturalidade.Name = "txtNaturalidade"
        Me.txtNaturalidade.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.7997989654541016R), Telerik.Reporting.Drawing.Unit.Cm(0.43000039458274841R))
        Me.txtNaturalidade.Style.Color = System.Drawing.Color.Black
        Me.txtNaturalidade.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNaturalidade.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNaturalidade.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtNaturalidade, "txtNaturalidade")
        Me.txtNacionalidade.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.1000008583068848R), Telerik.Reporting.Drawing.Unit.Cm(2.8302011489868164R))
        Me.txtNacionalidade.Name = "txtNacionalidade"
        Me.txtNacionalidade.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.7997989654541016R), Telerik.Reporting.Drawing.Unit.Cm(0.4299979805946350R))
        Me.txtNacionalidade.Style.Color = System.Drawing.Color.Black
        Me.txtNacionalidade.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNacionalidade.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNacionalidade.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtNacionalidade, "txtNacionalidade")
        Me.txt_campovazio1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.6385421752929688R), Telerik.Reporting.Drawing.Unit.Cm(2.3847224712371826R))
        Me.txt_campovazio1.Name = "txt_campovazio1"
        Me.txt_campovazio1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.3250608444213867R), Telerik.Reporting.Drawing.Unit.Cm(0.40000036358833313R))
        Me.txt_campovazio1.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_campovazio1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        resources.ApplyResources(Me.txt_campovazio1, "txt_campovazio1")
        Me.txt_campovazio2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.6387424468994141R), Telerik.Reporting.Drawing.Unit.Cm(2.8847224712371826R))
        Me.txt_campovazio2.Name = "txt_campovazio2"
        Me.txt_campovazio2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.3250608444213867R), Telerik.Reporting.Drawing.Unit.Cm(0.40000036358833313R))
        Me.txt_campovazio2.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_campovazio2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        resources.ApplyResources(Me.txt_campovazio2, "txt_campovazio2")
        Me.txt_campovazio3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.6387424468994141R), Telerik.Reporting.Drawing.Unit.Cm(3.3847227096557617R))
        Me.txt_campovazio3.Name = "txt_campovazio3"
        Me.txt_campovazio3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.3250608444213867R), Telerik.Reporting.Drawing.Unit.Cm(0.40000036358833313R))
        Me.txt_campovazio3.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_campovazio3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        resources.ApplyResources(Me.txt_campovazio3, "txt_campovazio3")
        Me.txt_campovazio6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.6387424468994141R), Telerik.Reporting.Drawing.Unit.Cm(4.0000000000000000R))
        Me.txt_campovazio6.Name = "txt_campovazio6"
        Me.txt_campovazio6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.3250608444213867R), Telerik.Reporting.Drawing.Unit.Cm(0.40000036358833313R))
        Me.txt_campovazio6.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_campovazio6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        resources.ApplyResources(Me.txt_campovazio6, "txt_campovazio6")
        Me.txt_campovazio7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.6387424468994141R), Telerik.Reporting.Drawing.Unit.Cm(4.5002007484436035R))
        Me.txt_campovazio7.Name = "txt_campovazio7"
        Me.txt_campovazio7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.3250608444213867R), Telerik.Reporting.Drawing.Unit.Cm(0.40000036358833313R))
        Me.txt_campovazio7.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_campovazio7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        resources.ApplyResources(Me.txt_campovazio7, "txt_campovazio7")
        Me.txt_NBeneficiario.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.014416648074984550R), Telerik.Reporting.Drawing.Unit.Cm(22.361457824707032R))
        Me.txt_NBeneficiario.Name = "txt_NBeneficiario"
        Me.txt_NBeneficiario.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1855828762054443R), Telerik.Reporting.Drawing.Unit.Cm(0.40000250935554504R))
        Me.txt_NBeneficiario.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_NBeneficiario.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_NBeneficiario.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_NBeneficiario.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_NBeneficiario.Style.Color = System.Drawing.Color.Navy
        Me.txt_NBeneficiario.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_NBeneficiario.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_NBeneficiario.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_NBeneficiario, "txt_NBeneficiario")
        Me.txt_NID.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.014416648074984550R), Telerik.Reporting.Drawing.Unit.Cm(22.961456298828125R))
        Me.txt_NID.Name = "txt_NID"
        Me.txt_NID.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5021924972534180R), Telerik.Reporting.Drawing.Unit.Cm(0.40000250935554504R))
        Me.txt_NID.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_NID.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_NID.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_NID.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_NID.Style.Color = System.Drawing.Color.Navy
        Me.txt_NID.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_NID.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_NID.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_NID, "txt_NID")
        Me.Panel12.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox23, Me.TextBox25, Me.TextBox27, Me.TextBox24, Me.txtNumSS, Me.TextBox109, Me.txtNumCGA})
        Me.Panel12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.200000762939453R), Telerik.Reporting.Drawing.Unit.Cm(22.961456298828125R))
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.7729225158691406R), Telerik.Reporting.Drawing.Unit.Cm(0.79999852180480957R))
        Me.Panel12.Style.BorderColor.Left = System.Drawing.Color.Gainsboro
        Me.Panel12.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.Panel12.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.00009904649050440639R))
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8997995853424072R), Telerik.Reporting.Drawing.Unit.Cm(0.2995964586734772R))
        Me.TextBox23.Style.Color = System.Drawing.Color.Navy
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox23, "TextBox23")
        Me.TextBox25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.29989340901374817R))
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4999988079071045R), Telerik.Reporting.Drawing.Unit.Cm(0.19980691373348236R))
        Me.TextBox25.Style.Color = System.Drawing.Color.Gray
        Me.TextBox25.Style.Font.Bold = True
        Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox25, "TextBox25")
        Me.TextBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.0354838371276855R), Telerik.Reporting.Drawing.Unit.Cm(0.015309142880141735R))
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.57683008909225464R), Telerik.Reporting.Drawing.Unit.Cm(0.29999944567680359R))
        Me.TextBox27.Style.Color = System.Drawing.Color.Navy
        Me.TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        resources.ApplyResources(Me.TextBox27, "TextBox27")
        Me.TextBox24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.49989840388298035R))
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8996994495391846R), Telerik.Reporting.Drawing.Unit.Cm(0.30000180006027222R))
        Me.TextBox24.Style.Color = System.Drawing.Color.Navy
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox24, "TextBox24")
        Me.txtNumSS.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.6125140190124512R), Telerik.Reporting.Drawing.Unit.Cm(0.015309142880141735R))
        Me.txtNumSS.Name = "txtNumSS"
        Me.txtNumSS.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1340608596801758R), Telerik.Reporting.Drawing.Unit.Cm(0.29999944567680359R))
        Me.txtNumSS.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtNumSS.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNumSS.Style.Color = System.Drawing.Color.Black
        Me.txtNumSS.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtNumSS.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtNumSS, "txtNumSS")
        Me.TextBox109.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.0354838371276855R), Telerik.Reporting.Drawing.Unit.Cm(0.49989840388298035R))
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.57683008909225464R), Telerik.Reporting.Drawing.Unit.Cm(0.30009958148002625R))
        Me.TextBox109.Style.Color = System.Drawing.Color.Navy
        Me.TextBox109.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox109.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        resources.ApplyResources(Me.TextBox109, "TextBox109")
        Me.txtNumCGA.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.6125135421752930R), Telerik.Reporting.Drawing.Unit.Cm(0.49989840388298035R))
        Me.txtNumCGA.Name = "txtNumCGA"
        Me.txtNumCGA.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1340615749359131R), Telerik.Reporting.Drawing.Unit.Cm(0.29999944567680359R))
        Me.txtNumCGA.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtNumCGA.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNumCGA.Style.Color = System.Drawing.Color.Black
        Me.txtNumCGA.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtNumCGA.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtNumCGA, "txtNumCGA")
        Me.txt_caixabranco1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5999994277954102R), Telerik.Reporting.Drawing.Unit.Cm(21.399999618530273R))
        Me.txt_caixabranco1.Name = "txt_caixabranco1"
        Me.txt_caixabranco1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.3729248046875R), Telerik.Reporting.Drawing.Unit.Cm(0.76125901937484741R))
        Me.txt_caixabranco1.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_caixabranco1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_caixabranco1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_caixabranco1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_caixabranco1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_caixabranco1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_caixabranco1, "txt_caixabranco1")
        Me.txt_SistemaSaude.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.014417723752558231R), Telerik.Reporting.Drawing.Unit.Cm(21.399999618530273R))
        Me.txt_SistemaSaude.Name = "txt_SistemaSaude"
        Me.txt_SistemaSaude.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1855828762054443R), Telerik.Reporting.Drawing.Unit.Cm(0.76125794649124146R))
        Me.txt_SistemaSaude.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_SistemaSaude.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_SistemaSaude.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_SistemaSaude.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_SistemaSaude.Style.Color = System.Drawing.Color.Navy
        Me.txt_SistemaSaude.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_SistemaSaude.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_SistemaSaude.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_SistemaSaude, "txt_SistemaSaude")
        Me.TextBox61.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5999994277954102R), Telerik.Reporting.Drawing.Unit.Cm(22.3614559173584R))
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.3642091751098633R), Telerik.Reporting.Drawing.Unit.Cm(0.40000358223915100R))
        Me.TextBox61.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox61.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox61.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox61.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox61.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox61.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox61, "TextBox61")
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.014417723752558231R), Telerik.Reporting.Drawing.Unit.Cm(0.20000050961971283R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.950199127197266R), Telerik.Reporting.Drawing.Unit.Cm(0.59999948740005493R))
        Me.TextBox2.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox2.Style.Color = System.Drawing.Color.White
        Me.TextBox2.Style.Font.Bold = True
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox2, "TextBox2")
        Me.txtSistemaSaude.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.2000002861022949R), Telerik.Reporting.Drawing.Unit.Cm(21.399999618530273R))
        Me.txtSistemaSaude.Name = "txtSistemaSaude"
        Me.txtSistemaSaude.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.1999988555908203R), Telerik.Reporting.Drawing.Unit.Cm(0.76125842332839966R))
        Me.txtSistemaSaude.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtSistemaSaude.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtSistemaSaude.Style.Color = System.Drawing.Color.Black
        Me.txtSistemaSaude.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtSistemaSaude.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtSistemaSaude, "txtSistemaSaude")
        Me.txtNumBeneficiario.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.2001996040344238R), Telerik.Reporting.Drawing.Unit.Cm(22.361457824707032R))
        Me.txtNumBeneficiario.Name = "txtNumBeneficiario"
        Me.txtNumBeneficiario.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.1997995376586914R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.txtNumBeneficiario.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtNumBeneficiario.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNumBeneficiario.Style.Color = System.Drawing.Color.Black
        Me.txtNumBeneficiario.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNumBeneficiario.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtNumBeneficiario, "txtNumBeneficiario")
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.6387424468994141R), Telerik.Reporting.Drawing.Unit.Cm(24.9114589691162109R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3002183437347412R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.TextBox6.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox6, "TextBox6")
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.0999994277954102R), Telerik.Reporting.Drawing.Unit.Cm(24.9114589691162109R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3002183437347412R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.TextBox8.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox8, "TextBox8")
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.5999994277954102R), Telerik.Reporting.Drawing.Unit.Cm(24.9114589691162109R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3002183437347412R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.TextBox11.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox11, "TextBox11")
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.016760254278779030R), Telerik.Reporting.Drawing.Unit.Cm(25.400003433227539R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.6217823028564453R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.TextBox12.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox12.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox12.Style.Color = System.Drawing.Color.Navy
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox12, "TextBox12")
        Me.TextBox57.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(30.400003433227539R))
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.6198005676269531R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.TextBox57.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox57.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox57.Style.Color = System.Drawing.Color.Gray
        Me.TextBox57.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox57.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox57.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox57, "TextBox57")
        Me.TextBox73.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(30.900005340576172R))
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.6217823028564453R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.TextBox73.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox73.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox73.Style.Color = System.Drawing.Color.Gray
        Me.TextBox73.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox73.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox73.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox73, "TextBox73")
        Me.TextBox223.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(32.200874328613281R))
        Me.TextBox223.Name = "TextBox223"
        Me.TextBox223.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.6217823028564453R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.TextBox223.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox223.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox223.Style.Color = System.Drawing.Color.Navy
        Me.TextBox223.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox223.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox223.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox223, "TextBox223")
        Me.Panel13.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtOutraHabPai, Me.TextBox185, Me.txtOutrHabMae, Me.TextBox187, Me.txtOutraHabEE, Me.TextBox189})
        Me.Panel13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.6229810714721680R), Telerik.Reporting.Drawing.Unit.Cm(30.900009155273438R))
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.2886075973510742R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtOutraHabPai.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtOutraHabPai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtOutraHabPai.Name = "txtOutraHabPai"
        Me.txtOutraHabPai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1612578630447388R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtOutraHabPai.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtOutraHabPai.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtOutraHabPai.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtOutraHabPai.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtOutraHabPai.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtOutraHabPai.Style.Color = System.Drawing.Color.Black
        Me.txtOutraHabPai.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtOutraHabPai.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtOutraHabPai.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtOutraHabPai, "txtOutraHabPai")
        Me.TextBox185.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox185.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.1612578630447388R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox185.Name = "TextBox185"
        Me.TextBox185.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.210992693901062R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox185.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox185.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox185.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox185.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox185.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox185.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox185.Style.Color = System.Drawing.Color.Black
        Me.TextBox185.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox185.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox185.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox185, "TextBox185")
        Me.txtOutrHabMae.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtOutrHabMae.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.3722505569458008R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtOutrHabMae.Name = "txtOutrHabMae"
        Me.txtOutrHabMae.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3062652349472046R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtOutrHabMae.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtOutrHabMae.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtOutrHabMae.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtOutrHabMae.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtOutrHabMae.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtOutrHabMae.Style.Color = System.Drawing.Color.Black
        Me.txtOutrHabMae.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtOutrHabMae.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtOutrHabMae.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtOutrHabMae, "txtOutrHabMae")
        Me.TextBox187.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox187.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.6785156726837158R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox187.Name = "TextBox187"
        Me.TextBox187.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2000018358230591R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox187.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox187.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox187.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox187.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox187.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox187.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox187.Style.Color = System.Drawing.Color.Black
        Me.TextBox187.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox187.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox187.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox187, "TextBox187")
        Me.txtOutraHabEE.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtOutraHabEE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.8785176277160645R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtOutraHabEE.Name = "txtOutraHabEE"
        Me.txtOutraHabEE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2888890504837036R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtOutraHabEE.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtOutraHabEE.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtOutraHabEE.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
    End Sub
End Class
End Namespace

Namespace Relatorios.Alunos.AN20
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Relatorio))
        'txt_nome
        Me.txt_nome.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.8999999761581421, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4300000071525574, Double)))
        Me.txt_nome.Style.Color = System.Drawing.Color.Navy
        Me.txt_nome.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_nome.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_nome.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_nome, "txt_nome")
        'txt_sexo
        Me.txt_sexo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.19980086386203766, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.6302005052566528, Double)))
        Me.txt_sexo.Name = "txt_sexo"
        Me.txt_sexo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.8999999761581421, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4300000071525574, Double)))
        Me.txt_sexo.Style.Color = System.Drawing.Color.Navy
        Me.txt_sexo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_sexo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_sexo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_sexo, "txt_sexo")
        'txt_CC
        Me.txt_CC.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.1998009979724884, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.0604008436203003, Double)))
        Me.txt_CC.Name = "txt_CC"
        Me.txt_CC.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.899999737739563, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4300000071525574, Double)))
        Me.txt_CC.Style.Color = System.Drawing.Color.Navy
        Me.txt_CC.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_CC.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_CC.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_CC, "txt_CC")
        'txt_DataNascimento
        Me.txt_DataNascimento.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(4.0998005867004395, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.6302005052566528, Double)))
        Me.txt_DataNascimento.Name = "txt_DataNascimento"
        Me.txt_DataNascimento.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.4995830059051514, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4300000071525574, Double)))
        Me.txt_DataNascimento.Style.Color = System.Drawing.Color.Navy
        Me.txt_DataNascimento.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_DataNascimento.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_DataNascimento, "txt_DataNascimento")
        'txt_NIF
        Me.txt_NIF.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(4.0998005867004395, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.0604008436203003, Double)))
        Me.txt_NIF.Name = "txt_NIF"
        Me.txt_NIF.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.6999998092651367, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4300000071525574, Double)))
        Me.txt_NIF.Style.Color = System.Drawing.Color.Navy
        Me.txt_NIF.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_NIF.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_NIF, "txt_NIF")
        'txt_ArquivoID
        Me.txt_ArquivoID.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.19980096817016602, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.4906013011932373, Double)))
        Me.txt_ArquivoID.Name = "txt_ArquivoID"
        Me.txt_ArquivoID.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(1.274468183517456, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4300000071525574, Double)))
        Me.txt_ArquivoID.Style.Color = System.Drawing.Color.Navy
        Me.txt_ArquivoID.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_ArquivoID.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_ArquivoID.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_ArquivoID, "txt_ArquivoID")
        'txt_naturalidade
        Me.txt_naturalidade.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.1998009979724884, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(2.3698015213012695, Double)))
        Me.txt_naturalidade.Name = "txt_naturalidade"
        Me.txt_naturalidade.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(1.9834383726119995, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4300000071525574, Double)))
        Me.txt_naturalidade.Style.Color = System.Drawing.Color.Navy
        Me.txt_naturalidade.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_naturalidade.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_naturalidade.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_naturalidade, "txt_naturalidade")
        'txt_nacionalidade
        Me.txt_nacionalidade.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.19980153441429138, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(2.8000001907348633, Double)))
        Me.txt_nacionalidade.Name = "txt_nacionalidade"
        Me.txt_nacionalidade.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(1.9834376573562622, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4300000071525574, Double)))
        Me.txt_nacionalidade.Style.Color = System.Drawing.Color.Navy
        Me.txt_nacionalidade.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_nacionalidade.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_nacionalidade.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_nacionalidade, "txt_nacionalidade")
        'txtNome
        Me.txtNome.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(1.1000005006790161, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.20000030100345612, Double)))
        Me.txtNome.Name = "txtNome"
        Me.txtNome.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(7.79979944229126, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.429999977350235, Double)))
        Me.txtNome.Style.Color = System.Drawing.Color.Black
        Me.txtNome.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNome.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNome.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtNome, "txtNome")
        'txtSexo
        Me.txtSexo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(1.1000005006790161, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.6302005052566528, Double)))
        Me.txtSexo.Name = "txtSexo"
        Me.txtSexo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.9995996952056885, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.42999958992004395, Double)))
        Me.txtSexo.Style.Color = System.Drawing.Color.Black
        Me.txtSexo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtSexo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtSexo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtSexo, "txtSexo")
        'txtDataNascimento
        Me.txtDataNascimento.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(6.599583625793457, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.6302005052566528, Double)))
        Me.txtDataNascimento.Name = "txtDataNascimento"
        Me.txtDataNascimento.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.3002164363861084, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4300003945827484, Double)))
        Me.txtDataNascimento.Style.Color = System.Drawing.Color.Black
        Me.txtDataNascimento.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDataNascimento.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtDataNascimento.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtDataNascimento, "txtDataNascimento")
        'txtCC
        Me.txtCC.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(1.1000005006790161, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.060401201248169, Double)))
        Me.txtCC.Name = "txtCC"
        Me.txtCC.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.9995994567871094, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4300003945827484, Double)))
        Me.txtCC.Style.Color = System.Drawing.Color.Black
        Me.txtCC.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtCC.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtCC.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtCC, "txtCC")
        'txtNIF
        Me.txtNIF.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(4.800000190734863, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.060401201248169, Double)))
        Me.txtNIF.Name = "txtNIF"
        Me.txtNIF.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(4.0998005867004395, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4300003945827484, Double)))
        Me.txtNIF.Style.Color = System.Drawing.Color.Black
        Me.txtNIF.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNIF.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNIF.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtNIF, "txtNIF")
        'txtValidade
        Me.txtValidade.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(1.4744689464569092, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(1.4906017780303955, Double)))
        Me.txtValidade.Name = "txtValidade"
        Me.txtValidade.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(7.425333023071289, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.42999958992004395, Double)))
        Me.txtValidade.Style.Color = System.Drawing.Color.Black
        Me.txtValidade.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtValidade.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtValidade.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtValidade, "txtValidade")
        'txtNaturalidade
        Me.txtNaturalidade.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.1834399700164795, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(2.3698015213012695, Double)))
        Me.txtNaturalidade.Name = "txtNaturalidade"
        Me.txtNaturalidade.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(6.799798965454102, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4300003945827484, Double)))
        Me.txtNaturalidade.Style.Color = System.Drawing.Color.Black
        Me.txtNaturalidade.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNaturalidade.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNaturalidade.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtNaturalidade, "txtNaturalidade")
        'txtNacionalidade
        Me.txtNacionalidade.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.1834399700164795, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(2.800001859664917, Double)))
        Me.txtNacionalidade.Name = "txtNacionalidade"
        Me.txtNacionalidade.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(6.799798965454102, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.429997980594635, Double)))
        Me.txtNacionalidade.Style.Color = System.Drawing.Color.Black
        Me.txtNacionalidade.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNacionalidade.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNacionalidade.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtNacionalidade, "txtNacionalidade")
        'txt_campovazio1
        Me.txt_campovazio1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(9.638542175292969, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(2.3847224712371826, Double)))
        Me.txt_campovazio1.Name = "txt_campovazio1"
        Me.txt_campovazio1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(9.325060844421387, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.40000036358833313, Double)))
        Me.txt_campovazio1.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_campovazio1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        resources.ApplyResources(Me.txt_campovazio1, "txt_campovazio1")
        'txt_campovazio2
        Me.txt_campovazio2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(9.638742446899414, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(2.8847224712371826, Double)))
        Me.txt_campovazio2.Name = "txt_campovazio2"
        Me.txt_campovazio2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(9.325060844421387, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.40000036358833313, Double)))
        Me.txt_campovazio2.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_campovazio2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        resources.ApplyResources(Me.txt_campovazio2, "txt_campovazio2")
        'txt_campovazio3
        Me.txt_campovazio3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(9.638742446899414, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(3.3847227096557617, Double)))
        Me.txt_campovazio3.Name = "txt_campovazio3"
        Me.txt_campovazio3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(9.325060844421387, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.40000036358833313, Double)))
        Me.txt_campovazio3.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_campovazio3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        resources.ApplyResources(Me.txt_campovazio3, "txt_campovazio3")
        'txt_campovazio6
        Me.txt_campovazio6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(9.638742446899414, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(4, Double)))
        Me.txt_campovazio6.Name = "txt_campovazio6"
        Me.txt_campovazio6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(9.325060844421387, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.40000036358833313, Double)))
        Me.txt_campovazio6.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_campovazio6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        resources.ApplyResources(Me.txt_campovazio6, "txt_campovazio6")
        'txt_campovazio7
        Me.txt_campovazio7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(9.638742446899414, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(4.5002007484436035, Double)))
        Me.txt_campovazio7.Name = "txt_campovazio7"
        Me.txt_campovazio7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(9.325060844421387, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.40000036358833313, Double)))
        Me.txt_campovazio7.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_campovazio7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        resources.ApplyResources(Me.txt_campovazio7, "txt_campovazio7")
        'txt_NBeneficiario
        Me.txt_NBeneficiario.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.01441664807498455, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(24, Double)))
        Me.txt_NBeneficiario.Name = "txt_NBeneficiario"
        Me.txt_NBeneficiario.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.1855828762054443, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.40000250935554504, Double)))
        Me.txt_NBeneficiario.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_NBeneficiario.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_NBeneficiario.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_NBeneficiario.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_NBeneficiario.Style.Color = System.Drawing.Color.Navy
        Me.txt_NBeneficiario.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_NBeneficiario.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_NBeneficiario.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_NBeneficiario, "txt_NBeneficiario")
        'txt_caixabranco1
        Me.txt_caixabranco1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(9.59999942779541, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(23.038543701171875, Double)))
        Me.txt_caixabranco1.Name = "txt_caixabranco1"
        Me.txt_caixabranco1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(9.3729248046875, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.7612590193748474, Double)))
        Me.txt_caixabranco1.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_caixabranco1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_caixabranco1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_caixabranco1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_caixabranco1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_caixabranco1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_caixabranco1, "txt_caixabranco1")
        'txt_SistemaSaude
        Me.txt_SistemaSaude.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.014417723752558231, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(23.038543701171875, Double)))
        Me.txt_SistemaSaude.Name = "txt_SistemaSaude"
        Me.txt_SistemaSaude.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.1855828762054443, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.7612579464912415, Double)))
        Me.txt_SistemaSaude.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_SistemaSaude.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_SistemaSaude.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_SistemaSaude.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_SistemaSaude.Style.Color = System.Drawing.Color.Navy
        Me.txt_SistemaSaude.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_SistemaSaude.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_SistemaSaude.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_SistemaSaude, "txt_SistemaSaude")
        'TextBox61
        Me.TextBox61.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(9.59999942779541, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(24, Double)))
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(9.364209175109863, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.400003582239151, Double)))
        Me.TextBox61.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox61.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox61.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox61.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox61.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox61.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox61, "TextBox61")
        'TextBox2
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.014417723752558231, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.20000050961971283, Double)))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(18.950199127197266, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5999994874000549, Double)))
        Me.TextBox2.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox2.Style.Color = System.Drawing.Color.White
        Me.TextBox2.Style.Font.Bold = True
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox2, "TextBox2")
        'txtSistemaSaude
        Me.txtSistemaSaude.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.200000286102295, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(23.038543701171875, Double)))
        Me.txtSistemaSaude.Name = "txtSistemaSaude"
        Me.txtSistemaSaude.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(7.19999885559082, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.7612584233283997, Double)))
        Me.txtSistemaSaude.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtSistemaSaude.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSistemaSaude.Style.Color = System.Drawing.Color.Black
        Me.txtSistemaSaude.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtSistemaSaude.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtSistemaSaude, "txtSistemaSaude")
        'txtNumBeneficiario
        Me.txtNumBeneficiario.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.200199604034424, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(24, Double)))
        Me.txtNumBeneficiario.Name = "txtNumBeneficiario"
        Me.txtNumBeneficiario.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(7.199799537658691, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.40000301599502563, Double)))
        Me.txtNumBeneficiario.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtNumBeneficiario.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNumBeneficiario.Style.Color = System.Drawing.Color.Black
        Me.txtNumBeneficiario.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNumBeneficiario.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtNumBeneficiario, "txtNumBeneficiario")
        'TextBox6
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(9.638742446899414, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(25.661457061767578, Double)))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.300218343734741, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.40000301599502563, Double)))
        Me.TextBox6.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox6, "TextBox6")
        'TextBox8
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(12.09999942779541, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(25.661457061767578, Double)))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.300218343734741, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.40000301599502563, Double)))
        Me.TextBox8.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox8, "TextBox8")
        'TextBox11
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(14.59999942779541, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(25.661457061767578, Double)))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.300218343734741, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.40000301599502563, Double)))
        Me.TextBox11.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox11, "TextBox11")
        'TextBox12
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.01676025427877903, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(26.150001525878906, Double)))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(9.621782302856445, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.40000301599502563, Double)))
        Me.TextBox12.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox12.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox12.Style.Color = System.Drawing.Color.Navy
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox12, "TextBox12")
        'TextBox57
        Me.TextBox57.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(31.149999618530273, Double)))
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(9.619800567626953, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.40000301599502563, Double)))
        Me.TextBox57.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox57.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox57.Style.Color = System.Drawing.Color.Gray
        Me.TextBox57.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox57.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox57.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox57, "TextBox57")
        'TextBox73
        Me.TextBox73.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(31.650001525878906, Double)))
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(9.621782302856445, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.40000301599502563, Double)))
        Me.TextBox73.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox73.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox73.Style.Color = System.Drawing.Color.Gray
        Me.TextBox73.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox73.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox73.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox73, "TextBox73")
        'TextBox223
        Me.TextBox223.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(32.950870513916016, Double)))
        Me.TextBox223.Name = "TextBox223"
        Me.TextBox223.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(9.621782302856445, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.40000301599502563, Double)))
        Me.TextBox223.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox223.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox223.Style.Color = System.Drawing.Color.Navy
        Me.TextBox223.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox223.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox223.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox223, "TextBox223")
        'Panel13
        Me.Panel13.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtOutraHabPai, Me.TextBox185, Me.txtOutrHabMae, Me.TextBox187, Me.txtOutraHabEE, Me.TextBox189})
        Me.Panel13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(9.622981071472168, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(31.650005340576172, Double)))
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(7.288607597351074, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4000000059604645, Double)))
        'txtOutraHabPai
        Me.txtOutraHabPai.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtOutraHabPai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0, Double)))
        Me.txtOutraHabPai.Name = "txtOutraHabPai"
        Me.txtOutraHabPai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(1.1612578630447388, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4000000059604645, Double)))
        Me.txtOutraHabPai.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtOutraHabPai.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtOutraHabPai.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtOutraHabPai.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtOutraHabPai.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtOutraHabPai.Style.Color = System.Drawing.Color.Black
        Me.txtOutraHabPai.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtOutraHabPai.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtOutraHabPai.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtOutraHabPai, "txtOutraHabPai")
        'TextBox185
        Me.TextBox185.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox185.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(1.1612578630447388, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0, Double)))
        Me.TextBox185.Name = "TextBox185"
        Me.TextBox185.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(1.210992693901062, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4000000059604645, Double)))
        Me.TextBox185.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox185.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox185.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox185.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox185.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox185.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox185.Style.Color = System.Drawing.Color.Black
        Me.TextBox185.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox185.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox185.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox185, "TextBox185")
        'txtOutrHabMae
        Me.txtOutrHabMae.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtOutrHabMae.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.372250556945801, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0, Double)))
        Me.txtOutrHabMae.Name = "txtOutrHabMae"
        Me.txtOutrHabMae.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(1.3062652349472046, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4000000059604645, Double)))
        Me.txtOutrHabMae.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtOutrHabMae.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtOutrHabMae.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtOutrHabMae.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtOutrHabMae.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtOutrHabMae.Style.Color = System.Drawing.Color.Black
        Me.txtOutrHabMae.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtOutrHabMae.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtOutrHabMae.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtOutrHabMae, "txtOutrHabMae")
        'TextBox187
        Me.TextBox187.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox187.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(3.678515672683716, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0, Double)))
        Me.TextBox187.Name = "TextBox187"
        Me.TextBox187.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(1.200001835823059, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4000000059604645, Double)))
        Me.TextBox187.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox187.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox187.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox187.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox187.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox187.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox187.Style.Color = System.Drawing.Color.Black
        Me.TextBox187.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox187.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox187.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox187, "TextBox187")
        'txtOutraHabEE
        Me.txtOutraHabEE.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtOutraHabEE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(4.8785176277160645, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0, Double)))
        Me.txtOutraHabEE.Name = "txtOutraHabEE"
        Me.txtOutraHabEE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(1.2888890504837036, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4000000059604645, Double)))
        Me.txtOutraHabEE.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtOutraHabEE.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtOutraHabEE.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtOutraHabEE.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtOutraHabEE.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtOutraHabEE.Style.Color = System.Drawing.Color.Black
        Me.txtOutraHabEE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtOutraHabEE.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtOutraHabEE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtOutraHabEE, "txtOutraHabEE")
        'TextBox189
        Me.TextBox189.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox189.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(6.1674065589904785, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0, Double)))
        Me.TextBox189.Name = "TextBox189"
        Me.TextBox189.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(1.100000023841858, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.4000000059604645, Double)))
        Me.TextBox189.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox189.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox189.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox189.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox189.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox189.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox189.Style.Color = System.Drawing.Color.Black
        Me.TextBox189.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox189.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox189.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox189, "TextBox189")
    End Sub
End Class
End Namespace

Imports Telerik.Reporting.Drawing
Namespace Relatorios.Alunos.EB008SELSATEC
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Implements IRelatoriosEB008


    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Relatorio))
        Me.txt_NID.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_NID.Style.Color = System.Drawing.Color.Navy
        Me.txt_NID.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_NID.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_NID.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_NID, "txt_NID")
        Me.Panel12.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox23, Me.TextBox25, Me.TextBox27, Me.TextBox24, Me.txtNumSS, Me.TextBox109, Me.txtNumCGA})
        Me.Panel12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.200000762939453R), Telerik.Reporting.Drawing.Unit.Cm(22.799999237060547R))
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.7729225158691406R), Telerik.Reporting.Drawing.Unit.Cm(0.79999852180480957R))
        Me.Panel12.Style.BorderColor.Left = System.Drawing.Color.Gainsboro
        Me.Panel12.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel12.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.Panel12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(9.904649050440639E-05R))
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8997995853424072R), Telerik.Reporting.Drawing.Unit.Cm(0.29959645867347717R))
        Me.TextBox23.Style.Color = System.Drawing.Color.Navy
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox23, "TextBox23")
        Me.TextBox25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.29989340901374817R))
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
        Me.txtNumSS.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.612514019012451R), Telerik.Reporting.Drawing.Unit.Cm(0.015309142880141735R))
        Me.txtNumSS.Name = "txtNumSS"
        Me.txtNumSS.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1340608596801758R), Telerik.Reporting.Drawing.Unit.Cm(0.29999944567680359R))
        Me.txtNumSS.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtNumSS.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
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
        Me.txtNumCGA.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNumCGA.Style.Color = System.Drawing.Color.Black
        Me.txtNumCGA.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtNumCGA.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtNumCGA, "txtNumCGA")
        Me.txt_caixabranco1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5999994277954102R), Telerik.Reporting.Drawing.Unit.Cm(21.238542556762695R))
        Me.txt_caixabranco1.Name = "txt_caixabranco1"
        Me.txt_caixabranco1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.3729248046875R), Telerik.Reporting.Drawing.Unit.Cm(0.76125901937484741R))
        Me.txt_caixabranco1.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_caixabranco1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_caixabranco1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_caixabranco1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_caixabranco1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_caixabranco1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_caixabranco1, "txt_caixabranco1")
        Me.txt_SistemaSaude.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.014417723752558231R), Telerik.Reporting.Drawing.Unit.Cm(21.238542556762695R))
        Me.txt_SistemaSaude.Name = "txt_SistemaSaude"
        Me.txt_SistemaSaude.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1855828762054443R), Telerik.Reporting.Drawing.Unit.Cm(0.76125794649124146R))
        Me.txt_SistemaSaude.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_SistemaSaude.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_SistemaSaude.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_SistemaSaude.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_SistemaSaude.Style.Color = System.Drawing.Color.Navy
        Me.txt_SistemaSaude.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_SistemaSaude.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_SistemaSaude.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_SistemaSaude, "txt_SistemaSaude")
        Me.TextBox61.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5999994277954102R), Telerik.Reporting.Drawing.Unit.Cm(22.19999885559082R))
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.3642091751098633R), Telerik.Reporting.Drawing.Unit.Cm(0.40000358223915100R))
        Me.TextBox61.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox61.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox61.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox61.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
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
        Me.txtSistemaSaude.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.2000002861022949R), Telerik.Reporting.Drawing.Unit.Cm(21.238542556762695R))
        Me.txtSistemaSaude.Name = "txtSistemaSaude"
        Me.txtSistemaSaude.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.1999988555908203R), Telerik.Reporting.Drawing.Unit.Cm(0.76125842332839966R))
        Me.txtSistemaSaude.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtSistemaSaude.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSistemaSaude.Style.Color = System.Drawing.Color.Black
        Me.txtSistemaSaude.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtSistemaSaude.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtSistemaSaude, "txtSistemaSaude")
        Me.txtNumBeneficiario.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.2001996040344238R), Telerik.Reporting.Drawing.Unit.Cm(22.200000762939453R))
        Me.txtNumBeneficiario.Name = "txtNumBeneficiario"
        Me.txtNumBeneficiario.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.1997995376586914R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.txtNumBeneficiario.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtNumBeneficiario.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNumBeneficiario.Style.Color = System.Drawing.Color.Black
        Me.txtNumBeneficiario.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNumBeneficiario.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtNumBeneficiario, "txtNumBeneficiario")
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(25.19999885559082R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.7498712539672852R), Telerik.Reporting.Drawing.Unit.Cm(0.50000011920928955R))
        Me.TextBox6.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox6.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox6.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox6.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox6.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox6.Style.Color = System.Drawing.Color.Navy
        Me.TextBox6.Style.Font.Bold = True
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox6, "TextBox6")
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(27.459028244018555R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.7498712539672852R), Telerik.Reporting.Drawing.Unit.Cm(0.50000011920928955R))
        Me.TextBox8.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox8.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox8.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox8.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox8.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox8.Style.Color = System.Drawing.Color.Navy
        Me.TextBox8.Style.Font.Bold = True
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox8, "TextBox8")
        Me.Panel13.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox11, Me.txtHabLiterariasPai})
        Me.Panel13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(25.977087020874023R))
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox11.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999998927116394R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox11.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox11.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox11.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox11.Style.Color = System.Drawing.Color.Navy
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox11, "TextBox11")
        Me.txtHabLiterariasPai.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtHabLiterariasPai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.7999998927116394R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtHabLiterariasPai.Name = "txtHabLiterariasPai"
        Me.txtHabLiterariasPai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.200201034545898R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtHabLiterariasPai.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtHabLiterariasPai.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtHabLiterariasPai.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtHabLiterariasPai.Style.Color = System.Drawing.Color.Black
        Me.txtHabLiterariasPai.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtHabLiterariasPai.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtHabLiterariasPai.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtHabLiterariasPai, "txtHabLiterariasPai")
        Me.Panel14.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox12, Me.txtHabLiterariasMae})
        Me.Panel14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(26.37726402282715R))
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox12.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999998927116394R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox12.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox12.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox12.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox12.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox12.Style.Color = System.Drawing.Color.Navy
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox12, "TextBox12")
        Me.txtHabLiterariasMae.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtHabLiterariasMae.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.7999998927116394R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtHabLiterariasMae.Name = "txtHabLiterariasMae"
        Me.txtHabLiterariasMae.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.200000762939453R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtHabLiterariasMae.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtHabLiterariasMae.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtHabLiterariasMae.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtHabLiterariasMae.Style.Color = System.Drawing.Color.Black
        Me.txtHabLiterariasMae.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtHabLiterariasMae.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtHabLiterariasMae.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtHabLiterariasMae, "txtHabLiterariasMae")
        Me.Panel15.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox14, Me.txtSituacaoProfissionalMae})
        Me.Panel15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(28.711320877075195R))
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.969999313354492R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox14.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999998927116394R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox14.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox14.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox14.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox14.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox14.Style.Color = System.Drawing.Color.Navy
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox14, "TextBox14")
        Me.txtSituacaoProfissionalMae.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtSituacaoProfissionalMae.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.7999998927116394R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtSituacaoProfissionalMae.Name = "txtSituacaoProfissionalMae"
        Me.txtSituacaoProfissionalMae.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.200201034545898R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtSituacaoProfissionalMae.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtSituacaoProfissionalMae.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSituacaoProfissionalMae.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtSituacaoProfissionalMae.Style.Color = System.Drawing.Color.Black
        Me.txtSituacaoProfissionalMae.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtSituacaoProfissionalMae.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtSituacaoProfissionalMae.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtSituacaoProfissionalMae, "txtSituacaoProfissionalMae")
        Me.Panel16.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox21, Me.txtSituacaoProfissionalPai})
        Me.Panel16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(28.309234619140625R))
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox21.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999998927116394R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox21.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox21.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox21.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox21.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox21.Style.Color = System.Drawing.Color.Navy
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox21, "TextBox21")
        Me.txtSituacaoProfissionalPai.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtSituacaoProfissionalPai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.7999998927116394R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtSituacaoProfissionalPai.Name = "txtSituacaoProfissionalPai"
        Me.txtSituacaoProfissionalPai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.200000762939453R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtSituacaoProfissionalPai.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtSituacaoProfissionalPai.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSituacaoProfissionalPai.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtSituacaoProfissionalPai.Style.Color = System.Drawing.Color.Black
        Me.txtSituacaoProfissionalPai.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtSituacaoProfissionalPai.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtSituacaoProfissionalPai.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtSituacaoProfissionalPai, "txtSituacaoProfissionalPai")
        Me.TextBox26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(29.70000457763672R))
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox26.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox26.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox26.Style.Color = System.Drawing.Color.Navy
        Me.TextBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox26, "TextBox26")
        Me.Panel17.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtSemHabPai, Me.txtIrmaoSim, Me.TextBox29, Me.txtIrmaoNao})
        Me.Panel17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.0051546096801758R), Telerik.Reporting.Drawing.Unit.Cm(29.700000762939453R))
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.989999771118164R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtSemHabPai.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtSemHabPai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtSemHabPai.Name = "txtSemHabPai"
        Me.txtSemHabPai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1612578630447388R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtSemHabPai.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtSemHabPai.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtSemHabPai.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSemHabPai.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtSemHabPai.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSemHabPai.Style.Color = System.Drawing.Color.Black
        Me.txtSemHabPai.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtSemHabPai.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtSemHabPai.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtSemHabPai, "txtSemHabPai")
        Me.txtIrmaoSim.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtIrmaoSim.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.1612578630447388R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtIrmaoSim.Name = "txtIrmaoSim"
        Me.txtIrmaoSim.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2121925354003906R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtIrmaoSim.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtIrmaoSim.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtIrmaoSim.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtIrmaoSim.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtIrmaoSim.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtIrmaoSim.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtIrmaoSim.Style.Color = System.Drawing.Color.Black
        Me.txtIrmaoSim.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtIrmaoSim.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtIrmaoSim.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtIrmaoSim, "txtIrmaoSim")
        Me.TextBox29.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.3734502792358398R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1612578630447388R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox29.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox29.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox29.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox29.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox29.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox29.Style.Color = System.Drawing.Color.Black
        Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox29, "TextBox29")
        Me.txtIrmaoNao.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtIrmaoNao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.5347082614898682R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtIrmaoNao.Name = "txtIrmaoNao"
        Me.txtIrmaoNao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2121925354003906R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtIrmaoNao.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtIrmaoNao.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtIrmaoNao.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtIrmaoNao.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtIrmaoNao.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtIrmaoNao.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtIrmaoNao.Style.Color = System.Drawing.Color.Black
        Me.txtIrmaoNao.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtIrmaoNao.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtIrmaoNao.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtIrmaoNao, "txtIrmaoNao")
        Me.Panel18.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox28, Me.txtNomesIrmaos})
        Me.Panel18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(30.100980758666992R))
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox28.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox28.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox28.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox28.Style.Color = System.Drawing.Color.Navy
        Me.TextBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox28, "TextBox28")
        Me.txtNomesIrmaos.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtNomesIrmaos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNomesIrmaos.Name = "txtNomesIrmaos"
        Me.txtNomesIrmaos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.966951370239258R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtNomesIrmaos.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtNomesIrmaos.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNomesIrmaos.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNomesIrmaos.Style.Color = System.Drawing.Color.Black
        Me.txtNomesIrmaos.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNomesIrmaos.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNomesIrmaos.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtNomesIrmaos, "txtNomesIrmaos")
        Me.TextBox32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(31.30000114440918R))
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.7498712539672852R), Telerik.Reporting.Drawing.Unit.Cm(0.50000011920928955R))
        Me.TextBox32.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox32.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
    End Sub
End Class
End Namespace

Namespace Relatorios.Alunos.EB008GarbeVex
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Relatorio))
        Me.TextBox130.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox130.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox130.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox130, "TextBox130")
        Me.TextBox135.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox135.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.097779273986816R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox135.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.470000267028809R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        Me.TextBox135.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox135.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox135.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox135.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox135.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox135.Style.Color = System.Drawing.Color.Black
        Me.TextBox135.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox135.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox135.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox135, "TextBox135")
        Me.Panel40.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox44, Me.txtGrauParentesco, Me.TextBox140})
        Me.Panel40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.40740659832954407R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.591022491455078R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        Me.TextBox44.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox44.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4855902194976807R), Telerik.Reporting.Drawing.Unit.Cm(0.40000036358833313R))
        Me.TextBox44.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox44.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox44.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox44.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox44.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox44.Style.Color = System.Drawing.Color.Navy
        Me.TextBox44.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox44.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox44.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox44, "TextBox44")
        Me.txtGrauParentesco.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtGrauParentesco.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.4855902194976807R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtGrauParentesco.Name = "txtGrauParentesco"
        Me.txtGrauParentesco.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.612087726593018R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtGrauParentesco.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtGrauParentesco.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtGrauParentesco.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtGrauParentesco.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtGrauParentesco.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtGrauParentesco.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtGrauParentesco.Style.Color = System.Drawing.Color.Black
        Me.txtGrauParentesco.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtGrauParentesco.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtGrauParentesco.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtGrauParentesco, "txtGrauParentesco")
        Me.TextBox140.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox140.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.097678184509277R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox140.Name = "TextBox140"
        Me.TextBox140.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.470000267028809R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        Me.TextBox140.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox140.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox140.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox140.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox140.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox140.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        resources.ApplyResources(Me.TextBox140, "TextBox140")
        Me.Panel60.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox156, Me.txtResidenciaEE, Me.TextBox166})
        Me.Panel60.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4133356511592865R), Telerik.Reporting.Drawing.Unit.Cm(1.203128457069397R))
        Me.Panel60.Name = "Panel60"
        Me.Panel60.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.59238624572754R), Telerik.Reporting.Drawing.Unit.Cm(0.40000140666961669R))
        Me.TextBox156.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox156.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox156.Name = "TextBox156"
        Me.TextBox156.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.497285008430481R), Telerik.Reporting.Drawing.Unit.Cm(0.40000140666961669R))
        Me.TextBox156.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox156.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox156.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox156.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox156.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox156.Style.Color = System.Drawing.Color.Navy
        Me.TextBox156.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox156.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox156.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox156, "TextBox156")
        Me.txtResidenciaEE.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtResidenciaEE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.497285008430481R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtResidenciaEE.Name = "txtResidenciaEE"
        Me.txtResidenciaEE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.594464302062988R), Telerik.Reporting.Drawing.Unit.Cm(0.40000140666961669R))
        Me.txtResidenciaEE.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtResidenciaEE.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtResidenciaEE.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtResidenciaEE.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtResidenciaEE.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtResidenciaEE.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtResidenciaEE.Style.Color = System.Drawing.Color.Black
        Me.txtResidenciaEE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtResidenciaEE.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtResidenciaEE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtResidenciaEE, "txtResidenciaEE")
        Me.TextBox166.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox166.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.09174919128418R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox166.Name = "TextBox166"
        Me.TextBox166.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.470000267028809R), Telerik.Reporting.Drawing.Unit.Cm(0.40000140666961669R))
        Me.TextBox166.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox166.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox166.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox166.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox166.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox166.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        resources.ApplyResources(Me.TextBox166, "TextBox166")
        Me.Panel61.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox167, Me.txtCodigoPostalEE, Me.TextBox169})
        Me.Panel61.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4082380533218384R), Telerik.Reporting.Drawing.Unit.Cm(1.6088100671768188R))
        Me.Panel61.Name = "Panel61"
        Me.Panel61.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.59748649597168R), Telerik.Reporting.Drawing.Unit.Cm(0.39662307500839233R))
        Me.TextBox167.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox167.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox167.Name = "TextBox167"
        Me.TextBox167.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.497285008430481R), Telerik.Reporting.Drawing.Unit.Cm(0.39662307500839233R))
        Me.TextBox167.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox167.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox167.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox167.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox167.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox167.Style.Color = System.Drawing.Color.Navy
        Me.TextBox167.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox167.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox167.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox167, "TextBox167")
        Me.txtCodigoPostalEE.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtCodigoPostalEE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.497285008430481R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtCodigoPostalEE.Name = "txtCodigoPostalEE"
        Me.txtCodigoPostalEE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.599559783935547R), Telerik.Reporting.Drawing.Unit.Cm(0.39662307500839233R))
        Me.txtCodigoPostalEE.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtCodigoPostalEE.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtCodigoPostalEE.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtCodigoPostalEE.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCodigoPostalEE.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtCodigoPostalEE.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtCodigoPostalEE.Style.Color = System.Drawing.Color.Black
        Me.txtCodigoPostalEE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtCodigoPostalEE.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtCodigoPostalEE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtCodigoPostalEE, "txtCodigoPostalEE")
        Me.TextBox169.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox169.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.096844673156738R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox169.Name = "TextBox169"
        Me.TextBox169.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.470000267028809R), Telerik.Reporting.Drawing.Unit.Cm(0.39662307500839233R))
        Me.TextBox169.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox169.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox169.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox169.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox169.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox169.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        resources.ApplyResources(Me.TextBox169, "TextBox169")
        Me.Panel3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox26})
        Me.Panel3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4073059558868408R), Telerik.Reporting.Drawing.Unit.Cm(2.8106617927551269R))
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.589876174926758R), Telerik.Reporting.Drawing.Unit.Cm(0.4892379939556122R))
        Me.TextBox26.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.589218139648438R), Telerik.Reporting.Drawing.Unit.Cm(0.4892379939556122R))
        Me.TextBox26.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox26.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox26.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox26.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox26.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox26.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        resources.ApplyResources(Me.TextBox26, "TextBox26")
        Me.txtNumBeneficiario.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.2224998474121094R), Telerik.Reporting.Drawing.Unit.Cm(5.9524993896484375R))
        Me.txtNumBeneficiario.Name = "txtNumBeneficiario"
        Me.txtNumBeneficiario.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.282583713531494R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.txtNumBeneficiario.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtNumBeneficiario.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNumBeneficiario.Style.Color = System.Drawing.Color.Black
        Me.txtNumBeneficiario.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNumBeneficiario.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtNumBeneficiario, "txtNumBeneficiario")
        Me.txtSistemaSaude.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.2224998474121094R), Telerik.Reporting.Drawing.Unit.Cm(5.0000004768371582R))
        Me.txtSistemaSaude.Name = "txtSistemaSaude"
        Me.txtSistemaSaude.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.282583713531494R), Telerik.Reporting.Drawing.Unit.Cm(0.76125842332839966R))
        Me.txtSistemaSaude.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtSistemaSaude.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtSistemaSaude.Style.Color = System.Drawing.Color.Black
        Me.txtSistemaSaude.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtSistemaSaude.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtSistemaSaude, "txtSistemaSaude")
        Me.TextBox61.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.63874340057373R), Telerik.Reporting.Drawing.Unit.Cm(5.9524993896484375R))
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.329840660095215R), Telerik.Reporting.Drawing.Unit.Cm(0.400003582239151R))
        Me.TextBox61.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox61.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox61.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox61.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox61.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox61.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox61, "TextBox61")
        Me.txt_SistemaSaude.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.02645833231508732R), Telerik.Reporting.Drawing.Unit.Cm(5.0000004768371582R))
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
        Me.txt_caixabranco1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.63874340057373R), Telerik.Reporting.Drawing.Unit.Cm(5.0000004768371582R))
        Me.txt_caixabranco1.Name = "txt_caixabranco1"
        Me.txt_caixabranco1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.3385562896728516R), Telerik.Reporting.Drawing.Unit.Cm(0.76125901937484741R))
        Me.txt_caixabranco1.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_caixabranco1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_caixabranco1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_caixabranco1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txt_caixabranco1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_caixabranco1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_caixabranco1, "txt_caixabranco1")
        Me.Panel12.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox23, Me.TextBox27, Me.txtNumSS, Me.TextBox25, Me.TextBox109, Me.txtNumCGA, Me.TextBox24})
        Me.Panel12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.212916374206543R), Telerik.Reporting.Drawing.Unit.Cm(6.561039924621582R))
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.77292251586914R), Telerik.Reporting.Drawing.Unit.Cm(0.79945409297943115R))
        Me.Panel12.Style.BorderColor.Left = System.Drawing.Color.Gainsboro
        Me.Panel12.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.Panel12.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8997995853424072R), Telerik.Reporting.Drawing.Unit.Cm(0.29959645867347717R))
        Me.TextBox23.Style.Color = System.Drawing.Color.Navy
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox23, "TextBox23")
        Me.TextBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.0354838371276855R), Telerik.Reporting.Drawing.Unit.Cm(-0.00020149350166320801R))
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.57683008909225464R), Telerik.Reporting.Drawing.Unit.Cm(0.29999944567680359R))
        Me.TextBox27.Style.Color = System.Drawing.Color.Navy
        Me.TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        resources.ApplyResources(Me.TextBox27, "TextBox27")
        Me.txtNumSS.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.630319595336914R), Telerik.Reporting.Drawing.Unit.Cm(-0.00020149350166320801R))
        Me.txtNumSS.Name = "txtNumSS"
        Me.txtNumSS.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1340608596801758R), Telerik.Reporting.Drawing.Unit.Cm(0.29999944567680359R))
        Me.txtNumSS.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtNumSS.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNumSS.Style.Color = System.Drawing.Color.Black
        Me.txtNumSS.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtNumSS.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtNumSS, "txtNumSS")
        Me.TextBox25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.29959645867347717R))
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4999988079071045R), Telerik.Reporting.Drawing.Unit.Cm(0.19980691373348236R))
        Me.TextBox25.Style.Color = System.Drawing.Color.Gray
        Me.TextBox25.Style.Font.Bold = True
        Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox25, "TextBox25")
        Me.TextBox109.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.053541660308838R), Telerik.Reporting.Drawing.Unit.Cm(0.4993544816970825R))
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.57683008909225464R), Telerik.Reporting.Drawing.Unit.Cm(0.30009958148002625R))
        Me.TextBox109.Style.Color = System.Drawing.Color.Navy
        Me.TextBox109.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox109.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        resources.ApplyResources(Me.TextBox109, "TextBox109")
        Me.txtNumCGA.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.635624885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.49940454959869385R))
        Me.txtNumCGA.Name = "txtNumCGA"
        Me.txtNumCGA.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1340615749359131R), Telerik.Reporting.Drawing.Unit.Cm(0.29999944567680359R))
        Me.txtNumCGA.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtNumCGA.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNumCGA.Style.Color = System.Drawing.Color.Black
        Me.txtNumCGA.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtNumCGA.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txtNumCGA, "txtNumCGA")
        Me.TextBox24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.49940335750579834R))
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8996994495391846R), Telerik.Reporting.Drawing.Unit.Cm(0.30000180006027222R))
        Me.TextBox24.Style.Color = System.Drawing.Color.Navy
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox24, "TextBox24")
        Me.txt_NID.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.02645833231508732R), Telerik.Reporting.Drawing.Unit.Cm(6.561039924621582R))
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
        Me.txt_NBeneficiario.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.02645833231508732R), Telerik.Reporting.Drawing.Unit.Cm(5.9524993896484375R))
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
        Me.Shape4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(17.599998474121094R))
        Me.Shape4.Name = "Shape4"
        Me.Shape4.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.012895584106445R), Telerik.Reporting.Drawing.Unit.Cm(0.29999890923500061R))
        Me.Shape4.Style.Color = System.Drawing.Color.Black
        Me.Shape5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.019999999552965164R), Telerik.Reporting.Drawing.Unit.Cm(18.800392150878906R))
        Me.Shape5.Name = "Shape5"
        Me.Shape5.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.012895584106445R), Telerik.Reporting.Drawing.Unit.Cm(0.29999890923500061R))
        Me.Shape5.Style.Color = System.Drawing.Color.Black
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(17.900196075439453R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.977296829223633R), Telerik.Reporting.Drawing.Unit.Cm(0.90019696950912476R))
        Me.TextBox15.Style.Color = System.Drawing.Color.Black
        Me.TextBox15.Style.Font.Bold = True
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Justify
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox15, "TextBox15")
        Me.pnlHabilitacoes.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox6, Me.TextBox11, Me.TextBox8, Me.TextBox12, Me.pnlSemHab, Me.pnlHab1Ciclo, Me.pnlHab2Ciclo, Me.pnlHab3Ciclo, Me.pnlHabSec, Me.pnlHabPosGraduacao, Me.pnlHabBacharelato, Me.pnlHabLicenciatura, Me.pnlHabMestrado, Me.pnlHabDoutoramento, Me.pnlHabOutra})
        Me.pnlHabilitacoes.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(19.200000762939453R))
        Me.pnlHabilitacoes.Name = "pnlHabilitacoes"
        Me.pnlHabilitacoes.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(6.9000000953674316R))
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.6400003433227539R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3535075187683105R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.TextBox6.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox6, "TextBox6")
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.59461498260498R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3002183437347412R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.TextBox11.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox11, "TextBox11")
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.100000381469727R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3948347568511963R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.TextBox8.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox8, "TextBox8")
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.019999999552965164R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5998010635375977R), Telerik.Reporting.Drawing.Unit.Cm(0.40000301599502563R))
        Me.TextBox12.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox12.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox12.Style.Color = System.Drawing.Color.Navy
        Me.TextBox12.Style.Font.Bold = True
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.TextBox12, "TextBox12")
        Me.pnlSemHab.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox59, Me.txtSemHabPai, Me.TextBox62, Me.txtSemHabMae, Me.TextBox64, Me.txtSemHabEE, Me.TextBox66})
        Me.pnlSemHab.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.pnlSemHab.Name = "pnlSemHab"
        Me.pnlSemHab.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.899999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.39999926090240479R))
        Me.TextBox59.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox59.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox59.Name = "TextBox59"
    End Sub
End Class
End Namespace

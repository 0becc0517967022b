Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Reporting.Common

Namespace Relatorios.Alunos.EB15_sub2
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart5()
        Dim FormattingRule10 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim TableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup31 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup32 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup33 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup34 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup35 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup36 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup37 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup38 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim FormattingRule11 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
                Me.txtClass2.Style.Font.Bold = True
                Me.txtClass2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
                Me.txtClass2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
                Me.txtClass2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
                Me.txtClass2.Value = ""
                Me.txtClass3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.161558151245117R), Telerik.Reporting.Drawing.Unit.Cm(2.3999991416931152R))
                Me.txtClass3.Name = "txtClass3"
                Me.txtClass3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.249800682067871R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R))
                Me.txtClass3.Style.BackgroundColor = System.Drawing.Color.White
                Me.txtClass3.Style.BorderColor.Default = System.Drawing.Color.Navy
                Me.txtClass3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
                Me.txtClass3.Style.Color = System.Drawing.Color.Navy
                Me.txtClass3.Style.Font.Bold = True
                Me.txtClass3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
                Me.txtClass3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
                Me.txtClass3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
                Me.txtClass3.Value = ""
                Me.txtClass4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.41156005859375R), Telerik.Reporting.Drawing.Unit.Cm(2.4000000953674316R))
                Me.txtClass4.Name = "txtClass4"
                Me.txtClass4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.249997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R))
                Me.txtClass4.Style.BackgroundColor = System.Drawing.Color.White
                Me.txtClass4.Style.BorderColor.Default = System.Drawing.Color.Navy
                Me.txtClass4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
                Me.txtClass4.Style.Color = System.Drawing.Color.Navy
                Me.txtClass4.Style.Font.Bold = True
                Me.txtClass4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
                Me.txtClass4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
                Me.txtClass4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
                Me.txtClass4.Value = ""
                Me.TextBox73.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.411659240722656R), Telerik.Reporting.Drawing.Unit.Cm(3.0999996662139893R))
                Me.TextBox73.Name = "TextBox73"
                Me.TextBox73.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.249997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R))
                Me.TextBox73.Style.BackgroundColor = System.Drawing.Color.White
                Me.TextBox73.Style.BorderColor.Default = System.Drawing.Color.Navy
                Me.TextBox73.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
                Me.TextBox73.Style.Color = System.Drawing.Color.Navy
                Me.TextBox73.Style.Font.Bold = True
                Me.TextBox73.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
                Me.TextBox73.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
                Me.TextBox73.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
                Me.TextBox73.Value = ""
                Me.TextBox74.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.161558151245117R), Telerik.Reporting.Drawing.Unit.Cm(3.0999996662139893R))
                Me.TextBox74.Name = "TextBox74"
                Me.TextBox74.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.249800682067871R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R))
                Me.TextBox74.Style.BackgroundColor = System.Drawing.Color.White
                Me.TextBox74.Style.BorderColor.Default = System.Drawing.Color.Navy
                Me.TextBox74.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
                Me.TextBox74.Style.Color = System.Drawing.Color.Navy
                Me.TextBox74.Style.Font.Bold = True
                Me.TextBox74.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
                Me.TextBox74.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
                Me.TextBox74.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
                Me.TextBox74.Value = ""
                Me.TextBox75.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.911859512329102R), Telerik.Reporting.Drawing.Unit.Cm(3.0999996662139893R))
                Me.TextBox75.Name = "TextBox75"
                Me.TextBox75.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.2494988441467285R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R))
                Me.TextBox75.Style.BackgroundColor = System.Drawing.Color.White
                Me.TextBox75.Style.BorderColor.Default = System.Drawing.Color.Navy
                Me.TextBox75.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
                Me.TextBox75.Style.Color = System.Drawing.Color.Navy
                Me.TextBox75.Style.Font.Bold = True
                Me.TextBox75.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
                Me.TextBox75.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
                Me.TextBox75.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
                Me.TextBox75.Value = ""
                Me.TextBox76.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.661558628082275R), Telerik.Reporting.Drawing.Unit.Cm(3.0999996662139893R))
                Me.TextBox76.Name = "TextBox76"
                Me.TextBox76.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.250100612640381R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R))
                Me.TextBox76.Style.BackgroundColor = System.Drawing.Color.White
                Me.TextBox76.Style.BorderColor.Default = System.Drawing.Color.Navy
                Me.TextBox76.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
                Me.TextBox76.Style.Color = System.Drawing.Color.Navy
                Me.TextBox76.Style.Font.Bold = True
                Me.TextBox76.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
                Me.TextBox76.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
                Me.TextBox76.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
                Me.TextBox76.Value = ""
                Me.TextBox77.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(3.1000001430511475R))
                Me.TextBox77.Name = "TextBox77"
                Me.TextBox77.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.661257743835449R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R))
                Me.TextBox77.Style.BackgroundColor = System.Drawing.Color.Navy
                Me.TextBox77.Style.BorderColor.Default = System.Drawing.Color.Navy
                Me.TextBox77.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
                Me.TextBox77.Style.Color = System.Drawing.Color.White
                Me.TextBox77.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
                Me.TextBox77.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
                Me.TextBox77.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
                Me.TextBox77.Value = "Rubrica"
                Me.groupFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229171931743622R)
                Me.groupFooterSection1.Name = "groupFooterSection1"
                Me.groupFooterSection1.Style.Visible = False
                FormattingRule10.Filters.Add(New Telerik.Reporting.Filter("=Fields.aMaisDe4anos", Telerik.Reporting.FilterOperator.Equal, "false"))
                FormattingRule10.Style.Visible = False
                Me.groupHeaderSection1.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule10})
                Me.groupHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(4.000000476837158R)
                Me.groupHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox3, Me.TextBox10, Me.TextBox11, Me.TextBox12, Me.TextBox13, Me.txtClass8, Me.txtClass7, Me.txtClass6, Me.txtClass5, Me.TextBox18, Me.Table2})
                Me.groupHeaderSection1.Name = "groupHeaderSection1"
                Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(3.200000047683716R))
                Me.TextBox3.Name = "TextBox3"
                Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.661257743835449R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R))
                Me.TextBox3.Style.BackgroundColor = System.Drawing.Color.Navy
                Me.TextBox3.Style.BorderColor.Default = System.Drawing.Color.Navy
                Me.TextBox3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
                Me.TextBox3.Style.Color = System.Drawing.Color.White
                Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
                Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
                Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
                Me.TextBox3.Value = "Rubrica"
                Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.661558628082275R), Telerik.Reporting.Drawing.Unit.Cm(3.200000047683716R))
                Me.TextBox10.Name = "TextBox10"
                Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.250100612640381R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R))
                Me.TextBox10.Style.BackgroundColor = System.Drawing.Color.White
                Me.TextBox10.Style.BorderColor.Default = System.Drawing.Color.Navy
                Me.TextBox10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
                Me.TextBox10.Style.Color = System.Drawing.Color.Navy
                Me.TextBox10.Style.Font.Bold = True
                Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
                Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
                Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
                Me.TextBox10.Value = ""
                Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.911859512329102R), Telerik.Reporting.Drawing.Unit.Cm(3.200000047683716R))
                Me.TextBox11.Name = "TextBox11"
                Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.2494988441467285R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R))
                Me.TextBox11.Style.BackgroundColor = System.Drawing.Color.White
                Me.TextBox11.Style.BorderColor.Default = System.Drawing.Color.Navy
                Me.TextBox11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
                Me.TextBox11.Style.Color = System.Drawing.Color.Navy
                Me.TextBox11.Style.Font.Bold = True
                Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
                Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
                Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
                Me.TextBox11.Value = ""
                Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.161558151245117R), Telerik.Reporting.Drawing.Unit.Cm(3.200000047683716R))
                Me.TextBox12.Name = "TextBox12"
                Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.249800682067871R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R))
                Me.TextBox12.Style.BackgroundColor = System.Drawing.Color.White
                Me.TextBox12.Style.BorderColor.Default = System.Drawing.Color.Navy
                Me.TextBox12.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
                Me.TextBox12.Style.Color = System.Drawing.Color.Navy
                Me.TextBox12.Style.Font.Bold = True
                Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
                Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
                Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
                Me.TextBox12.Value = ""
                Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.411659240722656R), Telerik.Reporting.Drawing.Unit.Cm(3.200000047683716R))
                Me.TextBox13.Name = "TextBox13"
                Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.249997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R))
                Me.TextBox13.Style.BackgroundColor = System.Drawing.Color.White
                Me.TextBox13.Style.BorderColor.Default = System.Drawing.Color.Navy
                Me.TextBox13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
                Me.TextBox13.Style.Color = System.Drawing.Color.Navy
                Me.TextBox13.Style.Font.Bold = True
                Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
                Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
                Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
                Me.TextBox13.Value = ""
                Me.txtClass8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.411659240722656R), Telerik.Reporting.Drawing.Unit.Cm(2.4856250286102295R))
                Me.txtClass8.Name = "txtClass8"
                Me.txtClass8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.249997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R))
                Me.txtClass8.Style.BackgroundColor = System.Drawing.Color.White
                Me.txtClass8.Style.BorderColor.Default = System.Drawing.Color.Navy
                Me.txtClass8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
                Me.txtClass8.Style.Color = System.Drawing.Color.Navy
                Me.txtClass8.Style.Font.Bold = True
                Me.txtClass8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
                Me.txtClass8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
                Me.txtClass8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
                Me.txtClass8.Value = ""
                Me.txtClass7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.161558151245117R), Telerik.Reporting.Drawing.Unit.Cm(2.4856250286102295R))
                Me.txtClass7.Name = "txtClass7"
                Me.txtClass7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.249800682067871R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R))
                Me.txtClass7.Style.BackgroundColor = System.Drawing.Color.White
                Me.txtClass7.Style.BorderColor.Default = System.Drawing.Color.Navy
                Me.txtClass7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
                Me.txtClass7.Style.Color = System.Drawing.Color.Navy
                Me.txtClass7.Style.Font.Bold = True
                Me.txtClass7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
                Me.txtClass7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
                Me.txtClass7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
                Me.txtClass7.Value = ""
                Me.txtClass6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.911558151245117R), Telerik.Reporting.Drawing.Unit.Cm(2.4856250286102295R))
                Me.txtClass6.Name = "txtClass6"
                Me.txtClass6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.249800682067871R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R))
                Me.txtClass6.Style.BackgroundColor = System.Drawing.Color.White
                Me.txtClass6.Style.BorderColor.Default = System.Drawing.Color.Navy
                Me.txtClass6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
                Me.txtClass6.Style.Color = System.Drawing.Color.Navy
                Me.txtClass6.Style.Font.Bold = True
                Me.txtClass6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
                Me.txtClass6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
                Me.txtClass6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
                Me.txtClass6.Value = ""
                Me.txtClass5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.661757946014404R), Telerik.Reporting.Drawing.Unit.Cm(2.4856250286102295R))
                Me.txtClass5.Name = "txtClass5"
                Me.txtClass5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.249901294708252R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R))
                Me.txtClass5.Style.BackgroundColor = System.Drawing.Color.White
                Me.txtClass5.Style.BorderColor.Default = System.Drawing.Color.Navy
                Me.txtClass5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
                Me.txtClass5.Style.Color = System.Drawing.Color.Navy
                Me.txtClass5.Style.Font.Bold = True
                Me.txtClass5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
                Me.txtClass5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
                Me.txtClass5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
                Me.txtClass5.Value = ""
                Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.4856250286102295R))
                Me.TextBox18.Name = "TextBox18"
                Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.661157608032227R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R))
                Me.TextBox18.Style.BackgroundColor = System.Drawing.Color.Navy
                Me.TextBox18.Style.BorderColor.Default = System.Drawing.Color.Navy
                Me.TextBox18.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
                Me.TextBox18.Style.Color = System.Drawing.Color.White
                Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
                Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
                Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
                Me.TextBox18.Value = "Resultado Final de Ano/Ciclo"
                Me.Table2.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=ReportItem.DataObject"))
                Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(6.660000801086426R)))
                Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7500002384185791R)))
                Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7499998211860657R)))
                Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7499998211860657R)))
                Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7499998211860657R)))
                Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7499998211860657R)))
                Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7499998211860657R)))
                Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7500002384185791R)))
                Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7500002384185791R)))
                Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7499998211860657R)))
                Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7499998211860657R)))
                Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7500002384185791R)))
                Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7499998211860657R)))
                Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7500002384185791R)))
                Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7499998211860657R)))
                Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7500002384185791R)))
                Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7500002384185791R)))
                Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7500002384185791R)))
                Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7500002384185791R)))
                Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7500002384185791R)))
                Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7500002384185791R)))
                Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7500002384185791R)))
                Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7500002384185791R)))
                Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7500002384185791R)))
                Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7500002384185791R)))
                Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7500002384185791R)))
                Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7500002384185791R)))
                Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7500002384185791R)))
                Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7500002384185791R)))
                Me.Table2.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R)))
                Me.Table2.Body.SetCellContent(0, 1, Me.TextBox19)
                Me.Table2.Body.SetCellContent(0, 2, Me.TextBox20)
                Me.Table2.Body.SetCellContent(0, 3, Me.TextBox21)
                Me.Table2.Body.SetCellContent(0, 14, Me.TextBox22)
                Me.Table2.Body.SetCellContent(0, 13, Me.TextBox23)
                Me.Table2.Body.SetCellContent(0, 12, Me.TextBox24)
                Me.Table2.Body.SetCellContent(0, 11, Me.TextBox25)
                Me.Table2.Body.SetCellContent(0, 10, Me.TextBox26)
                Me.Table2.Body.SetCellContent(0, 9, Me.TextBox27)
                Me.Table2.Body.SetCellContent(0, 8, Me.TextBox28)
                Me.Table2.Body.SetCellContent(0, 7, Me.TextBox29)
                Me.Table2.Body.SetCellContent(0, 6, Me.TextBox30)
                Me.Table2.Body.SetCellContent(0, 5, Me.TextBox31)
                Me.Table2.Body.SetCellContent(0, 4, Me.TextBox32)
                Me.Table2.Body.SetCellContent(0, 15, Me.TextBox33)
                Me.Table2.Body.SetCellContent(0, 28, Me.TextBox34)
                Me.Table2.Body.SetCellContent(0, 27, Me.TextBox35)
                Me.Table2.Body.SetCellContent(0, 26, Me.TextBox36)
                Me.Table2.Body.SetCellContent(0, 25, Me.TextBox38)
                Me.Table2.Body.SetCellContent(0, 24, Me.TextBox40)
                Me.Table2.Body.SetCellContent(0, 23, Me.TextBox41)
                Me.Table2.Body.SetCellContent(0, 22, Me.TextBox42)
                Me.Table2.Body.SetCellContent(0, 21, Me.TextBox43)
                Me.Table2.Body.SetCellContent(0, 20, Me.TextBox44)
                Me.Table2.Body.SetCellContent(0, 19, Me.TextBox45)
                Me.Table2.Body.SetCellContent(0, 18, Me.TextBox46)
                Me.Table2.Body.SetCellContent(0, 17, Me.TextBox47)
                Me.Table2.Body.SetCellContent(0, 16, Me.TextBox48)
                Me.Table2.Body.SetCellContent(0, 0, Me.TextBox49)
                TableGroup1.Name = "tableGroup"
                TableGroup1.ReportItem = Me.TextBox50
                TableGroup4.Name = "group30"
                TableGroup4.ReportItem = Me.TextBox51
                TableGroup5.Name = "group31"
                TableGroup5.ReportItem = Me.TextBox52
                TableGroup6.Name = "group32"
                TableGroup6.ReportItem = Me.TextBox53
                TableGroup7.Name = "group33"
                TableGroup7.ReportItem = Me.TextBox54
                TableGroup8.Name = "group34"
                TableGroup8.ReportItem = Me.TextBox55
                TableGroup9.Name = "group35"
                TableGroup9.ReportItem = Me.TextBox56
                TableGroup10.Name = "group36"
                TableGroup10.ReportItem = Me.TextBox57
                TableGroup3.ChildGroups.Add(TableGroup4)
                TableGroup3.ChildGroups.Add(TableGroup5)
                TableGroup3.ChildGroups.Add(TableGroup6)
                TableGroup3.ChildGroups.Add(TableGroup7)
                TableGroup3.ChildGroups.Add(TableGroup8)
                TableGroup3.ChildGroups.Add(TableGroup9)
                TableGroup3.ChildGroups.Add(TableGroup10)
                TableGroup3.Name = "group61"
                TableGroup3.ReportItem = Me.txtAno5
                TableGroup2.ChildGroups.Add(TableGroup3)
                TableGroup2.Name = "tableGroup1"
                TableGroup2.ReportItem = Me.txtAnoEscolar5
                TableGroup13.Name = "group37"
                TableGroup13.ReportItem = Me.TextBox60
                TableGroup14.Name = "group38"
                TableGroup14.ReportItem = Me.TextBox61
                TableGroup15.Name = "group39"
                TableGroup15.ReportItem = Me.TextBox62
                TableGroup16.Name = "group40"
                TableGroup16.ReportItem = Me.TextBox63
                TableGroup17.Name = "group41"
                TableGroup17.ReportItem = Me.TextBox64
                TableGroup18.Name = "group42"
                TableGroup18.ReportItem = Me.TextBox65
                TableGroup19.Name = "group43"
                TableGroup19.ReportItem = Me.TextBox66
                TableGroup12.ChildGroups.Add(TableGroup13)
                TableGroup12.ChildGroups.Add(TableGroup14)
                TableGroup12.ChildGroups.Add(TableGroup15)
                TableGroup12.ChildGroups.Add(TableGroup16)
                TableGroup12.ChildGroups.Add(TableGroup17)
                TableGroup12.ChildGroups.Add(TableGroup18)
                TableGroup12.ChildGroups.Add(TableGroup19)
                TableGroup12.Name = "group68"
                TableGroup12.ReportItem = Me.txtAno6
                TableGroup11.ChildGroups.Add(TableGroup12)
                TableGroup11.Name = "group8"
                TableGroup11.ReportItem = Me.txtAnoEscolar6
                TableGroup22.Name = "group44"
                TableGroup22.ReportItem = Me.TextBox97
                TableGroup23.Name = "group45"
                TableGroup23.ReportItem = Me.TextBox119
                TableGroup24.Name = "group46"
                TableGroup24.ReportItem = Me.TextBox121
                TableGroup25.Name = "group47"
                TableGroup25.ReportItem = Me.TextBox123
                TableGroup26.Name = "group48"
                TableGroup26.ReportItem = Me.TextBox125
                TableGroup27.Name = "group49"
                TableGroup27.ReportItem = Me.TextBox127
                TableGroup28.Name = "group50"
                TableGroup28.ReportItem = Me.TextBox128
                TableGroup21.ChildGroups.Add(TableGroup22)
                TableGroup21.ChildGroups.Add(TableGroup23)
                TableGroup21.ChildGroups.Add(TableGroup24)
                TableGroup21.ChildGroups.Add(TableGroup25)
                TableGroup21.ChildGroups.Add(TableGroup26)
                TableGroup21.ChildGroups.Add(TableGroup27)
                TableGroup21.ChildGroups.Add(TableGroup28)
                TableGroup21.Name = "group75"
                TableGroup21.ReportItem = Me.txtAno7
                TableGroup20.ChildGroups.Add(TableGroup21)
                TableGroup20.Name = "group13"
                TableGroup20.ReportItem = Me.txtAnoEscolar7
                TableGroup31.Name = "group51"
                TableGroup31.ReportItem = Me.TextBox131
                TableGroup32.Name = "group52"
                TableGroup32.ReportItem = Me.TextBox132
                TableGroup33.Name = "group53"
                TableGroup33.ReportItem = Me.TextBox133
                TableGroup34.Name = "group54"
                TableGroup34.ReportItem = Me.TextBox134
                TableGroup35.Name = "group55"
                TableGroup35.ReportItem = Me.TextBox135
                TableGroup36.Name = "group56"
                TableGroup36.ReportItem = Me.TextBox136
                TableGroup37.Name = "group57"
                TableGroup37.ReportItem = Me.TextBox137
                TableGroup30.ChildGroups.Add(TableGroup31)
                TableGroup30.ChildGroups.Add(TableGroup32)
                TableGroup30.ChildGroups.Add(TableGroup33)
                TableGroup30.ChildGroups.Add(TableGroup34)
                TableGroup30.ChildGroups.Add(TableGroup35)
                TableGroup30.ChildGroups.Add(TableGroup36)
                TableGroup30.ChildGroups.Add(TableGroup37)
                TableGroup30.Name = "group82"
                TableGroup30.ReportItem = Me.txtAno8
                TableGroup29.ChildGroups.Add(TableGroup30)
                TableGroup29.Name = "group22"
                TableGroup29.ReportItem = Me.txtAnoEscolar8
                Me.Table2.ColumnGroups.Add(TableGroup1)
                Me.Table2.ColumnGroups.Add(TableGroup2)
                Me.Table2.ColumnGroups.Add(TableGroup11)
                Me.Table2.ColumnGroups.Add(TableGroup20)
                Me.Table2.ColumnGroups.Add(TableGroup29)
                Me.Table2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox19, Me.TextBox20, Me.TextBox21, Me.TextBox22, Me.TextBox23, Me.TextBox24, Me.TextBox25, Me.TextBox26, Me.TextBox27, Me.TextBox28, Me.TextBox29, Me.TextBox30, Me.TextBox31, Me.TextBox32, Me.TextBox33, Me.TextBox34, Me.TextBox35, Me.TextBox36, Me.TextBox38, Me.TextBox40, Me.TextBox41, Me.TextBox42, Me.TextBox43, Me.TextBox44, Me.TextBox45, Me.TextBox46, Me.TextBox47, Me.TextBox48, Me.TextBox49, Me.TextBox50, Me.txtAnoEscolar5, Me.txtAno5, Me.TextBox51, Me.TextBox52, Me.TextBox53, Me.TextBox54, Me.TextBox55, Me.TextBox56, Me.TextBox57, Me.txtAnoEscolar6, Me.txtAno6, Me.TextBox60, Me.TextBox61, Me.TextBox62, Me.TextBox63, Me.TextBox64, Me.TextBox65, Me.TextBox66, Me.txtAnoEscolar7, Me.txtAno7, Me.TextBox97, Me.TextBox119, Me.TextBox121, Me.TextBox123, Me.TextBox125, Me.TextBox127, Me.TextBox128, Me.txtAnoEscolar8, Me.txtAno8, Me.TextBox131, Me.TextBox132, Me.TextBox133, Me.TextBox134, Me.TextBox135, Me.TextBox136, Me.TextBox137})
                Me.Table2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.19999989867210388R))
                Me.Table2.Name = "Table2"
                TableGroup38.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
                TableGroup38.Name = "detailTableGroup"
                Me.Table2.RowGroups.Add(TableGroup38)
                Me.Table2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.659997940063477R), Telerik.Reporting.Drawing.Unit.Cm(2.1000001430511475R))
                Me.Table2.Style.BorderColor.Default = System.Drawing.Color.Silver
                Me.Table2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
                Me.Table2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
                FormattingRule11.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
                FormattingRule11.Style.Color = System.Drawing.Color.Navy
                FormattingRule11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
                FormattingRule11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
                Me.TextBox19.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule11})
                Me.TextBox19.Name = "TextBox19"
                Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7500000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
                Me.TextBox19.Style.BackgroundColor = System.Drawing.Color.White
                Me.TextBox19.Style.BorderColor.Default = System.Drawing.Color.Silver
                Me.TextBox19.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
                Me.TextBox19.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
                Me.TextBox19.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
                Me.TextBox19.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
                Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
                Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
                Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
                Me.TextBox19.Value = "= Fields.PrimeiroPeriodo5"
    End Sub
End Class
End Namespace

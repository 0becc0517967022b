Namespace Relatorios.Alunos
Partial Public Class EB231
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart5()
        '
        'TextBox150
        '
        Me.TextBox150.Value = "= Fields.Filiacao2.LocalTrabalho"
        '
        'TextBox151
        '
        Me.TextBox151.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(13.10578441619873), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(2.999999761581421), Telerik.Reporting.Drawing.Unit))
        Me.TextBox151.Name = "TextBox151"
        Me.TextBox151.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(5.885409832000732), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.39999982714653015), Telerik.Reporting.Drawing.Unit))
        Me.TextBox151.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox151.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox151.Style.Color = System.Drawing.Color.Black
        Me.TextBox151.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox151.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox151.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox151.Value = "= Fields.Filiacao2.Funcao"
        '
        'TextBox152
        '
        Me.TextBox152.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(9.8987398147583), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(2.999999761581421), Telerik.Reporting.Drawing.Unit))
        Me.TextBox152.Name = "TextBox152"
        Me.TextBox152.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(3.1991655826568604), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.3999996483325958), Telerik.Reporting.Drawing.Unit))
        Me.TextBox152.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox152.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox152.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox152.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox152.Style.Color = System.Drawing.Color.White
        Me.TextBox152.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox152.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox152.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox152.Value = "Função"
        '
        'TextBox153
        '
        Me.TextBox153.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(2.999999761581421), Telerik.Reporting.Drawing.Unit))
        Me.TextBox153.Name = "TextBox153"
        Me.TextBox153.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(1.9944549798965454), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645), Telerik.Reporting.Drawing.Unit))
        Me.TextBox153.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox153.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox153.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox153.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox153.Style.Color = System.Drawing.Color.White
        Me.TextBox153.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox153.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox153.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox153.Value = "Email"
        '
        'TextBox154
        '
        Me.TextBox154.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(1.9956468343734741), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(2.999999761581421), Telerik.Reporting.Drawing.Unit))
        Me.TextBox154.Name = "TextBox154"
        Me.TextBox154.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(7.466335773468018), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.39999982714653015), Telerik.Reporting.Drawing.Unit))
        Me.TextBox154.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox154.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox154.Style.Color = System.Drawing.Color.Black
        Me.TextBox154.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox154.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox154.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox154.Value = "= Fields.Filiacao2.Email"
        '
        'TextBox155
        '
        Me.TextBox155.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(1.9956468343734741), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(3.500001907348633), Telerik.Reporting.Drawing.Unit))
        Me.TextBox155.Name = "TextBox155"
        Me.TextBox155.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(7.47534704208374), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.39999982714653015), Telerik.Reporting.Drawing.Unit))
        Me.TextBox155.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox155.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox155.Style.Color = System.Drawing.Color.Black
        Me.TextBox155.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox155.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox155.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox155.Value = "= Fields.Filiacao2.TelefonesPessoais"
        '
        'TextBox156
        '
        Me.TextBox156.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(3.500001907348633), Telerik.Reporting.Drawing.Unit))
        Me.TextBox156.Name = "TextBox156"
        Me.TextBox156.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(1.9944549798965454), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645), Telerik.Reporting.Drawing.Unit))
        Me.TextBox156.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox156.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox156.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox156.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox156.Style.Color = System.Drawing.Color.White
        Me.TextBox156.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox156.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox156.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox156.Value = "Telef. pess."
        '
        'TextBox157
        '
        Me.TextBox157.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(9.895416259765625), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(3.500001907348633), Telerik.Reporting.Drawing.Unit))
        Me.TextBox157.Name = "TextBox157"
        Me.TextBox157.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(3.1991655826568604), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.3999996483325958), Telerik.Reporting.Drawing.Unit))
        Me.TextBox157.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox157.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox157.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox157.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox157.Style.Color = System.Drawing.Color.White
        Me.TextBox157.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox157.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox157.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox157.Value = "Telef. ent. empregadora"
        '
        'TextBox158
        '
        Me.TextBox158.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(13.096874237060547), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(3.500001907348633), Telerik.Reporting.Drawing.Unit))
        Me.TextBox158.Name = "TextBox158"
        Me.TextBox158.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(5.894218444824219), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.39999982714653015), Telerik.Reporting.Drawing.Unit))
        Me.TextBox158.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox158.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox158.Style.Color = System.Drawing.Color.Black
        Me.TextBox158.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox158.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox158.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox158.Value = "= Fields.Filiacao2.TelefoneLocalTrabalho"
        '
        'grpHeaderOutrosDados
        '
        Me.grpHeaderOutrosDados.Height = Telerik.Reporting.Drawing.Unit.Cm(4.391731262207031R)
        Me.grpHeaderOutrosDados.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox159, Me.TextBox160, Me.TextBox161, Me.TextBox162, Me.TextBox163, Me.Panel7, Me.Panel3, Me.Panel6, Me.Panel5, Me.Panel10, Me.Panel4})
        Me.grpHeaderOutrosDados.KeepTogether = False
        Me.grpHeaderOutrosDados.Name = "grpHeaderOutrosDados"
        '
        'TextBox159
        '
        Me.TextBox159.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.19999855756759644R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox159.Name = "TextBox159"
        Me.TextBox159.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox159.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox159.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.TextBox159.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox159.Style.Color = System.Drawing.Color.Navy
        Me.TextBox159.Style.Font.Bold = True
        Me.TextBox159.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox159.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox159.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox159.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox159.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox159.Value = "OUTROS DADOS"
        '
        'TextBox160
        '
        Me.TextBox160.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.717563807964325R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox160.Name = "TextBox160"
        Me.TextBox160.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(4.499999523162842R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox160.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox160.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox160.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox160.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox160.Style.Color = System.Drawing.Color.White
        Me.TextBox160.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox160.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox160.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox160.Value = "Escola que frequentou no ano anterior"
        '
        'TextBox161
        '
        Me.TextBox161.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(4.500199317932129R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.717563807964325R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox161.Name = "TextBox161"
        Me.TextBox161.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(10.186280250549316R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.39999982714653015R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox161.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox161.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox161.Style.Color = System.Drawing.Color.Black
        Me.TextBox161.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox161.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox161.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox161.Value = "= Fields.OutrosDados.EscolaFrequentouAnoAnterior"
        '
        'TextBox162
        '
        Me.TextBox162.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(17.000198364257812R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.717563807964325R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox162.Name = "TextBox162"
        Me.TextBox162.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.3999996483325958R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox162.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox162.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox162.Style.Color = System.Drawing.Color.Black
        Me.TextBox162.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox162.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox162.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox162.Value = "= Fields.OutrosDados.NivelAnterior"
        '
        'TextBox163
        '
        Me.TextBox163.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(15.005546569824219R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.717563807964325R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox163.Name = "TextBox163"
        Me.TextBox163.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(1.9944525957107544R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.4000001847743988R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox163.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox163.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox163.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox163.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox163.Style.Color = System.Drawing.Color.White
        Me.TextBox163.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox163.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox163.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox163.Value = "Nível anterior"
        '
        'Panel7
        '
        Me.Panel7.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox193, Me.TextBox194, Me.TextBox195, Me.TextBox196, Me.TextBox197, Me.TextBox198, Me.TextBox199})
        Me.Panel7.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(11.139769554138184R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(1.2546478509902954R), Telerik.Reporting.Drawing.Unit))
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(7.860428810119629R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(1.5000017881393433R), Telerik.Reporting.Drawing.Unit))
        Me.Panel7.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Panel7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        '
        'TextBox193
        '
        Me.TextBox193.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox193.Name = "TextBox193"
        Me.TextBox193.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(7.860429763793945R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox193.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox193.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox193.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox193.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox193.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox193.Style.Color = System.Drawing.Color.Navy
        Me.TextBox193.Style.Font.Bold = False
        Me.TextBox193.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox193.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox193.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox193.Value = "Tem irmãos no colégio?"
        '
        'TextBox194
        '
        Me.TextBox194.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(2.8002004623413086R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox194.Name = "TextBox194"
        Me.TextBox194.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox194.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox194.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox194.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox194.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox194.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox194.Style.Color = System.Drawing.Color.Black
        Me.TextBox194.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox194.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox194.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox194.Value = "= Fields.OutrosDados.TemIrmaosColegio_Sim"
        '
        'TextBox195
        '
        Me.TextBox195.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox195.Name = "TextBox195"
        Me.TextBox195.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(2.700000047683716R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox195.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox195.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox195.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox195.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox195.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox195.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox195.Style.Color = System.Drawing.Color.White
        Me.TextBox195.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox195.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox195.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox195.Value = "Sim"
        '
        'TextBox196
        '
        Me.TextBox196.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.10000035166740417R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.9999992251396179R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox196.Name = "TextBox196"
        Me.TextBox196.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(2.700000286102295R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.3999996483325958R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox196.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox196.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox196.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox196.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox196.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox196.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox196.Style.Color = System.Drawing.Color.White
        Me.TextBox196.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox196.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox196.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox196.Value = "Não"
        '
        'TextBox197
        '
        Me.TextBox197.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(2.8002004623413086R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.9999992251396179R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox197.Name = "TextBox197"
        Me.TextBox197.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox197.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox197.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox197.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox197.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox197.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox197.Style.Color = System.Drawing.Color.Black
        Me.TextBox197.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox197.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox197.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox197.Value = "= Fields.OutrosDados.TemIrmaosColegio_Nao"
        '
        'TextBox198
        '
        Me.TextBox198.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(6.300199031829834R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox198.Name = "TextBox198"
        Me.TextBox198.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(1.4629199504852295R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.3999996483325958R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox198.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox198.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox198.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox198.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox198.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox198.Style.Color = System.Drawing.Color.Black
        Me.TextBox198.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox198.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox198.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox198.Value = "= IIF(Fields.OutrosDados.TemIrmaosColegio_Numeros > 0, CStr(Fields.OutrosDados.T" & _
    "emIrmaosColegio_Numeros), """")"
        '
        'TextBox199
        '
        Me.TextBox199.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(3.5999999046325684R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox199.Name = "TextBox199"
        Me.TextBox199.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(2.700000047683716R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox199.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox199.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox199.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox199.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox199.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox199.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox199.Style.Color = System.Drawing.Color.White
        Me.TextBox199.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox199.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox199.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox199.Value = "Número"
        '
        'Panel3
        '
        Me.Panel3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox166, Me.TextBox165, Me.TextBox167, Me.TextBox168, Me.TextBox169})
        Me.Panel3.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.01895071566104889R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(1.2546478509902954R), Telerik.Reporting.Drawing.Unit))
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(3.299999952316284R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(1.5000017881393433R), Telerik.Reporting.Drawing.Unit))
        Me.Panel3.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Panel3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        '
        'TextBox166
        '
        Me.TextBox166.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox166.Name = "TextBox166"
        Me.TextBox166.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(3.299999952316284R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox166.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox166.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox166.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox166.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox166.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox166.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox166.Style.Color = System.Drawing.Color.Navy
        Me.TextBox166.Style.Font.Bold = False
        Me.TextBox166.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox166.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox166.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox166.Value = "Inscrito como aluno"
        '
        'TextBox165
        '
        Me.TextBox165.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(2.799999952316284R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox165.Name = "TextBox165"
        Me.TextBox165.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox165.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox165.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox165.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox165.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox165.Style.Color = System.Drawing.Color.Black
        Me.TextBox165.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox165.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox165.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox165.Value = "= IIF(Fields.OutrosDados.InscritoComoAluno_SemiInterno, ""X"", """")"
        '
        'TextBox167
        '
        Me.TextBox167.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox167.Name = "TextBox167"
        Me.TextBox167.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(2.6997995376586914R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox167.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox167.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox167.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox167.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox167.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox167.Style.Color = System.Drawing.Color.White
        Me.TextBox167.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox167.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox167.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox167.Value = "Semi interno"
        '
        'TextBox168
        '
        Me.TextBox168.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.09999994933605194R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.9999992251396179R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox168.Name = "TextBox168"
        Me.TextBox168.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(2.6997995376586914R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.3999996483325958R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox168.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox168.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox168.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox168.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox168.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox168.Style.Color = System.Drawing.Color.White
        Me.TextBox168.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox168.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox168.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox168.Value = "Externo"
        '
        'TextBox169
        '
        Me.TextBox169.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(2.799999952316284R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.9999992251396179R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox169.Name = "TextBox169"
        Me.TextBox169.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox169.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox169.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox169.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox169.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox169.Style.Color = System.Drawing.Color.Black
        Me.TextBox169.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox169.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox169.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox169.Value = "= IIF(Fields.OutrosDados.InscritoComoAluno_Externo, ""X"", """")"
        '
        'Panel6
        '
        Me.Panel6.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox186, Me.TextBox187, Me.TextBox188, Me.TextBox189, Me.TextBox192, Me.TextBox190, Me.TextBox191})
        Me.Panel6.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(2.8917312622070312R), Telerik.Reporting.Drawing.Unit))
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(7.0258893966674805R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit))
        Me.Panel6.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Panel6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        '
        'TextBox186
        '
        Me.TextBox186.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(-3.995166864001476E-08R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox186.Name = "TextBox186"
        Me.TextBox186.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(7.0258893966674805R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox186.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox186.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox186.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox186.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox186.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox186.Style.Color = System.Drawing.Color.Navy
        Me.TextBox186.Style.Font.Bold = False
        Me.TextBox186.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox186.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox186.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox186.Value = "Opções de pagamento"
        '
        'TextBox187
        '
        Me.TextBox187.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox187.Name = "TextBox187"
        Me.TextBox187.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox187.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox187.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox187.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox187.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox187.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox187.Style.Color = System.Drawing.Color.White
        Me.TextBox187.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox187.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox187.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox187.Value = "Mensal"
        '
        'TextBox188
        '
        Me.TextBox188.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(1.6044549942016602R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox188.Name = "TextBox188"
        Me.TextBox188.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox188.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox188.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox188.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox188.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox188.Style.Color = System.Drawing.Color.Black
        Me.TextBox188.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox188.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox188.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox188.Value = "= IIF(Fields.OutrosDados.OpcaoPagamento_Mensal, ""X"", """")"
        '
        'TextBox189
        '
        Me.TextBox189.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(4.0885419845581055R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox189.Name = "TextBox189"
        Me.TextBox189.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox189.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox189.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox189.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox189.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox189.Style.Color = System.Drawing.Color.Black
        Me.TextBox189.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox189.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox189.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox189.Value = "= IIF(Fields.OutrosDados.OpcaoPagamento_Trimestral, ""X"", """")"
        '
        'TextBox192
        '
        Me.TextBox192.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(6.525890350341797R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox192.Name = "TextBox192"
        Me.TextBox192.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox192.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox192.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox192.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox192.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox192.Style.Color = System.Drawing.Color.Black
        Me.TextBox192.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox192.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox192.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox192.Value = "= IIF(Fields.OutrosDados.OpcaoPagamento_Anual, ""X"", """")"
        '
        'TextBox190
        '
        Me.TextBox190.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(2.58834171295166R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox190.Name = "TextBox190"
        Me.TextBox190.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox190.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox190.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox190.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox190.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox190.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox190.Style.Color = System.Drawing.Color.White
        Me.TextBox190.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox190.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox190.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox190.Value = "Trimestral"
        '
        'TextBox191
        '
        Me.TextBox191.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(5.025690078735352R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox191.Name = "TextBox191"
        Me.TextBox191.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox191.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox191.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox191.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox191.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox191.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox191.Style.Color = System.Drawing.Color.White
        Me.TextBox191.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox191.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox191.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox191.Value = "Anual"
        '
        'Panel5
        '
        Me.Panel5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox175, Me.TextBox176, Me.TextBox179, Me.TextBox180, Me.TextBox181, Me.TextBox182, Me.TextBox183, Me.TextBox184, Me.TextBox185, Me.TextBox177, Me.TextBox178})
        Me.Panel5.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(7.4328293800354R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(2.8917312622070312R), Telerik.Reporting.Drawing.Unit))
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(11.569999694824219R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit))
        Me.Panel5.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Panel5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        '
        'TextBox175
        '
        Me.TextBox175.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox175.Name = "TextBox175"
        Me.TextBox175.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(11.567371368408203R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox175.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox175.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox175.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox175.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox175.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox175.Style.Color = System.Drawing.Color.Navy
        Me.TextBox175.Style.Font.Bold = False
    End Sub
End Class
End Namespace

Namespace Relatorios.Alunos.S22SubRpt
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart5()
        CType(Me.TextBox77,Telerik.Reporting.ReportItem).Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6258991956710815R),Telerik.Reporting.Drawing.Unit.Cm(1.5016076564788818R))
        Me.TextBox77.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox77.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox77.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox77.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox77.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox77.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox77.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox77.Value = "CFD c)"
        CType(Me.TextBox78,Telerik.Reporting.ReportItem).Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.7624504566192627R),Telerik.Reporting.Drawing.Unit.Cm(1.0004504919052124R))
        Me.TextBox78.Name = "TextBox78"
        CType(Me.TextBox78,Telerik.Reporting.ReportItem).Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8775478601455688R),Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox78.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox78.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox78.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox78.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox78.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox78.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox78.Value = "1.ª Fase"
        CType(Me.TextBox79,Telerik.Reporting.ReportItem).Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.651200294494629R),Telerik.Reporting.Drawing.Unit.Cm(1.0004504919052124R))
        Me.TextBox79.Name = "TextBox79"
        CType(Me.TextBox79,Telerik.Reporting.ReportItem).Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8606488704681396R),Telerik.Reporting.Drawing.Unit.Cm(0.49969691038131714R))
        Me.TextBox79.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox79.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox79.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox79.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox79.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox79.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox79.Value = "2.ª Fase"
        CType(Me.TextBox80,Telerik.Reporting.ReportItem).Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.7624504566192627R),Telerik.Reporting.Drawing.Unit.Cm(1.5009514093399048R))
        Me.TextBox80.Name = "TextBox80"
        CType(Me.TextBox80,Telerik.Reporting.ReportItem).Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6258001327514648R),Telerik.Reporting.Drawing.Unit.Cm(0.5009064674377441R))
        Me.TextBox80.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox80.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox80.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox80.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox80.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox80.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox80.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox80.Value = "Cla."
        CType(Me.TextBox81,Telerik.Reporting.ReportItem).Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.388450622558594R),Telerik.Reporting.Drawing.Unit.Cm(1.5006508827209473R))
        Me.TextBox81.Name = "TextBox81"
        CType(Me.TextBox81,Telerik.Reporting.ReportItem).Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6258001327514648R),Telerik.Reporting.Drawing.Unit.Cm(0.5006036758422852R))
        Me.TextBox81.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox81.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox81.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox81.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.TextBox81.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.TextBox81.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox81.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox81.Value = "Liv."
        CType(Me.TextBox82,Telerik.Reporting.ReportItem).Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.016228199005127R),Telerik.Reporting.Drawing.Unit.Cm(1.5006508827209473R))
        Me.TextBox82.Name = "TextBox82"
        CType(Me.TextBox82,Telerik.Reporting.ReportItem).Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6260003447532654R),Telerik.Reporting.Drawing.Unit.Cm(0.5006036758422852R))
        Me.TextBox82.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox82.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox82.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox82.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.TextBox82.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.TextBox82.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox82.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox82.Value = "Fol."
        CType(Me.TextBox83,Telerik.Reporting.ReportItem).Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.651200294494629R),Telerik.Reporting.Drawing.Unit.Cm(1.5003479719161987R))
        Me.TextBox83.Name = "TextBox83"
        CType(Me.TextBox83,Telerik.Reporting.ReportItem).Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6176212430000305R),Telerik.Reporting.Drawing.Unit.Cm(0.5009064674377441R))
        Me.TextBox83.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox83.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox83.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox83.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox83.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox83.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox83.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox83.Value = "Cla."
        CType(Me.TextBox84,Telerik.Reporting.ReportItem).Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.2688212394714355R),Telerik.Reporting.Drawing.Unit.Cm(1.5003479719161987R))
        Me.TextBox84.Name = "TextBox84"
        CType(Me.TextBox84,Telerik.Reporting.ReportItem).Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.625799298286438R),Telerik.Reporting.Drawing.Unit.Cm(0.5006036758422852R))
        Me.TextBox84.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox84.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox84.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox84.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.TextBox84.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.TextBox84.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox84.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox84.Value = "Liv."
        CType(Me.TextBox85,Telerik.Reporting.ReportItem).Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.896209239959717R),Telerik.Reporting.Drawing.Unit.Cm(1.5012544393539429R))
        Me.TextBox85.Name = "TextBox85"
        CType(Me.TextBox85,Telerik.Reporting.ReportItem).Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.625798225402832R),Telerik.Reporting.Drawing.Unit.Cm(0.5006036758422852R))
        Me.TextBox85.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox85.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox85.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox85.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.TextBox85.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.TextBox85.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox85.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox85.Value = "Fol."
        CType(Me.TextBox86,Telerik.Reporting.ReportItem).Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.940000534057617R),Telerik.Reporting.Drawing.Unit.Cm(4.9738566303858534E-05R))
        Me.TextBox86.Name = "TextBox86"
        CType(Me.TextBox86,Telerik.Reporting.ReportItem).Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.2079976350069046R),Telerik.Reporting.Drawing.Unit.Cm(0.4900002181529999R))
        Me.TextBox86.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox86.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox86.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox86.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox86.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox86.Value = " "
        CType(Me.TextBox87,Telerik.Reporting.ReportItem).Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.774142026901245R),Telerik.Reporting.Drawing.Unit.Cm(4.9738566303858534E-05R))
        Me.TextBox87.Name = "TextBox87"
        CType(Me.TextBox87,Telerik.Reporting.ReportItem).Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.29545891284942627R),Telerik.Reporting.Drawing.Unit.Cm(0.5002020001411438R))
        Me.TextBox87.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox87.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox87.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox87.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox87.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox87.Value = " "
        CType(Me.Panel31,Telerik.Reporting.ReportItem).Docking = Telerik.Reporting.DockingStyle.Bottom
        Me.Panel31.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox92, _
                    Me.TextBox93, _
                    Me.TextBox94, _
                    Me.TextBox95, _
                    Me.TextBox96, _
                    Me.TextBox97, _
                    Me.TextBox98, _
                    Me.TextBox99, _
                    Me.TextBox100, _
                    Me.TextBox101, _
                    Me.TextBox102, _
                    Me.TextBox103, _
                    Me.TextBox104, _
                    Me.TextBox105, _
                    Me.TextBox106, _
                    Me.TextBox107, _
                    Me.TextBox108, _
                    Me.TextBox109, _
                    Me.TextBox110, _
                    Me.TextBox111, _
                    Me.TextBox112, _
                    Me.TextBox113, _
                    Me.TextBox114, _
                    Me.TextBox115, _
                    Me.TextBox116, _
                    Me.TextBox117, _
                    Me.TextBox150, _
                    Me.TextBox151, _
                    Me.TextBox152})
        CType(Me.Panel31,Telerik.Reporting.ReportItem).Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.297607421875R),Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.Panel31.Name = "Panel31"
        CType(Me.Panel31,Telerik.Reporting.ReportItem).Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.139610290527344R),Telerik.Reporting.Drawing.Unit.Cm(2R))
        Me.Panel31.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.Panel31.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel31.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.Panel31.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        CType(Me.TextBox92,Telerik.Reporting.ReportItem).Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.003289204789325595R),Telerik.Reporting.Drawing.Unit.Cm(0.0001505076070316136R))
        Me.TextBox92.Name = "TextBox92"
        CType(Me.TextBox92,Telerik.Reporting.ReportItem).Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6293889284133911R),Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox92.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox92.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox92.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox92.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox92.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox92.Value = "N.º"
        CType(Me.TextBox93,Telerik.Reporting.ReportItem).Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.6328782439231873R),Telerik.Reporting.Drawing.Unit.Cm(0.0001505076070316136R))
        Me.TextBox93.Name = "TextBox93"
        CType(Me.TextBox93,Telerik.Reporting.ReportItem).Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2530072927474976R),Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox93.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox93.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox93.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox93.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox93.Style.Font.Underline = True
        Me.TextBox93.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox93.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox93.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox93.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox93.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox93.Value = "= Fields.ano3_Numero"
        CType(Me.TextBox94,Telerik.Reporting.ReportItem).Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.006085652858018875R),Telerik.Reporting.Drawing.Unit.Cm(0.5003508925437927R))
        Me.TextBox94.Name = "TextBox94"
        CType(Me.TextBox94,Telerik.Reporting.ReportItem).Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8798004388809204R),Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox94.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox94.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox94.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox94.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox94.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox94.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox94.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox94.Value = "Classif. Freq."
        CType(Me.TextBox95,Telerik.Reporting.ReportItem).Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.006085652858018875R),Telerik.Reporting.Drawing.Unit.Cm(1.0005513429641724R))
        Me.TextBox95.Name = "TextBox95"
        CType(Me.TextBox95,Telerik.Reporting.ReportItem).Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8797773122787476R),Telerik.Reporting.Drawing.Unit.Cm(0.49969691038131714R))
        Me.TextBox95.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox95.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox95.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox95.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox95.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox95.Value = "Períodos"
        CType(Me.TextBox96,Telerik.Reporting.ReportItem).Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.6328782439231873R),Telerik.Reporting.Drawing.Unit.Cm(1.5010522603988647R))
        Me.TextBox96.Name = "TextBox96"
        CType(Me.TextBox96,Telerik.Reporting.ReportItem).Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6263922452926636R),Telerik.Reporting.Drawing.Unit.Cm(0.5009064674377441R))
        Me.TextBox96.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox96.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox96.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox96.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox96.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox96.Value = "2.º"
        CType(Me.TextBox97,Telerik.Reporting.ReportItem).Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.2592703104019165R),Telerik.Reporting.Drawing.Unit.Cm(1.5010522603988647R))
        Me.TextBox97.Name = "TextBox97"
        CType(Me.TextBox97,Telerik.Reporting.ReportItem).Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6200000047683716R),Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox97.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox97.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox97.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox97.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox97.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox97.Value = "3.º"
        CType(Me.TextBox98,Telerik.Reporting.ReportItem).Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0031890817917883396R),Telerik.Reporting.Drawing.Unit.Cm(1.5007517337799072R))
        Me.TextBox98.Name = "TextBox98"
        CType(Me.TextBox98,Telerik.Reporting.ReportItem).Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6294890642166138R),Telerik.Reporting.Drawing.Unit.Cm(0.5009064674377441R))
        Me.TextBox98.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox98.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox98.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox98.Value = "1.º"
        CType(Me.TextBox99,Telerik.Reporting.ReportItem).Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.8858627080917358R),Telerik.Reporting.Drawing.Unit.Cm(0.0001505076070316136R))
        Me.TextBox99.Name = "TextBox99"
        CType(Me.TextBox99,Telerik.Reporting.ReportItem).Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9573264718055725R),Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox99.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox99.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox99.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox99.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox99.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox99.Value = "Ano"
        CType(Me.TextBox100,Telerik.Reporting.TextItemBase).Angle = 270R
        CType(Me.TextBox100,Telerik.Reporting.ReportItem).Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.8858627080917358R),Telerik.Reporting.Drawing.Unit.Cm(0.5003508925437927R))
        Me.TextBox100.Name = "TextBox100"
        CType(Me.TextBox100,Telerik.Reporting.ReportItem).Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6263922452926636R),Telerik.Reporting.Drawing.Unit.Cm(1.5016076564788818R))
        Me.TextBox100.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox100.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox100.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox100.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox100.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox100.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox100.Value = "Anual"
        CType(Me.TextBox101,Telerik.Reporting.TextItemBase).Angle = 270R
        CType(Me.TextBox101,Telerik.Reporting.ReportItem).Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5124549865722656R),Telerik.Reporting.Drawing.Unit.Cm(0.5003508925437927R))
        Me.TextBox101.Name = "TextBox101"
        CType(Me.TextBox101,Telerik.Reporting.ReportItem).Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6263922452926636R),Telerik.Reporting.Drawing.Unit.Cm(1.5007011890411377R))
        Me.TextBox101.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox101.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox101.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox101.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox101.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox101.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox101.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox101.Value = "CIF a)"
        CType(Me.TextBox102,Telerik.Reporting.ReportItem).Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.8433892726898193R),Telerik.Reporting.Drawing.Unit.Cm(0.0001505076070316136R))
        Me.TextBox102.Name = "TextBox102"
        CType(Me.TextBox102,Telerik.Reporting.ReportItem).Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.933742344379425R),Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox102.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox102.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox102.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox102.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox102.Style.Font.Underline = True
        Me.TextBox102.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox102.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox102.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox102.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox102.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox102.Value = "= Fields.ano3_Ano"
        CType(Me.TextBox103,Telerik.Reporting.TextItemBase).Angle = 270R
        CType(Me.TextBox103,Telerik.Reporting.ReportItem).Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.139047384262085R),Telerik.Reporting.Drawing.Unit.Cm(0.5003508925437927R))
        Me.TextBox103.Name = "TextBox103"
        CType(Me.TextBox103,Telerik.Reporting.ReportItem).Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6263917088508606R),Telerik.Reporting.Drawing.Unit.Cm(1.5007011890411377R))
        Me.TextBox103.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox103.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox103.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox103.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox103.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox103.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox103.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox103.Value = "Faltas b)"
        CType(Me.TextBox104,Telerik.Reporting.ReportItem).Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.072991371154785R),Telerik.Reporting.Drawing.Unit.Cm(0.0001505076070316136R))
        Me.TextBox104.Name = "TextBox104"
        CType(Me.TextBox104,Telerik.Reporting.ReportItem).Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9699980020523071R),Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox104.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox104.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox104.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox104.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox104.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox104.Value = "Turma"
        CType(Me.TextBox105,Telerik.Reporting.ReportItem).Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.043188571929932R),Telerik.Reporting.Drawing.Unit.Cm(0.0001505076070316136R))
        Me.TextBox105.Name = "TextBox105"
        CType(Me.TextBox105,Telerik.Reporting.ReportItem).Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8998008966445923R),Telerik.Reporting.Drawing.Unit.Cm(0.4900002181529999R))
        Me.TextBox105.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox105.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox105.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox105.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox105.Style.Font.Underline = True
        Me.TextBox105.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox105.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox105.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox105.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox105.Value = "= Fields.ano3_Turma"
        CType(Me.TextBox106,Telerik.Reporting.ReportItem).Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.151387691497803R),Telerik.Reporting.Drawing.Unit.Cm(0.0001505076070316136R))
        Me.TextBox106.Name = "TextBox106"
        CType(Me.TextBox106,Telerik.Reporting.ReportItem).Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8999999761581421R),Telerik.Reporting.Drawing.Unit.Cm(0.5002018809318542R))
        Me.TextBox106.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox106.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox106.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox106.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox106.Style.Font.Underline = True
        Me.TextBox106.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox106.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox106.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox106.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox106.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox106.Value = "= Substr(Fields.ano3_AnoLetivo, 0,4)"
        CType(Me.TextBox107,Telerik.Reporting.ReportItem).Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.051588535308838R),Telerik.Reporting.Drawing.Unit.Cm(0.0001505076070316136R))
        Me.TextBox107.Name = "TextBox107"
        CType(Me.TextBox107,Telerik.Reporting.ReportItem).Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.19999970495700836R),Telerik.Reporting.Drawing.Unit.Cm(0.49115055799484253R))
        Me.TextBox107.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox107.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox107.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox107.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox107.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox107.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox107.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox107.Value = " /"
        CType(Me.TextBox108,Telerik.Reporting.ReportItem).Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.251790523529053R),Telerik.Reporting.Drawing.Unit.Cm(0.0001505076070316136R))
        Me.TextBox108.Name = "TextBox108"
        CType(Me.TextBox108,Telerik.Reporting.ReportItem).Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8878172636032104R),Telerik.Reporting.Drawing.Unit.Cm(0.49000000953674316R))
        Me.TextBox108.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox108.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox108.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox108.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox108.Style.Font.Underline = True
        Me.TextBox108.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox108.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox108.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox108.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox108.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox108.Value = "= Substr(Fields.ano3_AnoLetivo, 5,4)"
        CType(Me.TextBox109,Telerik.Reporting.ReportItem).Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.7656402587890625R),Telerik.Reporting.Drawing.Unit.Cm(0.5003508925437927R))
        Me.TextBox109.Name = "TextBox109"
        CType(Me.TextBox109,Telerik.Reporting.ReportItem).Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.7493972778320312R),Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox109.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox109.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox109.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox109.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox109.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox109.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox109.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox109.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox109.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox109.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox109.Value = "Exame/Prov. Equiv. Freq."
        CType(Me.TextBox110,Telerik.Reporting.TextItemBase).Angle = 270R
        CType(Me.TextBox110,Telerik.Reporting.ReportItem).Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.525890350341797R),Telerik.Reporting.Drawing.Unit.Cm(0.5003508925437927R))
        Me.TextBox110.Name = "TextBox110"
        CType(Me.TextBox110,Telerik.Reporting.ReportItem).Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6137197017669678R),Telerik.Reporting.Drawing.Unit.Cm(1.5016076564788818R))
        Me.TextBox110.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox110.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox110.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox110.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox110.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox110.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox110.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox110.Value = "CFD c)"
        CType(Me.TextBox111,Telerik.Reporting.ReportItem).Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.7656397819519043R),Telerik.Reporting.Drawing.Unit.Cm(1.0005513429641724R))
        Me.TextBox111.Name = "TextBox111"
        CType(Me.TextBox111,Telerik.Reporting.ReportItem).Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8775478601455688R),Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox111.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox111.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox111.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox111.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox111.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox111.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox111.Value = "1.ª Fase"
        CType(Me.TextBox112,Telerik.Reporting.ReportItem).Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.654389381408691R),Telerik.Reporting.Drawing.Unit.Cm(1.0005513429641724R))
        Me.TextBox112.Name = "TextBox112"
        CType(Me.TextBox112,Telerik.Reporting.ReportItem).Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8606488704681396R),Telerik.Reporting.Drawing.Unit.Cm(0.49969691038131714R))
        Me.TextBox112.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox112.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox112.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox112.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox112.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox112.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox112.Value = "2.ª Fase"
        CType(Me.TextBox113,Telerik.Reporting.ReportItem).Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.7656397819519043R),Telerik.Reporting.Drawing.Unit.Cm(1.5010522603988647R))
        Me.TextBox113.Name = "TextBox113"
        CType(Me.TextBox113,Telerik.Reporting.ReportItem).Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6258001327514648R),Telerik.Reporting.Drawing.Unit.Cm(0.5009064674377441R))
        Me.TextBox113.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox113.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
    End Sub
End Class
End Namespace

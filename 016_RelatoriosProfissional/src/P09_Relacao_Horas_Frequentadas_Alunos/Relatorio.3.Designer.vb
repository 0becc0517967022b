Namespace P09_Relacao_Horas_Frequentadas_Alunos
    Partial Public Class Relatorio
        Inherits Telerik.Reporting.Report

        ''' <summary>
        ''' Required method for telerik Reporting designer support - do not modify
        ''' the contents of this method with the code editor.
        ''' </summary>
        Private Sub InitializeComponentPart4()
            Dim styleRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
            styleRule1.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
            styleRule1.Style.BackgroundColor = System.Drawing.Color.FromArgb(235, 236, 254)
            ' 
            ' TextBox90
            ' 
            Me.TextBox90.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {styleRule1})
            Me.TextBox90.Name = "TextBox90"
            Me.TextBox90.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.93000018596649170R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185790R))
            Me.TextBox90.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox90.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox90.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox90.Style.Color = System.Drawing.Color.Maroon
            Me.TextBox90.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox90.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox90.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox90.Value = "= VerificaDados(Fields.TotalH)"
            ' 
            ' TextBox120
            ' 
            Me.TextBox120.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {styleRule1})
            Me.TextBox120.Name = "TextBox120"
            Me.TextBox120.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.86999911069870R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185790R))
            Me.TextBox120.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox120.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox120.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox120.Style.Color = System.Drawing.Color.Green
            Me.TextBox120.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox120.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox120.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox120.Value = "= VerificaT(Fields.TotalT)"
            ' 
            ' TextBox119
            ' 
            Me.TextBox119.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {styleRule1})
            Me.TextBox119.Name = "TextBox119"
            Me.TextBox119.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.55999988317489620R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185790R))
            Me.TextBox119.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox119.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox119.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox119.Style.Color = System.Drawing.Color.Green
            Me.TextBox119.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox119.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox119.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox119.Value = "= VerificaT(Fields.T16)"
            ' 
            ' TextBox89
            ' 
            Me.TextBox89.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {styleRule1})
            Me.TextBox89.Name = "TextBox89"
            Me.TextBox89.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7699995636940002R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185790R))
            Me.TextBox89.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox89.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox89.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox89.Style.Color = System.Drawing.Color.Maroon
            Me.TextBox89.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox89.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox89.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox89.Value = "= VerificaDados(Fields.H16)"
            ' 
            ' TextBox122
            ' 
            Me.TextBox122.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {styleRule1})
            Me.TextBox122.Name = "TextBox122"
            Me.TextBox122.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.56000012159347530R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185790R))
            Me.TextBox122.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox122.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox122.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox122.Style.Color = System.Drawing.Color.Green
            Me.TextBox122.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox122.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox122.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox122.Value = "= VerificaT(Fields.T17)"
            ' 
            ' TextBox92
            ' 
            Me.TextBox92.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {styleRule1})
            Me.TextBox92.Name = "TextBox92"
            Me.TextBox92.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.55999988317489620R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185790R))
            Me.TextBox92.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox92.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox92.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox92.Style.Color = System.Drawing.Color.Green
            Me.TextBox92.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox92.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox92.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox92.Value = "= VerificaT(Fields.T18)"
            ' 
            ' TextBox94
            ' 
            Me.TextBox94.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {styleRule1})
            Me.TextBox94.Name = "TextBox94"
            Me.TextBox94.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.55999988317489620R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185790R))
            Me.TextBox94.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox94.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox94.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox94.Style.Color = System.Drawing.Color.Green
            Me.TextBox94.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox94.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox94.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox94.Value = "= VerificaT(Fields.T19)"
            ' 
            ' TextBox96
            ' 
            Me.TextBox96.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {styleRule1})
            Me.TextBox96.Name = "TextBox96"
            Me.TextBox96.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.55999988317489620R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185790R))
            Me.TextBox96.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox96.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox96.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox96.Style.Color = System.Drawing.Color.Green
            Me.TextBox96.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox96.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox96.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox96.Value = "= VerificaT(Fields.T20)"
            ' 
            ' TextBox98
            ' 
            Me.TextBox98.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {styleRule1})
            Me.TextBox98.Name = "TextBox98"
            Me.TextBox98.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.55999988317489620R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185790R))
            Me.TextBox98.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox98.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox98.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox98.Style.Color = System.Drawing.Color.Green
            Me.TextBox98.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox98.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox98.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox98.Value = "= VerificaT(Fields.T21)"
            ' 
            ' TextBox100
            ' 
            Me.TextBox100.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {styleRule1})
            Me.TextBox100.Name = "TextBox100"
            Me.TextBox100.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.55999988317489620R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185790R))
            Me.TextBox100.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox100.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox100.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox100.Style.Color = System.Drawing.Color.Green
            Me.TextBox100.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox100.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox100.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox100.Value = "= VerificaT(Fields.T22)"
            ' 
            ' TextBox102
            ' 
            Me.TextBox102.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {styleRule1})
            Me.TextBox102.Name = "TextBox102"
            Me.TextBox102.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.55999988317489620R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185790R))
            Me.TextBox102.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox102.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox102.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox102.Style.Color = System.Drawing.Color.Green
            Me.TextBox102.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox102.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox102.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox102.Value = "= VerificaT(Fields.T23)"
            ' 
            ' TextBox104
            ' 
            Me.TextBox104.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {styleRule1})
            Me.TextBox104.Name = "TextBox104"
            Me.TextBox104.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.55999988317489620R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185790R))
            Me.TextBox104.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox104.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox104.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox104.Style.Color = System.Drawing.Color.Green
            Me.TextBox104.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox104.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox104.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox104.Value = "= VerificaT(Fields.T24)"
            ' 
            ' TextBox106
            ' 
            Me.TextBox106.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {styleRule1})
            Me.TextBox106.Name = "TextBox106"
            Me.TextBox106.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.55999988317489620R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185790R))
            Me.TextBox106.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox106.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox106.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox106.Style.Color = System.Drawing.Color.Green
            Me.TextBox106.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox106.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox106.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox106.Value = "= VerificaT(Fields.T25)"
            ' 
            ' TextBox108
            ' 
            Me.TextBox108.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {styleRule1})
            Me.TextBox108.Name = "TextBox108"
            Me.TextBox108.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.55999988317489620R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185790R))
            Me.TextBox108.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox108.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox108.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox108.Style.Color = System.Drawing.Color.Green
            Me.TextBox108.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox108.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox108.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox108.Value = "= VerificaT(Fields.T26)"
            ' 
            ' TextBox110
            ' 
            Me.TextBox110.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {styleRule1})
            Me.TextBox110.Name = "TextBox110"
            Me.TextBox110.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.55999988317489620R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185790R))
            Me.TextBox110.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox110.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox110.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox110.Style.Color = System.Drawing.Color.Green
            Me.TextBox110.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox110.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox110.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox110.Value = "= VerificaT(Fields.T27)"
            ' 
            ' TextBox112
            ' 
            Me.TextBox112.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {styleRule1})
            Me.TextBox112.Name = "TextBox112"
            Me.TextBox112.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.55999988317489620R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185790R))
            Me.TextBox112.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox112.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox112.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox112.Style.Color = System.Drawing.Color.Green
            Me.TextBox112.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox112.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox112.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox112.Value = "= VerificaT(Fields.T28)"
            ' 
            ' TextBox113
            ' 
            Me.TextBox113.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {styleRule1})
            Me.TextBox113.Name = "TextBox113"
            Me.TextBox113.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.55999988317489620R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185790R))
            Me.TextBox113.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox113.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox113.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox113.Style.Color = System.Drawing.Color.Green
            Me.TextBox113.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox113.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox113.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox113.Value = "= VerificaT(Fields.T29)"
            ' 
            ' TextBox115
            ' 
            Me.TextBox115.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {styleRule1})
            Me.TextBox115.Name = "TextBox115"
            Me.TextBox115.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.55999988317489620R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185790R))
            Me.TextBox115.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox115.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox115.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox115.Style.Color = System.Drawing.Color.Green
            Me.TextBox115.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox115.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox115.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox115.Value = "= VerificaT(Fields.T30)"
            ' 
            ' TextBox117
            ' 
            Me.TextBox117.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {styleRule1})
            Me.TextBox117.Name = "TextBox117"
            Me.TextBox117.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7699995636940002R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185790R))
            Me.TextBox117.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox117.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox117.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox117.Style.Color = System.Drawing.Color.Maroon
            Me.TextBox117.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox117.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox117.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox117.Value = "= VerificaDados(Fields.H17)"
            ' 
            ' TextBox93
            ' 
            Me.TextBox93.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {styleRule1})
            Me.TextBox93.Name = "TextBox93"
            Me.TextBox93.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7699995636940002R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185790R))
            Me.TextBox93.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox93.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox93.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox93.Style.Color = System.Drawing.Color.Maroon
            Me.TextBox93.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox93.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox93.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox93.Value = "= VerificaDados(Fields.H18)"
            ' 
            ' TextBox95
            ' 
            Me.TextBox95.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {styleRule1})
            Me.TextBox95.Name = "TextBox95"
            Me.TextBox95.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7699995636940002R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185790R))
            Me.TextBox95.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox95.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox95.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox95.Style.Color = System.Drawing.Color.Maroon
            Me.TextBox95.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox95.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox95.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox95.Value = "= VerificaDados(Fields.H19)"
            ' 
            ' TextBox97
            ' 
            Me.TextBox97.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {styleRule1})
            Me.TextBox97.Name = "TextBox97"
            Me.TextBox97.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.76999986171722410R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185790R))
            Me.TextBox97.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox97.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox97.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox97.Style.Color = System.Drawing.Color.Maroon
            Me.TextBox97.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox97.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox97.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox97.Value = "= VerificaDados(Fields.H20)"
            ' 
            ' TextBox99
            ' 
            Me.TextBox99.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {styleRule1})
            Me.TextBox99.Name = "TextBox99"
            Me.TextBox99.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.76999986171722410R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185790R))
            Me.TextBox99.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox99.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox99.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox99.Style.Color = System.Drawing.Color.Maroon
            Me.TextBox99.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox99.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox99.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox99.Value = "= VerificaDados(Fields.H21)"
            ' 
            ' TextBox101
            ' 
            Me.TextBox101.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {styleRule1})
            Me.TextBox101.Name = "TextBox101"
            Me.TextBox101.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.76999986171722410R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185790R))
            Me.TextBox101.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox101.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox101.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox101.Style.Color = System.Drawing.Color.Maroon
            Me.TextBox101.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox101.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox101.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox101.Value = "= VerificaDados(Fields.H22)"
            ' 
            ' TextBox103
            ' 
            Me.TextBox103.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {styleRule1})
            Me.TextBox103.Name = "TextBox103"
            Me.TextBox103.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.76999986171722410R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185790R))
            Me.TextBox103.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox103.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox103.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox103.Style.Color = System.Drawing.Color.Maroon
            Me.TextBox103.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox103.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox103.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox103.Value = "= VerificaDados(Fields.H23)"
            ' 
            ' TextBox105
            ' 
            Me.TextBox105.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {styleRule1})
            Me.TextBox105.Name = "TextBox105"
            Me.TextBox105.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.76999986171722410R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185790R))
            Me.TextBox105.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox105.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox105.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox105.Style.Color = System.Drawing.Color.Maroon
            Me.TextBox105.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox105.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox105.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox105.Value = "= VerificaDados(Fields.H24)"
            ' 
            ' TextBox107
            ' 
            Me.TextBox107.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {styleRule1})
            Me.TextBox107.Name = "TextBox107"
            Me.TextBox107.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.76999986171722410R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185790R))
            Me.TextBox107.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox107.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox107.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox107.Style.Color = System.Drawing.Color.Maroon
            Me.TextBox107.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox107.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox107.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox107.Value = "= VerificaDados(Fields.H25)"
            ' 
            ' TextBox109
            ' 
            Me.TextBox109.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {styleRule1})
            Me.TextBox109.Name = "TextBox109"
            Me.TextBox109.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.76999986171722410R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185790R))
            Me.TextBox109.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox109.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox109.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox109.Style.Color = System.Drawing.Color.Maroon
            Me.TextBox109.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox109.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox109.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox109.Value = "= VerificaDados(Fields.H26)"
            ' 
            ' TextBox111
            ' 
            Me.TextBox111.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {styleRule1})
            Me.TextBox111.Name = "TextBox111"
            Me.TextBox111.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.76999986171722410R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185790R))
            Me.TextBox111.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox111.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox111.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox111.Style.Color = System.Drawing.Color.Maroon
            Me.TextBox111.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox111.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox111.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox111.Value = "= VerificaDados(Fields.H27)"
            ' 
            ' TextBox121
            ' 
            Me.TextBox121.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {styleRule1})
            Me.TextBox121.Name = "TextBox121"
            Me.TextBox121.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.76999986171722410R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185790R))
            Me.TextBox121.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox121.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox121.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox121.Style.Color = System.Drawing.Color.Maroon
            Me.TextBox121.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox121.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox121.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox121.Value = "= VerificaDados(Fields.H28)"
            ' 
            ' TextBox114
            ' 
            Me.TextBox114.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {styleRule1})
            Me.TextBox114.Name = "TextBox114"
            Me.TextBox114.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.76999986171722410R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185790R))
            Me.TextBox114.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox114.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox114.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox114.Style.Color = System.Drawing.Color.Maroon
            Me.TextBox114.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox114.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox114.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox114.Value = "= VerificaDados(Fields.H29)"
            ' 
            ' TextBox116
            ' 
            Me.TextBox116.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {styleRule1})
            Me.TextBox116.Name = "TextBox116"
            Me.TextBox116.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.77000010013580320R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185790R))
            Me.TextBox116.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox116.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox116.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox116.Style.Color = System.Drawing.Color.Maroon
            Me.TextBox116.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox116.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox116.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox116.Value = "= VerificaDados(Fields.H30)"
            ' 
            ' TextBox174
            ' 
            Me.TextBox174.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {styleRule1})
            Me.TextBox174.Name = "TextBox174"
            Me.TextBox174.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.9099993705749510R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185790R))
            Me.TextBox174.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox174.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox174.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox174.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox174.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox174.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
            Me.TextBox174.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox174.Value = "= Fields.Nome"
            ' 
            ' TextBox88
            ' 
            Me.TextBox88.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {styleRule1})
            Me.TextBox88.Name = "TextBox88"
            Me.TextBox88.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.99999988079071040R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185790R))
            Me.TextBox88.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox88.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox88.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox88.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox88.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox88.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox88.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox88.Value = "= Fields.NProcesso"
            ' 
            ' GroupHeaderSection1
            ' 
            Me.GroupHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.28374963998794560R)
            Me.GroupHeaderSection1.Name = "GroupHeaderSection1"
            ' 
            ' pageHeaderSection1
            ' 
            Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(4.7999997138977050R)
            Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtRelacaoHoras, Me.Shape2, Me.Shape1, Me.txtNomeEscola, Me.pbLogoEsquerda, Me.pbLogoDireita, Me.txtCursoAnoIF, Me.pbLogoMinTrabalho, Me.pbLogoSoMinEducacao, Me.pbLogoSoMinTrabalho, Me.pbLogoMinEducacao, Me.txtNomeTurma, Me.TextBox1, Me.txtAnoLetivo, Me.txtDataXaY})
            Me.pageHeaderSection1.Name = "pageHeaderSection1"
            ' 
            ' txtRelacaoHoras
            ' 
            Me.txtRelacaoHoras.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.8002004623413090R), Telerik.Reporting.Drawing.Unit.Cm(3.3999998569488530R))
            Me.txtRelacaoHoras.Name = "txtRelacaoHoras"
            Me.txtRelacaoHoras.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(21.49979972839355470R), Telerik.Reporting.Drawing.Unit.Cm(0.60000008344650270R))
            Me.txtRelacaoHoras.Style.Color = System.Drawing.Color.Gray
            Me.txtRelacaoHoras.Style.Font.Bold = True
            Me.txtRelacaoHoras.Style.Font.Name = "Tahoma"
            Me.txtRelacaoHoras.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
            Me.txtRelacaoHoras.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtRelacaoHoras.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtRelacaoHoras.TextWrap = True
            Me.txtRelacaoHoras.Value = ""
            ' 
            ' Shape2
            ' 
            Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(3.0999999046325680R))
            Me.Shape2.Name = "Shape2"
            Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
            Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.699800491333010R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279140R))
            Me.Shape2.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.Shape2.Style.BorderColor.Default = System.Drawing.Color.Blue
            Me.Shape2.Style.Color = System.Drawing.Color.Navy
            Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            ' 
            ' Shape1
            ' 
            Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.9677081108093260R))
            Me.Shape1.Name = "Shape1"
        End Sub
    End Class
End Namespace

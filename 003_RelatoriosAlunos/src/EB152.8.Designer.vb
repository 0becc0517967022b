Namespace Relatorios.Alunos
Partial Public Class EB152
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart8()
        Dim FormattingRule129 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule129_Filter1 As Telerik.Reporting.Filter = New Telerik.Reporting.Filter()
        Dim FormattingRule130 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule130_Filter1 As Telerik.Reporting.Filter = New Telerik.Reporting.Filter()
        Dim FormattingRule131 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule131_Filter1 As Telerik.Reporting.Filter = New Telerik.Reporting.Filter()
        Dim FormattingRule132 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule132_Filter1 As Telerik.Reporting.Filter = New Telerik.Reporting.Filter()
        Dim FormattingRule133 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule133_Filter1 As Telerik.Reporting.Filter = New Telerik.Reporting.Filter()
        Dim FormattingRule134 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule134_Filter1 As Telerik.Reporting.Filter = New Telerik.Reporting.Filter()
        Dim FormattingRule135 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule135_Filter1 As Telerik.Reporting.Filter = New Telerik.Reporting.Filter()
        Dim FormattingRule136 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule136_Filter1 As Telerik.Reporting.Filter = New Telerik.Reporting.Filter()
        Dim FormattingRule137 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule137_Filter1 As Telerik.Reporting.Filter = New Telerik.Reporting.Filter()
        Dim FormattingRule138 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule138_Filter1 As Telerik.Reporting.Filter = New Telerik.Reporting.Filter()
        Dim FormattingRule139 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule139_Filter1 As Telerik.Reporting.Filter = New Telerik.Reporting.Filter()
        Dim FormattingRule140 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule140_Filter1 As Telerik.Reporting.Filter = New Telerik.Reporting.Filter()
        Dim FormattingRule141 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule141_Filter1 As Telerik.Reporting.Filter = New Telerik.Reporting.Filter()
        Dim FormattingRule142 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule142_Filter1 As Telerik.Reporting.Filter = New Telerik.Reporting.Filter()
        Dim group2 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim StyleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        '
        'TextBox186
        '
        FormattingRule129_Filter1.Expression = "= RowNumber()%2"
        FormattingRule129_Filter1.Operator = Telerik.Reporting.FilterOperator.Equal
        FormattingRule129_Filter1.Value = "0"
        FormattingRule129.Filters.Add(FormattingRule129_Filter1)
        FormattingRule129.Style.Color = System.Drawing.Color.Navy
        FormattingRule129.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        FormattingRule129.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule129.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        FormattingRule130_Filter1.Expression = "= IIf(Fields.Data.ENota5 = True, True, False)"
        FormattingRule130_Filter1.Operator = Telerik.Reporting.FilterOperator.Equal
        FormattingRule130_Filter1.Value = "False"
        FormattingRule130.Filters.Add(FormattingRule130_Filter1)
        FormattingRule130.Style.Color = System.Drawing.Color.Red
        FormattingRule130.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        FormattingRule130.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule130.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox186.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule129, FormattingRule130})
        Me.TextBox186.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.6502008438110352R), Telerik.Reporting.Drawing.Unit.Cm(0.0058329771272838116R))
        Me.TextBox186.Name = "TextBox186"
        Me.TextBox186.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74980050325393677R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox186.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox186.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox186.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox186.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox186.Style.Color = System.Drawing.Color.Black
        Me.TextBox186.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox186.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox186.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox186.Value = "= Fields.Data.Campo5"
        '
        'TextBox187
        '
        Me.TextBox187.CanGrow = False
        FormattingRule131_Filter1.Expression = "= RowNumber()%2"
        FormattingRule131_Filter1.Operator = Telerik.Reporting.FilterOperator.Equal
        FormattingRule131_Filter1.Value = "0"
        FormattingRule131.Filters.Add(FormattingRule131_Filter1)
        FormattingRule131.Style.Color = System.Drawing.Color.Navy
        FormattingRule131.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        FormattingRule131.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule131.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        FormattingRule132_Filter1.Expression = "= IIf(Fields.Data.ENota6 = True, True, False)"
        FormattingRule132_Filter1.Operator = Telerik.Reporting.FilterOperator.Equal
        FormattingRule132_Filter1.Value = "False"
        FormattingRule132.Filters.Add(FormattingRule132_Filter1)
        FormattingRule132.Style.Color = System.Drawing.Color.Red
        FormattingRule132.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        FormattingRule132.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule132.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox187.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule131, FormattingRule132})
        Me.TextBox187.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.4000005722045898R), Telerik.Reporting.Drawing.Unit.Cm(0.0058329771272838116R))
        Me.TextBox187.Name = "TextBox187"
        Me.TextBox187.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74959874153137207R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox187.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox187.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox187.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox187.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox187.Style.Color = System.Drawing.Color.Black
        Me.TextBox187.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox187.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox187.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox187.Value = "= Fields.Data.Campo6"
        '
        'TextBox188
        '
        Me.TextBox188.CanGrow = False
        FormattingRule133_Filter1.Expression = "= RowNumber()%2"
        FormattingRule133_Filter1.Operator = Telerik.Reporting.FilterOperator.Equal
        FormattingRule133_Filter1.Value = "0"
        FormattingRule133.Filters.Add(FormattingRule133_Filter1)
        FormattingRule133.Style.Color = System.Drawing.Color.Navy
        FormattingRule133.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        FormattingRule133.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule133.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        FormattingRule134_Filter1.Expression = "= IIf(Fields.Data.ENota8 = True, True, False)"
        FormattingRule134_Filter1.Operator = Telerik.Reporting.FilterOperator.Equal
        FormattingRule134_Filter1.Value = "False"
        FormattingRule134.Filters.Add(FormattingRule134_Filter1)
        FormattingRule134.Style.Color = System.Drawing.Color.Red
        FormattingRule134.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        FormattingRule134.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule134.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox188.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule133, FormattingRule134})
        Me.TextBox188.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.900003433227539R), Telerik.Reporting.Drawing.Unit.Cm(0.0058329771272838116R))
        Me.TextBox188.Name = "TextBox188"
        Me.TextBox188.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74979972839355469R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox188.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox188.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox188.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox188.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox188.Style.Color = System.Drawing.Color.Black
        Me.TextBox188.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox188.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox188.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox188.Value = "= Fields.Data.Campo8"
        '
        'TextBox189
        '
        Me.TextBox189.CanGrow = False
        FormattingRule135_Filter1.Expression = "= RowNumber()%2"
        FormattingRule135_Filter1.Operator = Telerik.Reporting.FilterOperator.Equal
        FormattingRule135_Filter1.Value = "0"
        FormattingRule135.Filters.Add(FormattingRule135_Filter1)
        FormattingRule135.Style.Color = System.Drawing.Color.Navy
        FormattingRule135.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        FormattingRule135.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule135.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        FormattingRule136_Filter1.Expression = "= IIf(Fields.Data.ENota7 = True, True, False)"
        FormattingRule136_Filter1.Operator = Telerik.Reporting.FilterOperator.Equal
        FormattingRule136_Filter1.Value = "False"
        FormattingRule136.Filters.Add(FormattingRule136_Filter1)
        FormattingRule136.Style.Color = System.Drawing.Color.Red
        FormattingRule136.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        FormattingRule136.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule136.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox189.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule135, FormattingRule136})
        Me.TextBox189.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.149800300598145R), Telerik.Reporting.Drawing.Unit.Cm(0.0058329771272838116R))
        Me.TextBox189.Name = "TextBox189"
        Me.TextBox189.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox189.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox189.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox189.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox189.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox189.Style.Color = System.Drawing.Color.Black
        Me.TextBox189.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox189.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox189.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox189.Value = "= Fields.Data.Campo7"
        '
        'TextBox190
        '
        Me.TextBox190.CanGrow = False
        FormattingRule137_Filter1.Expression = "= RowNumber()%2"
        FormattingRule137_Filter1.Operator = Telerik.Reporting.FilterOperator.Equal
        FormattingRule137_Filter1.Value = "0"
        FormattingRule137.Filters.Add(FormattingRule137_Filter1)
        FormattingRule137.Style.Color = System.Drawing.Color.Navy
        FormattingRule137.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        FormattingRule137.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule137.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        FormattingRule138_Filter1.Expression = "= IIf(Fields.Data.ENota3 = True, True, False)"
        FormattingRule138_Filter1.Operator = Telerik.Reporting.FilterOperator.Equal
        FormattingRule138_Filter1.Value = "False"
        FormattingRule138.Filters.Add(FormattingRule138_Filter1)
        FormattingRule138.Style.Color = System.Drawing.Color.Red
        FormattingRule138.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        FormattingRule138.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule138.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox190.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule137, FormattingRule138})
        Me.TextBox190.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.149799823760986R), Telerik.Reporting.Drawing.Unit.Cm(0.0058329771272838116R))
        Me.TextBox190.Name = "TextBox190"
        Me.TextBox190.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74999994039535522R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox190.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox190.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox190.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox190.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox190.Style.Color = System.Drawing.Color.Black
        Me.TextBox190.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox190.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox190.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox190.Value = "= Fields.Data.Campo3"
        '
        'TextBox191
        '
        Me.TextBox191.CanGrow = False
        FormattingRule139_Filter1.Expression = "= RowNumber()%2"
        FormattingRule139_Filter1.Operator = Telerik.Reporting.FilterOperator.Equal
        FormattingRule139_Filter1.Value = "0"
        FormattingRule139.Filters.Add(FormattingRule139_Filter1)
        FormattingRule139.Style.Color = System.Drawing.Color.Navy
        FormattingRule139.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        FormattingRule139.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule139.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        FormattingRule140_Filter1.Expression = "= IIf(Fields.Data.ENota4 = True, True, False)"
        FormattingRule140_Filter1.Operator = Telerik.Reporting.FilterOperator.Equal
        FormattingRule140_Filter1.Value = "False"
        FormattingRule140.Filters.Add(FormattingRule140_Filter1)
        FormattingRule140.Style.Color = System.Drawing.Color.Red
        FormattingRule140.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        FormattingRule140.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule140.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox191.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule139, FormattingRule140})
        Me.TextBox191.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.9000005722045898R), Telerik.Reporting.Drawing.Unit.Cm(0.0058329771272838116R))
        Me.TextBox191.Name = "TextBox191"
        Me.TextBox191.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox191.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox191.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox191.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox191.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox191.Style.Color = System.Drawing.Color.Black
        Me.TextBox191.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox191.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox191.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox191.Value = "= Fields.Data.Campo4"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.3968949317932129R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtOrgaoGestao, Me.txtTituloDocente, Me.txtTituloSecretario, Me.txtSecretario, Me.txtDTNome, Me.txtNomeOrgaoGestao, Me.txtIDRelatorio, Me.TextBox53, Me.TextBox100, Me.htmlLegenda})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageFooterSection1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.pageFooterSection1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'txtOrgaoGestao
        '
        Me.txtOrgaoGestao.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtOrgaoGestao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(30.0R), Telerik.Reporting.Drawing.Unit.Cm(0.21145834028720856R))
        Me.txtOrgaoGestao.Name = "txtOrgaoGestao"
        Me.txtOrgaoGestao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4027075767517085R), Telerik.Reporting.Drawing.Unit.Cm(1.0997996330261231R))
        Me.txtOrgaoGestao.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtOrgaoGestao.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtOrgaoGestao.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtOrgaoGestao.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtOrgaoGestao.Value = ""
        '
        'txtTituloDocente
        '
        Me.txtTituloDocente.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtTituloDocente.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.100000381469727R), Telerik.Reporting.Drawing.Unit.Cm(0.21145834028720856R))
        Me.txtTituloDocente.Name = "txtTituloDocente"
        Me.txtTituloDocente.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4027075767517085R), Telerik.Reporting.Drawing.Unit.Cm(1.0997996330261231R))
        Me.txtTituloDocente.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTituloDocente.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTituloDocente.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTituloDocente.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtTituloDocente.Value = ""
        '
        'txtTituloSecretario
        '
        Me.txtTituloSecretario.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtTituloSecretario.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.200000762939453R), Telerik.Reporting.Drawing.Unit.Cm(0.21145834028720856R))
        Me.txtTituloSecretario.Name = "txtTituloSecretario"
        Me.txtTituloSecretario.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4027075767517085R), Telerik.Reporting.Drawing.Unit.Cm(1.0997996330261231R))
        Me.txtTituloSecretario.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTituloSecretario.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTituloSecretario.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTituloSecretario.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtTituloSecretario.Value = ""
        '
        'txtSecretario
        '
        Me.txtSecretario.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtSecretario.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.200000762939453R), Telerik.Reporting.Drawing.Unit.Cm(1.3756250143051147R))
        Me.txtSecretario.Name = "txtSecretario"
        Me.txtSecretario.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4027075767517085R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtSecretario.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtSecretario.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtSecretario.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtSecretario.Value = ""
        '
        'txtDTNome
        '
        Me.txtDTNome.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtDTNome.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.100000381469727R), Telerik.Reporting.Drawing.Unit.Cm(1.3756250143051147R))
        Me.txtDTNome.Name = "txtDTNome"
        Me.txtDTNome.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4027075767517085R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtDTNome.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtDTNome.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDTNome.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDTNome.Value = ""
        '
        'txtNomeOrgaoGestao
        '
        Me.txtNomeOrgaoGestao.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtNomeOrgaoGestao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(30.0R), Telerik.Reporting.Drawing.Unit.Cm(1.3756250143051147R))
        Me.txtNomeOrgaoGestao.Name = "txtNomeOrgaoGestao"
        Me.txtNomeOrgaoGestao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4027075767517085R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtNomeOrgaoGestao.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtNomeOrgaoGestao.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeOrgaoGestao.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeOrgaoGestao.Value = ""
        '
        'txtIDRelatorio
        '
        Me.txtIDRelatorio.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtIDRelatorio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(37.900001525878906R), Telerik.Reporting.Drawing.Unit.Cm(0.21145834028720856R))
        Me.txtIDRelatorio.Name = "txtIDRelatorio"
        Me.txtIDRelatorio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7798089981079102R), Telerik.Reporting.Drawing.Unit.Cm(0.49999934434890747R))
        Me.txtIDRelatorio.Style.Color = System.Drawing.Color.Gray
        Me.txtIDRelatorio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtIDRelatorio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtIDRelatorio.Value = ""
        '
        'TextBox53
        '
        Me.TextBox53.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        FormattingRule141_Filter1.Expression = "= Fields.Conf.EscondeData"
        FormattingRule141_Filter1.Operator = Telerik.Reporting.FilterOperator.Equal
        FormattingRule141_Filter1.Value = "True"
        FormattingRule141.Filters.Add(FormattingRule141_Filter1)
        FormattingRule141.Style.Visible = False
        Me.TextBox53.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule141})
        Me.TextBox53.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(34.650001525878906R), Telerik.Reporting.Drawing.Unit.Cm(0.21145834028720856R))
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0500013828277588R), Telerik.Reporting.Drawing.Unit.Cm(0.60604906082153321R))
        Me.TextBox53.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox53.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox53.Value = "Data Reunião:"
        '
        'TextBox100
        '
        Me.TextBox100.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        FormattingRule142_Filter1.Expression = "= Fields.Conf.EscondeData"
        FormattingRule142_Filter1.Operator = Telerik.Reporting.FilterOperator.Equal
        FormattingRule142_Filter1.Value = "True"
        FormattingRule142.Filters.Add(FormattingRule142_Filter1)
        FormattingRule142.Style.Visible = False
        Me.TextBox100.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule142})
        Me.TextBox100.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(34.650001525878906R), Telerik.Reporting.Drawing.Unit.Cm(0.81770765781402588R))
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0500013828277588R), Telerik.Reporting.Drawing.Unit.Cm(0.49999934434890747R))
        Me.TextBox100.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox100.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox100.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox100.Value = "_____/_____/_____"
        '
        'htmlLegenda
        '
        Me.htmlLegenda.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.htmlLegenda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.21145834028720856R))
        Me.htmlLegenda.Name = "htmlLegenda"
        Me.htmlLegenda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20.029998779296875R), Telerik.Reporting.Drawing.Unit.Cm(1.6641668081283569R))
        Me.htmlLegenda.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.htmlLegenda.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Justify
        Me.htmlLegenda.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.htmlLegenda.Value = ""
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(EB152.Source)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'EB152
        '
        Me.DataSource = Me.ObjectDataSource1
        group2.GroupFooter = Me.groupFooterSection
        group2.GroupHeader = Me.groupHeaderSection
        group2.GroupKeepTogether = Telerik.Reporting.GroupKeepTogether.FirstDetail
        group2.Name = "group"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group2})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "EB152"
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A3
        Me.Style.BackgroundColor = System.Drawing.Color.White
        StyleRule2.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule2.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule2})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(39.700000762939453R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
End Namespace

Namespace Relatorios.Alunos
Partial Public Class RelatorioA01C_SubTrimestral
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart9()
        Dim FormattingRule214 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule215 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule216 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule217 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule218 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule219 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        '
        'TextBox731
        '
        Me.TextBox731.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox731.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox731.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox731.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox731.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox731.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox731.Value = "= GetValue(Fields.Disciplina11_4_Professor)"
        '
        'FormattingRule214
        '
        FormattingRule214.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule214.Style.BackgroundColor = System.Drawing.Color.Empty
        FormattingRule214.Style.Color = System.Drawing.Color.Navy
        '
        'FormattingRule215
        '
        FormattingRule215.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule215.Style.BorderColor.Top = System.Drawing.Color.Silver
        FormattingRule215.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        '
        'TextBox732
        '
        Me.TextBox732.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule214, FormattingRule215})
        Me.TextBox732.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox732.KeepTogether = False
        Me.TextBox732.Name = "TextBox732"
        Me.TextBox732.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox732.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox732.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox732.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox732.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox732.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox732.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox732.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox732.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox732.Value = "= GetValue(Fields.Disciplina12_1_Criterio)"
        '
        'FormattingRule216
        '
        FormattingRule216.Filters.Add(New Telerik.Reporting.Filter("Disciplina12_1_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule216.Style.BackgroundColor = System.Drawing.Color.Salmon
        '
        'TextBox733
        '
        Me.TextBox733.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule216, FormattingRule214, FormattingRule215})
        Me.TextBox733.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox733.KeepTogether = False
        Me.TextBox733.Name = "TextBox733"
        Me.TextBox733.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox733.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox733.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox733.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox733.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox733.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox733.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox733.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox733.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox733.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox733.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox733.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox733.Value = "= GetValue(Fields.Disciplina12_1_Professor)"
        '
        'TextBox734
        '
        Me.TextBox734.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox734.KeepTogether = False
        Me.TextBox734.Name = "TextBox734"
        Me.TextBox734.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox734.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox734.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox734.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox734.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox734.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox734.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox734.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox734.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox734.Value = "= GetValue(Fields.Disciplina12_2_Criterio)"
        '
        'FormattingRule217
        '
        FormattingRule217.Filters.Add(New Telerik.Reporting.Filter("Disciplina12_2_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule217.Style.BackgroundColor = System.Drawing.Color.Salmon
        '
        'TextBox735
        '
        Me.TextBox735.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule217, FormattingRule214, FormattingRule215})
        Me.TextBox735.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox735.KeepTogether = False
        Me.TextBox735.Name = "TextBox735"
        Me.TextBox735.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox735.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox735.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox735.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox735.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox735.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox735.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox735.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox735.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox735.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox735.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox735.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox735.Value = "= GetValue(Fields.Disciplina12_2_Professor)"
        '
        'TextBox736
        '
        Me.TextBox736.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox736.KeepTogether = False
        Me.TextBox736.Name = "TextBox736"
        Me.TextBox736.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox736.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox736.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox736.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox736.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox736.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox736.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox736.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox736.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox736.Value = "= GetValue(Fields.Disciplina12_3_Criterio)"
        '
        'FormattingRule218
        '
        FormattingRule218.Filters.Add(New Telerik.Reporting.Filter("Disciplina12_3_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule218.Style.BackgroundColor = System.Drawing.Color.Salmon
        '
        'TextBox737
        '
        Me.TextBox737.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule218, FormattingRule214, FormattingRule215})
        Me.TextBox737.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox737.KeepTogether = False
        Me.TextBox737.Name = "TextBox737"
        Me.TextBox737.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox737.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox737.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox737.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox737.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox737.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox737.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox737.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox737.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox737.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox737.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox737.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox737.Value = "= GetValue(Fields.Disciplina12_3_Professor)"
        '
        'TextBox738
        '
        Me.TextBox738.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox738.KeepTogether = False
        Me.TextBox738.Name = "TextBox738"
        Me.TextBox738.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox738.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox738.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox738.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox738.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox738.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox738.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox738.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox738.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox738.Value = "= GetValue(Fields.Disciplina12_4_Criterio)"
        '
        'FormattingRule219
        '
        FormattingRule219.Filters.Add(New Telerik.Reporting.Filter("Disciplina12_4_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule219.Style.BackgroundColor = System.Drawing.Color.Salmon
        '
        'TextBox739
        '
        Me.TextBox739.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule219, FormattingRule214, FormattingRule215})
        Me.TextBox739.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox739.KeepTogether = False
        Me.TextBox739.Name = "TextBox739"
        Me.TextBox739.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox739.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox739.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox739.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox739.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox739.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox739.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox739.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox739.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox739.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox739.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox739.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox739.Value = "= GetValue(Fields.Disciplina12_4_Professor)"
        '
        'TextBox635
        '
        Me.TextBox635.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.9000002145767212R))
        Me.TextBox635.Name = "TextBox635"
        Me.TextBox635.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.957831382751465R), Telerik.Reporting.Drawing.Unit.Cm(0.29919981956481934R))
        Me.TextBox635.Style.Color = System.Drawing.Color.Navy
        Me.TextBox635.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox635.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox635.Value = "Legenda: C - Proposta por aplicação dos critérios de avaliação   P - Proposta por " & _
    "professor"
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(2.5999999046325684R)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox621, Me.Table5})
        Me.groupHeaderSection.KeepTogether = False
        Me.groupHeaderSection.Name = "groupHeaderSection"
        '
        'TextBox621
        '
        Me.TextBox621.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.TextBox621.Name = "TextBox621"
        Me.TextBox621.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.957831382751465R), Telerik.Reporting.Drawing.Unit.Cm(0.29919981956481934R))
        Me.TextBox621.Style.Color = System.Drawing.Color.Navy
        Me.TextBox621.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox621.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox621.Value = "Legenda: C - Proposta por aplicação dos critérios de avaliação   P - Proposta por " & _
    "professor"
        '
        'Table5
        '
        Me.Table5.Bindings.AddRange(New Telerik.Reporting.Binding() {New Telerik.Reporting.Binding("DataSource", "= Fields.NotasAluno")})
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.4978348016738892R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(4.519998073577881R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200001060962677R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200001060962677R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200001060962677R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200001060962677R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200001060962677R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200001060962677R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200001060962677R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200001060962677R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200001060962677R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200001060962677R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200001060962677R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200001060962677R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200001060962677R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200001060962677R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200001060962677R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200001060962677R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200001060962677R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200001060962677R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199998676776886R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5034644603729248R)))
        Me.Table5.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.4056945741176605R)))
        Me.Table5.Body.SetCellContent(0, 50, Me.TextBox555)
        Me.Table5.Body.SetCellContent(0, 33, Me.TextBox556)
        Me.Table5.Body.SetCellContent(0, 32, Me.TextBox557)
        Me.Table5.Body.SetCellContent(0, 31, Me.TextBox558)
        Me.Table5.Body.SetCellContent(0, 30, Me.TextBox559)
        Me.Table5.Body.SetCellContent(0, 29, Me.TextBox560)
        Me.Table5.Body.SetCellContent(0, 28, Me.TextBox561)
        Me.Table5.Body.SetCellContent(0, 27, Me.TextBox562)
        Me.Table5.Body.SetCellContent(0, 26, Me.TextBox563)
        Me.Table5.Body.SetCellContent(0, 25, Me.TextBox564)
        Me.Table5.Body.SetCellContent(0, 24, Me.TextBox565)
        Me.Table5.Body.SetCellContent(0, 23, Me.TextBox566)
        Me.Table5.Body.SetCellContent(0, 22, Me.TextBox567)
        Me.Table5.Body.SetCellContent(0, 21, Me.TextBox568)
        Me.Table5.Body.SetCellContent(0, 20, Me.TextBox569)
        Me.Table5.Body.SetCellContent(0, 19, Me.TextBox570)
        Me.Table5.Body.SetCellContent(0, 18, Me.TextBox571)
        Me.Table5.Body.SetCellContent(0, 17, Me.TextBox572)
        Me.Table5.Body.SetCellContent(0, 16, Me.TextBox573)
        Me.Table5.Body.SetCellContent(0, 15, Me.TextBox574)
        Me.Table5.Body.SetCellContent(0, 14, Me.TextBox575)
        Me.Table5.Body.SetCellContent(0, 0, Me.TextBox576)
        Me.Table5.Body.SetCellContent(0, 1, Me.TextBox577)
        Me.Table5.Body.SetCellContent(0, 2, Me.TextBox578)
        Me.Table5.Body.SetCellContent(0, 3, Me.TextBox579)
        Me.Table5.Body.SetCellContent(0, 4, Me.TextBox580)
        Me.Table5.Body.SetCellContent(0, 5, Me.TextBox581)
        Me.Table5.Body.SetCellContent(0, 6, Me.TextBox582)
        Me.Table5.Body.SetCellContent(0, 7, Me.TextBox583)
        Me.Table5.Body.SetCellContent(0, 8, Me.TextBox584)
        Me.Table5.Body.SetCellContent(0, 9, Me.TextBox585)
        Me.Table5.Body.SetCellContent(0, 10, Me.TextBox586)
        Me.Table5.Body.SetCellContent(0, 11, Me.TextBox587)
        Me.Table5.Body.SetCellContent(0, 12, Me.TextBox588)
        Me.Table5.Body.SetCellContent(0, 13, Me.TextBox589)
        Me.Table5.Body.SetCellContent(0, 34, Me.TextBox590)
        Me.Table5.Body.SetCellContent(0, 35, Me.TextBox591)
        Me.Table5.Body.SetCellContent(0, 36, Me.TextBox592)
        Me.Table5.Body.SetCellContent(0, 37, Me.TextBox593)
        Me.Table5.Body.SetCellContent(0, 38, Me.TextBox594)
        Me.Table5.Body.SetCellContent(0, 39, Me.TextBox595)
        Me.Table5.Body.SetCellContent(0, 40, Me.TextBox596)
        Me.Table5.Body.SetCellContent(0, 41, Me.TextBox597)
        Me.Table5.Body.SetCellContent(0, 42, Me.TextBox598)
        Me.Table5.Body.SetCellContent(0, 43, Me.TextBox599)
        Me.Table5.Body.SetCellContent(0, 44, Me.TextBox600)
        Me.Table5.Body.SetCellContent(0, 45, Me.TextBox601)
        Me.Table5.Body.SetCellContent(0, 46, Me.TextBox602)
        Me.Table5.Body.SetCellContent(0, 47, Me.TextBox603)
        Me.Table5.Body.SetCellContent(0, 48, Me.TextBox604)
        Me.Table5.Body.SetCellContent(0, 49, Me.TextBox605)

    End Sub
End Class
End Namespace

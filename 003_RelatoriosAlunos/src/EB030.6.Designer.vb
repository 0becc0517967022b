Namespace Relatorios.Alunos
Partial Class EB030
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart6()
        Dim formattingRule4 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule5 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule6 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule11 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule12 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule19 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule20 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule21 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule27 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule28 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule29 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim tableGroup133 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup134 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup135 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup136 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup137 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup138 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup139 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup140 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup141 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup142 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup143 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup144 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup145 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup146 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup147 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup148 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup149 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup150 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup151 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup152 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup153 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup154 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup155 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup156 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim formattingRule30 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        '
        'txtRowDisc42
        '
        formattingRule4.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule4.StopIfTrue = True
        formattingRule4.Style.Color = System.Drawing.Color.Navy
        formattingRule4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtRowDisc42.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4})
        Me.txtRowDisc42.KeepTogether = False
        Me.txtRowDisc42.Name = "txtRowDisc42"
        Me.txtRowDisc42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtRowDisc42.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc42.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc42.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc42.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtRowDisc42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc42.Value = "=Fields.Disc42"
        '
        'txtRowDisc43
        '
        formattingRule5.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule5.StopIfTrue = True
        formattingRule5.Style.Color = System.Drawing.Color.Navy
        formattingRule5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtRowDisc43.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
        Me.txtRowDisc43.KeepTogether = False
        Me.txtRowDisc43.Name = "txtRowDisc43"
        Me.txtRowDisc43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtRowDisc43.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc43.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc43.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc43.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtRowDisc43.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc43.Value = "=Fields.Disc43"
        '
        'txtRowDisc44
        '
        formattingRule6.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule6.StopIfTrue = True
        formattingRule6.Style.Color = System.Drawing.Color.Navy
        formattingRule6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtRowDisc44.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule6})
        Me.txtRowDisc44.KeepTogether = False
        Me.txtRowDisc44.Name = "txtRowDisc44"
        Me.txtRowDisc44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtRowDisc44.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc44.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc44.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc44.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc44.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtRowDisc44.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc44.Value = "=Fields.Disc44"
        '
        'txtRowDisc45
        '
        formattingRule11.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule11.StopIfTrue = True
        formattingRule11.Style.Color = System.Drawing.Color.Navy
        formattingRule11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtRowDisc45.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule11})
        Me.txtRowDisc45.KeepTogether = False
        Me.txtRowDisc45.Name = "txtRowDisc45"
        Me.txtRowDisc45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtRowDisc45.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc45.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc45.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc45.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc45.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtRowDisc45.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc45.Value = "=Fields.Disc45"
        '
        'txtRowDisc46
        '
        formattingRule12.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule12.StopIfTrue = True
        formattingRule12.Style.Color = System.Drawing.Color.Navy
        formattingRule12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtRowDisc46.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule12})
        Me.txtRowDisc46.KeepTogether = False
        Me.txtRowDisc46.Name = "txtRowDisc46"
        Me.txtRowDisc46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtRowDisc46.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc46.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc46.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc46.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc46.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtRowDisc46.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc46.Value = "=Fields.Disc46"
        '
        'txtRowDisc47
        '
        formattingRule19.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule19.StopIfTrue = True
        formattingRule19.Style.Color = System.Drawing.Color.Navy
        formattingRule19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtRowDisc47.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule19})
        Me.txtRowDisc47.KeepTogether = False
        Me.txtRowDisc47.Name = "txtRowDisc47"
        Me.txtRowDisc47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtRowDisc47.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc47.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc47.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc47.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc47.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtRowDisc47.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc47.Value = "=Fields.Disc47"
        '
        'TextBox24
        '
        formattingRule20.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule20.StopIfTrue = True
        formattingRule20.Style.Color = System.Drawing.Color.Navy
        formattingRule20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox24.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule20})
        Me.TextBox24.KeepTogether = False
        Me.TextBox24.Name = "txtRowDisc48"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50132459402084351R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox24.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox24.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox24.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox24.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox24.Value = "=Fields.Situacao"
        '
        'TextBox25
        '
        formattingRule21.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule21.StopIfTrue = True
        formattingRule21.Style.Color = System.Drawing.Color.Navy
        formattingRule21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox25.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule21})
        Me.TextBox25.KeepTogether = False
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.182379245758057R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox25.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox25.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox25.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox25.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox25.Value = "= Fields.Nome"
        '
        'TextBox26
        '
        formattingRule27.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule27.StopIfTrue = True
        formattingRule27.Style.Color = System.Drawing.Color.Navy
        formattingRule27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox26.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule27})
        Me.TextBox26.KeepTogether = False
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.57276362180709839R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox26.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox26.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox26.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox26.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox26.Value = "= Fields.Repetente"
        '
        'txtRowDisc48
        '
        Me.txtRowDisc48.KeepTogether = False
        Me.txtRowDisc48.Name = "txtRowDisc48"
        Me.txtRowDisc48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49957892298698425R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtRowDisc48.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc48.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc48.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc48.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc48.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtRowDisc48.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc48.Value = "=Fields.Disc48"
        '
        'txtRowDisc49
        '
        Me.txtRowDisc49.KeepTogether = False
        Me.txtRowDisc49.Name = "txtRowDisc49"
        Me.txtRowDisc49.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49957892298698425R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtRowDisc49.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc49.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc49.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc49.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc49.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtRowDisc49.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc49.Value = "=Fields.Disc49"
        '
        'txtRowDisc50
        '
        Me.txtRowDisc50.KeepTogether = False
        Me.txtRowDisc50.Name = "txtRowDisc50"
        Me.txtRowDisc50.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49957892298698425R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtRowDisc50.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc50.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc50.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc50.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc50.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtRowDisc50.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc50.Value = "=Fields.Disc50"
        '
        'txtRowDisc51
        '
        Me.txtRowDisc51.KeepTogether = False
        Me.txtRowDisc51.Name = "txtRowDisc51"
        Me.txtRowDisc51.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49957892298698425R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtRowDisc51.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc51.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc51.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc51.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc51.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtRowDisc51.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc51.Value = "=Fields.Disc51"
        '
        'TextBox32
        '
        formattingRule28.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule28.StopIfTrue = True
        formattingRule28.Style.Color = System.Drawing.Color.Navy
        formattingRule28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        formattingRule28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox32.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule28})
        Me.TextBox32.KeepTogether = False
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4037089347839355R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox32.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox32.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox32.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox32.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox32.Value = "= Fields.Num_Matric"
        '
        'TextBox33
        '
        formattingRule29.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule29.StopIfTrue = True
        formattingRule29.Style.Color = System.Drawing.Color.Navy
        formattingRule29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        formattingRule29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox33.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule29})
        Me.TextBox33.KeepTogether = False
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1050685644149781R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox33.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox33.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox33.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox33.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox33.Value = "=Fields.Num_Proc"
        '
        'tblTotais35a51
        '
        Me.tblTotais35a51.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.DataSource"))
        Me.tblTotais35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(17.21499252319336R)))
        Me.tblTotais35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(58.644977569580078R)))
        Me.tblTotais35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(7.1900010108947754R)))
        Me.tblTotais35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999995231628418R)))
        Me.tblTotais35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999995231628418R)))
        Me.tblTotais35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999995231628418R)))
        Me.tblTotais35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999995231628418R)))
        Me.tblTotais35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999995231628418R)))
        Me.tblTotais35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999995231628418R)))
        Me.tblTotais35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999995231628418R)))
        Me.tblTotais35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999995231628418R)))
        Me.tblTotais35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999995231628418R)))
        Me.tblTotais35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999995231628418R)))
        Me.tblTotais35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999995231628418R)))
        Me.tblTotais35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999995231628418R)))
        Me.tblTotais35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999995231628418R)))
        Me.tblTotais35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999995231628418R)))
        Me.tblTotais35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999995231628418R)))
        Me.tblTotais35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999995231628418R)))
        Me.tblTotais35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999995231628418R)))
        Me.tblTotais35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999995231628418R)))
        Me.tblTotais35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999995231628418R)))
        Me.tblTotais35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(11.840000152587891R)))
        Me.tblTotais35a51.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0R)))
        Me.tblTotais35a51.Body.SetCellContent(0, 1, Me.TextBox68)
        Me.tblTotais35a51.Body.SetCellContent(0, 2, Me.TextBox69)
        Me.tblTotais35a51.Body.SetCellContent(0, 3, Me.TextBox70)
        Me.tblTotais35a51.Body.SetCellContent(0, 4, Me.TextBox71)
        Me.tblTotais35a51.Body.SetCellContent(0, 6, Me.TextBox72)
        Me.tblTotais35a51.Body.SetCellContent(0, 5, Me.TextBox73)
        Me.tblTotais35a51.Body.SetCellContent(0, 7, Me.TextBox74)
        Me.tblTotais35a51.Body.SetCellContent(0, 8, Me.TextBox75)
        Me.tblTotais35a51.Body.SetCellContent(0, 10, Me.TextBox76)
        Me.tblTotais35a51.Body.SetCellContent(0, 9, Me.TextBox77)
        Me.tblTotais35a51.Body.SetCellContent(0, 11, Me.TextBox84)
        Me.tblTotais35a51.Body.SetCellContent(0, 12, Me.TextBox86)
        Me.tblTotais35a51.Body.SetCellContent(0, 13, Me.TextBox90)
        Me.tblTotais35a51.Body.SetCellContent(0, 15, Me.TextBox93)
        Me.tblTotais35a51.Body.SetCellContent(0, 14, Me.TextBox97)
        Me.tblTotais35a51.Body.SetCellContent(0, 18, Me.TextBox98)
        Me.tblTotais35a51.Body.SetCellContent(0, 16, Me.TextBox99)
        Me.tblTotais35a51.Body.SetCellContent(0, 17, Me.TextBox100)
        Me.tblTotais35a51.Body.SetCellContent(0, 19, Me.TextBox101)
        Me.tblTotais35a51.Body.SetCellContent(0, 0, Me.TextBox102)
        Me.tblTotais35a51.Body.SetCellContent(0, 20, Me.TextBox103)
        Me.tblTotais35a51.Body.SetCellContent(0, 21, Me.TextBox104)
        Me.tblTotais35a51.Body.SetCellContent(0, 22, Me.TextBox105)
        tableGroup133.Name = "Group17"
        tableGroup133.ReportItem = Me.TextBox125
        tableGroup134.ReportItem = Me.TextBox126
        tableGroup135.ReportItem = Me.TextBox133
        tableGroup136.ReportItem = Me.TextBox163
        tableGroup137.Name = "Group1"
        tableGroup137.ReportItem = Me.TextBox165
        tableGroup138.Name = "Group3"
        tableGroup138.ReportItem = Me.TextBox171
        tableGroup139.Name = "Group2"
        tableGroup139.ReportItem = Me.TextBox172
        tableGroup140.Name = "Group4"
        tableGroup140.ReportItem = Me.TextBox173
        tableGroup141.Name = "Group5"
        tableGroup141.ReportItem = Me.TextBox174
        tableGroup142.Name = "Group7"
        tableGroup142.ReportItem = Me.TextBox175
        tableGroup143.Name = "Group6"
        tableGroup143.ReportItem = Me.TextBox176
        tableGroup144.Name = "Group8"
        tableGroup144.ReportItem = Me.TextBox177
        tableGroup145.Name = "Group9"
        tableGroup145.ReportItem = Me.TextBox178
        tableGroup146.Name = "Group10"
        tableGroup146.ReportItem = Me.TextBox252
        tableGroup147.Name = "Group12"
        tableGroup147.ReportItem = Me.TextBox253
        tableGroup148.Name = "Group11"
        tableGroup148.ReportItem = Me.TextBox254
        tableGroup149.Name = "Group14"
        tableGroup149.ReportItem = Me.TextBox255
        tableGroup150.Name = "Group15"
        tableGroup150.ReportItem = Me.TextBox256
        tableGroup151.Name = "Group13"
        tableGroup151.ReportItem = Me.TextBox257
        tableGroup152.Name = "Group16"
        tableGroup152.ReportItem = Me.TextBox258
        tableGroup153.Name = "Group18"
        tableGroup153.ReportItem = Me.TextBox259
        tableGroup154.Name = "Group19"
        tableGroup154.ReportItem = Me.TextBox260
        tableGroup155.Name = "Group20"
        tableGroup155.ReportItem = Me.TextBox261
        Me.tblTotais35a51.ColumnGroups.Add(tableGroup133)
        Me.tblTotais35a51.ColumnGroups.Add(tableGroup134)
        Me.tblTotais35a51.ColumnGroups.Add(tableGroup135)
        Me.tblTotais35a51.ColumnGroups.Add(tableGroup136)
        Me.tblTotais35a51.ColumnGroups.Add(tableGroup137)
        Me.tblTotais35a51.ColumnGroups.Add(tableGroup138)
        Me.tblTotais35a51.ColumnGroups.Add(tableGroup139)
        Me.tblTotais35a51.ColumnGroups.Add(tableGroup140)
        Me.tblTotais35a51.ColumnGroups.Add(tableGroup141)
        Me.tblTotais35a51.ColumnGroups.Add(tableGroup142)
        Me.tblTotais35a51.ColumnGroups.Add(tableGroup143)
        Me.tblTotais35a51.ColumnGroups.Add(tableGroup144)
        Me.tblTotais35a51.ColumnGroups.Add(tableGroup145)
        Me.tblTotais35a51.ColumnGroups.Add(tableGroup146)
        Me.tblTotais35a51.ColumnGroups.Add(tableGroup147)
        Me.tblTotais35a51.ColumnGroups.Add(tableGroup148)
        Me.tblTotais35a51.ColumnGroups.Add(tableGroup149)
        Me.tblTotais35a51.ColumnGroups.Add(tableGroup150)
        Me.tblTotais35a51.ColumnGroups.Add(tableGroup151)
        Me.tblTotais35a51.ColumnGroups.Add(tableGroup152)
        Me.tblTotais35a51.ColumnGroups.Add(tableGroup153)
        Me.tblTotais35a51.ColumnGroups.Add(tableGroup154)
        Me.tblTotais35a51.ColumnGroups.Add(tableGroup155)
        Me.tblTotais35a51.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox68, Me.TextBox69, Me.TextBox70, Me.TextBox71, Me.TextBox72, Me.TextBox73, Me.TextBox74, Me.TextBox75, Me.TextBox76, Me.TextBox77, Me.TextBox84, Me.TextBox86, Me.TextBox90, Me.TextBox93, Me.TextBox97, Me.TextBox98, Me.TextBox99, Me.TextBox100, Me.TextBox101, Me.TextBox102, Me.TextBox103, Me.TextBox104, Me.TextBox105, Me.TextBox125, Me.TextBox126, Me.TextBox133, Me.TextBox163, Me.TextBox165, Me.TextBox171, Me.TextBox172, Me.TextBox173, Me.TextBox174, Me.TextBox175, Me.TextBox176, Me.TextBox177, Me.TextBox178, Me.TextBox252, Me.TextBox253, Me.TextBox254, Me.TextBox255, Me.TextBox256, Me.TextBox257, Me.TextBox258, Me.TextBox259, Me.TextBox260, Me.TextBox261})
        Me.tblTotais35a51.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.4600000381469727R))
        Me.tblTotais35a51.Name = "tblTotais35a51"
        tableGroup156.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        tableGroup156.Name = "DetailGroup"
        Me.tblTotais35a51.RowGroups.Add(tableGroup156)
        Me.tblTotais35a51.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(189.88999938964844R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.tblTotais35a51.Style.Color = System.Drawing.Color.Gray
        Me.tblTotais35a51.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.tblTotais35a51.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox68
        '
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8644986152648926R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox69
        '
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.71899998188018799R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox70
        '
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox71
        '
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox72
        '
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox73
        '
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox74
        '
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox75
        '
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox76
        '
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox77
        '
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox84
        '
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox86
        '
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox90
        '
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox93
        '
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox97
        '
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox98
        '
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox99
        '
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox100
        '
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox101
        '
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox102
        '
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7214990854263306R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox103
        '
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox104
        '
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox105
        '
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.184000015258789R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox262
        '
        Me.TextBox262.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.2899999618530273R), Telerik.Reporting.Drawing.Unit.Cm(3.0999999046325684R))
        Me.TextBox262.Name = "TextBox262"
        Me.TextBox262.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0053092241287231R), Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R))
        Me.TextBox262.Style.Color = System.Drawing.Color.Gray
        Me.TextBox262.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox262.Value = "Média" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Idades"
        '
        'HeaderDisciplinas35a51
        '
        Me.HeaderDisciplinas35a51.Height = Telerik.Reporting.Drawing.Unit.Cm(0.12999999523162842R)
        Me.HeaderDisciplinas35a51.Name = "HeaderDisciplinas35a51"
        '
        'FooterDisciplinas18a34
        '
        formattingRule30.Filters.Add(New Telerik.Reporting.Filter("= Fields.MostraSegundaTabela", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule30.Style.Visible = False
        Me.FooterDisciplinas18a34.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule30})
        Me.FooterDisciplinas18a34.Height = Telerik.Reporting.Drawing.Unit.Cm(4.0222978591918945R)
        Me.FooterDisciplinas18a34.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.tblDisciplinas18a34, Me.TextBox162, Me.tblTotais18a34})
        Me.FooterDisciplinas18a34.Name = "FooterDisciplinas18a34"
        Me.FooterDisciplinas18a34.PageBreak = Telerik.Reporting.PageBreak.After
        '
        'tblDisciplinas18a34
        '
        Me.tblDisciplinas18a34.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.DataSource"))
        Me.tblDisciplinas18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(14.037093162536621R)))
        Me.tblDisciplinas18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(61.823825836181641R)))
        Me.tblDisciplinas18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(7.1921567916870117R)))
        Me.tblDisciplinas18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0R)))
        Me.tblDisciplinas18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000014305114746R)))
        Me.tblDisciplinas18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000014305114746R)))
    End Sub

End Class
End Namespace

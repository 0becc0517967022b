Imports MilaLia.Core.Extensions

Namespace Relatorios.Alunos
''' <summary>
''' Renders a single table with a fixed 6 cm subject column and five 1 cm mark columns. The mark
''' column headings are kept as fields so that SetFormula can relabel or hide them per report.
''' </summary>
Friend Class EB107
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Typed to Formula at design time so the Fields expressions resolve. SetFormula later replaces
    ''' the report's DataSource with a real Formula instance.
    ''' </summary>
    Private WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Private WithEvents tbl As Telerik.Reporting.Table
    ''' <summary>
    ''' Unlike the body cells, the header cells are fields because SetFormula rewrites their text.
    ''' txtPriCol through txtQuiCol sit over table columns 1 to 5.
    ''' </summary>
    Private WithEvents txtPriCol As Telerik.Reporting.TextBox
    Private WithEvents txtSegCol As Telerik.Reporting.TextBox
    Private WithEvents txtTerCol As Telerik.Reporting.TextBox
    Private WithEvents txtQuaCol As Telerik.Reporting.TextBox
    Private WithEvents txtQuiCol As Telerik.Reporting.TextBox

    'Required by the Telerik Reporting designer
    Private Sub InitializeComponent()
        Dim tableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim detailTableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.txtPriCol = New Telerik.Reporting.TextBox()
        Me.txtSegCol = New Telerik.Reporting.TextBox()
        Me.txtTerCol = New Telerik.Reporting.TextBox()
        Me.txtQuaCol = New Telerik.Reporting.TextBox()
        Me.txtQuiCol = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.tbl = New Telerik.Reporting.Table()
        Dim textBox1 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim textBox10 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim txtLP10 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim txtLP11 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim txtLP12 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim txtLPEx As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim textBox3 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'textBox1
        '
        textBox1.Name = "TextBox7"
        textBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0000004768371582R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        textBox1.Style.BackgroundColor = System.Drawing.Color.Silver
        textBox1.Style.BorderColor.Default = System.Drawing.Color.Silver
        textBox1.Style.BorderColor.Right = System.Drawing.Color.White
        textBox1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        textBox1.Style.Color = System.Drawing.Color.Navy
        textBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        textBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        textBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        textBox1.Value = "DISCIPLINA"
        '
        'txtPriCol
        '
        Me.txtPriCol.Name = "txtPriCol"
        Me.txtPriCol.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtPriCol.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtPriCol.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtPriCol.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtPriCol.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtPriCol.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtPriCol.Style.Color = System.Drawing.Color.Navy
        Me.txtPriCol.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtPriCol.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtPriCol.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPriCol.Value = "10º"
        '
        'txtSegCol
        '
        Me.txtSegCol.Name = "txtSegCol"
        Me.txtSegCol.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtSegCol.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtSegCol.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtSegCol.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtSegCol.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtSegCol.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSegCol.Style.Color = System.Drawing.Color.Navy
        Me.txtSegCol.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtSegCol.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtSegCol.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtSegCol.Value = "11º"
        '
        'txtTerCol
        '
        Me.txtTerCol.Name = "txtTerCol"
        Me.txtTerCol.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.99999994039535522R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtTerCol.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtTerCol.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTerCol.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtTerCol.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtTerCol.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTerCol.Style.Color = System.Drawing.Color.Navy
        Me.txtTerCol.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTerCol.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTerCol.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTerCol.Value = "12º"
        '
        'txtQuaCol
        '
        Me.txtQuaCol.Name = "txtQuaCol"
        Me.txtQuaCol.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.99999994039535522R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtQuaCol.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtQuaCol.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtQuaCol.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtQuaCol.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtQuaCol.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtQuaCol.Style.Color = System.Drawing.Color.Navy
        Me.txtQuaCol.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtQuaCol.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtQuaCol.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtQuaCol.Value = "Ex."
        '
        'txtQuiCol
        '
        Me.txtQuiCol.Name = "txtQuiCol"
        Me.txtQuiCol.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.99999994039535522R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtQuiCol.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtQuiCol.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtQuiCol.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtQuiCol.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtQuiCol.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtQuiCol.Style.Color = System.Drawing.Color.Navy
        Me.txtQuiCol.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtQuiCol.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtQuiCol.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtQuiCol.Value = "Final"
        '
        'textBox10
        '
        textBox10.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.Disciplina"))
        textBox10.Name = "TextBox5"
        textBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0000004768371582R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        textBox10.Style.BackgroundColor = System.Drawing.Color.White
        textBox10.Style.BorderColor.Default = System.Drawing.Color.Silver
        textBox10.Style.BorderColor.Right = System.Drawing.Color.Silver
        textBox10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        textBox10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        textBox10.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        textBox10.Style.Color = System.Drawing.Color.Black
        textBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        textBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        textBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        textBox10.Value = ""
        '
        'txtLP10
        '
        txtLP10.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.Ano10"))
        txtLP10.Name = "TextBox2"
        txtLP10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        txtLP10.Style.BackgroundColor = System.Drawing.Color.White
        txtLP10.Style.BorderColor.Default = System.Drawing.Color.Silver
        txtLP10.Style.BorderColor.Right = System.Drawing.Color.Silver
        txtLP10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        txtLP10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        txtLP10.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        txtLP10.Style.Color = System.Drawing.Color.Black
        txtLP10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        txtLP10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        txtLP10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        txtLP10.Value = ""
        '
        'txtLP11
        '
        txtLP11.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.Ano11"))
        txtLP11.Name = "TextBox4"
        txtLP11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        txtLP11.Style.BackgroundColor = System.Drawing.Color.White
        txtLP11.Style.BorderColor.Default = System.Drawing.Color.Silver
        txtLP11.Style.BorderColor.Right = System.Drawing.Color.Silver
        txtLP11.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        txtLP11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        txtLP11.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        txtLP11.Style.Color = System.Drawing.Color.Black
        txtLP11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        txtLP11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        txtLP11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        txtLP11.Value = ""
        '
        'txtLP12
        '
        txtLP12.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.Ano12"))
        txtLP12.Name = "TextBox6"
        txtLP12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.99999994039535522R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        txtLP12.Style.BackgroundColor = System.Drawing.Color.White
        txtLP12.Style.BorderColor.Default = System.Drawing.Color.Silver
        txtLP12.Style.BorderColor.Right = System.Drawing.Color.Silver
        txtLP12.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        txtLP12.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        txtLP12.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        txtLP12.Style.Color = System.Drawing.Color.Black
        txtLP12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        txtLP12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        txtLP12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        txtLP12.Value = ""
        '
        'txtLPEx
        '
        txtLPEx.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.Exame"))
        txtLPEx.Name = "TextBox8"
        txtLPEx.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.99999994039535522R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        txtLPEx.Style.BackgroundColor = System.Drawing.Color.White
        txtLPEx.Style.BorderColor.Default = System.Drawing.Color.Silver
        txtLPEx.Style.BorderColor.Right = System.Drawing.Color.Silver
        txtLPEx.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        txtLPEx.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        txtLPEx.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        txtLPEx.Style.Color = System.Drawing.Color.Black
        txtLPEx.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        txtLPEx.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        txtLPEx.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        txtLPEx.Value = ""
        '
        'textBox3
        '
        textBox3.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.Final"))
        textBox3.Name = "TextBox10"
        textBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.99999994039535522R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        textBox3.Style.BackgroundColor = System.Drawing.Color.White
        textBox3.Style.BorderColor.Default = System.Drawing.Color.Silver
        textBox3.Style.BorderColor.Right = System.Drawing.Color.Silver
        textBox3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        textBox3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        textBox3.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        textBox3.Style.Color = System.Drawing.Color.Black
        textBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        textBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        textBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        textBox3.Value = ""
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(Relatorios.Alunos.EB107.Formula)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.80009990930557251R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.tbl})
        Me.detail.Name = "detail"
        '
        'tbl
        '
        Me.tbl.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.Avaliacoes"))
        Me.tbl.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(6.0000009536743164R)))
        Me.tbl.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.99999988079071045R)))
        Me.tbl.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.99999988079071045R)))
        Me.tbl.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.99999988079071045R)))
        Me.tbl.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.99999988079071045R)))
        Me.tbl.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0R)))
        Me.tbl.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R)))
        Me.tbl.Body.SetCellContent(0, 0, textBox10)
        Me.tbl.Body.SetCellContent(0, 1, txtLP10)
        Me.tbl.Body.SetCellContent(0, 2, txtLP11)
        Me.tbl.Body.SetCellContent(0, 3, txtLP12)
        Me.tbl.Body.SetCellContent(0, 4, txtLPEx)
        Me.tbl.Body.SetCellContent(0, 5, textBox3)
        tableGroup.Name = "tableGroup"
        tableGroup.ReportItem = textBox1
        tableGroup1.Name = "tableGroup1"
        tableGroup1.ReportItem = Me.txtPriCol
        tableGroup3.Name = "tableGroup3"
        tableGroup3.ReportItem = Me.txtSegCol
        group7.Name = "group7"
        group7.ReportItem = Me.txtTerCol
        group8.Name = "group8"
        group8.ReportItem = Me.txtQuaCol
        group9.Name = "group9"
        group9.ReportItem = Me.txtQuiCol
        Me.tbl.ColumnGroups.Add(tableGroup)
        Me.tbl.ColumnGroups.Add(tableGroup1)
        Me.tbl.ColumnGroups.Add(tableGroup3)
        Me.tbl.ColumnGroups.Add(group7)
        Me.tbl.ColumnGroups.Add(group8)
        Me.tbl.ColumnGroups.Add(group9)
        Me.tbl.Items.AddRange(New Telerik.Reporting.ReportItemBase() {textBox10, txtLP10, txtLP11, txtLP12, txtLPEx, textBox3, textBox1, Me.txtPriCol, Me.txtSegCol, Me.txtTerCol, Me.txtQuaCol, Me.txtQuiCol})
        Me.tbl.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.000099921220680698752R))
        Me.tbl.Name = "tbl"
        detailTableGroup1.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup1.Name = "detailTableGroup1"
        Me.tbl.RowGroups.Add(detailTableGroup1)
        Me.tbl.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.80000001192092896R))
        '
        'EB107
        '
        Me.DataSource = Me.ObjectDataSource1
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail})
        Me.Name = "RelatorioEB107"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(11.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Public Sub New()

        ' This call is required by the Telerik Reporting designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Hides each mark column whose heading is null or empty, narrowing table and report. Call once
    ''' per instance, because widths are subtracted again on every call.
    ''' </summary>
    Public Sub SetFormula(form As EB107.Formula)

        ' Indexes 1 to 5 follow the headings 10º, 11º, 12º, Ex., Final. The subject column 0 is
        ' never hidden.
        Dim cols = Utils.GetColumns(tbl)
        ' The table starts at 11 cm, so hiding two 1 cm columns leaves 9 cm.
        If form.NomePriCol.NullOrEmpty() Then
            tbl.Width -= cols(1).Width
            cols(1).Visible = False
        End If
        If form.NomeSegCol.NullOrEmpty() Then
            tbl.Width -= cols(2).Width
            cols(2).Visible = False
        End If
        If form.NomeTerCol.NullOrEmpty() Then
            tbl.Width -= cols(3).Width
            cols(3).Visible = False
        End If
        If form.NomeQuaCol.NullOrEmpty() Then
            tbl.Width -= cols(4).Width
            cols(4).Visible = False
        End If
        If form.NomeQuiCol.NullOrEmpty() Then
            tbl.Width -= cols(5).Width
            cols(5).Visible = False
        End If

        ' Headings replace the designer texts, so a non-empty label given in Formula appears in
        ' place of "10º" and the others.
        txtPriCol.Value = form.NomePriCol
        txtSegCol.Value = form.NomeSegCol
        txtTerCol.Value = form.NomeTerCol
        txtQuaCol.Value = form.NomeQuaCol
        txtQuiCol.Value = form.NomeQuiCol

        ' Must come after the hiding so the report matches the narrowed table.
        Me.Width = tbl.Width
        ' Assigning the Formula object lets its Avaliacoes list reach the table through the
        ' Fields.Avaliacoes binding.
        Me.DataSource = form
    End Sub

    Public Class Formula
        ''' <summary>
        ''' Each Linha becomes one table row. The detail group uses a Nothing grouping, so rows are
        ''' never merged.
        ''' </summary>
        Public Property Avaliacoes As List(Of Linha)

        ''' <summary>
        ''' These defaults equal the designer headings, so every column shows unless its heading is
        ''' cleared.
        ''' </summary>
        Public Property NomePriCol As String = "10º"
        Public Property NomeSegCol As String = "11º"
        Public Property NomeTerCol As String = "12º"
        Public Property NomeQuaCol As String = "Ex."
        Public Property NomeQuiCol As String = "Final"
    End Class

    ''' <summary>
    ''' Values are strings bound by property name, so renaming a property breaks the matching Fields
    ''' expression in InitializeComponent.
    ''' </summary>
    Public Class Linha
        Public Property Disciplina As String
        Public Property Ano10 As String
        Public Property Ano11 As String
        Public Property Ano12 As String
        Public Property Exame As String
        Public Property Final As String
    End Class

End Class
End Namespace

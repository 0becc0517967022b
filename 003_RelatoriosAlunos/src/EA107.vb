Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core.Extensions

Namespace Relatorios.Alunos
''' <summary>
''' Report with one table: a heading row of six cells, then one body row per item in the data item's
''' Avaliacoes list, showing the subject and five text values.
''' </summary>
Friend Class EA107
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Gives the table its field schema at design time, until SetFormula swaps the report's
    ''' DataSource for a Formula instance.
    ''' </summary>
    Private WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Private WithEvents tbl As Telerik.Reporting.Table
    ''' <summary>
    ''' txtPriCol to txtQuiCol are the five value-column headings, kept as fields so SetFormula can
    ''' overwrite their designer text.
    ''' </summary>
    Private WithEvents txtPriCol As Telerik.Reporting.TextBox
    Private WithEvents txtSegCol As Telerik.Reporting.TextBox
    Private WithEvents txtTerCol As Telerik.Reporting.TextBox
    Private WithEvents txtQuaCol As Telerik.Reporting.TextBox
    Private WithEvents txtQuiCol As Telerik.Reporting.TextBox
    '''<summary>
    '''Required method for telerik Reporting designer support - do not change
    '''the contents of this method with the code editor.
    '''</summary>
    Private Sub InitializeComponent()
        Dim tableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim detailTableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim styleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.txtPriCol = New Telerik.Reporting.TextBox()
        Me.txtSegCol = New Telerik.Reporting.TextBox()
        Me.txtTerCol = New Telerik.Reporting.TextBox()
        Me.txtQuaCol = New Telerik.Reporting.TextBox()
        Me.txtQuiCol = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.tbl = New Telerik.Reporting.Table()
        Dim TextBox7 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox5 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox2 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox4 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox6 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox8 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox10 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox7
        '
        TextBox7.Name = "TextBox7"
        TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        TextBox7.Style.BackgroundColor = System.Drawing.Color.Silver
        TextBox7.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox7.Style.BorderColor.Right = System.Drawing.Color.White
        TextBox7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        TextBox7.Style.Color = System.Drawing.Color.Navy
        TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox7.Value = "DISCIPLINA"
        '
        'TextBox5
        '
        TextBox5.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.Disciplina"))
        TextBox5.Name = "TextBox5"
        TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        TextBox5.Style.BackgroundColor = System.Drawing.Color.White
        TextBox5.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox5.Style.BorderColor.Right = System.Drawing.Color.Silver
        TextBox5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        TextBox5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        TextBox5.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox5.Style.Color = System.Drawing.Color.Black
        TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox5.Value = ""
        '
        'TextBox2
        '
        TextBox2.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.Ano10"))
        TextBox2.Name = "TextBox2"
        TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        TextBox2.Style.BackgroundColor = System.Drawing.Color.White
        TextBox2.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox2.Style.BorderColor.Right = System.Drawing.Color.Silver
        TextBox2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        TextBox2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        TextBox2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox2.Style.Color = System.Drawing.Color.Black
        TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox2.Value = ""
        '
        'TextBox4
        '
        TextBox4.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.Ano11"))
        TextBox4.Name = "TextBox4"
        TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        TextBox4.Style.BackgroundColor = System.Drawing.Color.White
        TextBox4.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox4.Style.BorderColor.Right = System.Drawing.Color.Silver
        TextBox4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        TextBox4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        TextBox4.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox4.Style.Color = System.Drawing.Color.Black
        TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox4.Value = ""
        '
        'TextBox6
        '
        TextBox6.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.Ano12"))
        TextBox6.Name = "TextBox6"
        TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9999999403953552R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        TextBox6.Style.BackgroundColor = System.Drawing.Color.White
        TextBox6.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox6.Style.BorderColor.Right = System.Drawing.Color.Silver
        TextBox6.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        TextBox6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        TextBox6.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox6.Style.Color = System.Drawing.Color.Black
        TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox6.Value = ""
        '
        'TextBox8
        '
        TextBox8.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.Exame"))
        TextBox8.Name = "TextBox8"
        TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9999999403953552R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        TextBox8.Style.BackgroundColor = System.Drawing.Color.White
        TextBox8.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox8.Style.BorderColor.Right = System.Drawing.Color.Silver
        TextBox8.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        TextBox8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        TextBox8.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox8.Style.Color = System.Drawing.Color.Black
        TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox8.Value = ""
        '
        'TextBox10
        '
        TextBox10.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.Final"))
        TextBox10.Name = "TextBox10"
        TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9999999403953552R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        TextBox10.Style.BackgroundColor = System.Drawing.Color.White
        TextBox10.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox10.Style.BorderColor.Right = System.Drawing.Color.Silver
        TextBox10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        TextBox10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        TextBox10.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox10.Style.Color = System.Drawing.Color.Black
        TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox10.Value = ""
        '
        'txtPriCol
        '
        Me.txtPriCol.Name = "txtPriCol"
        Me.txtPriCol.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtPriCol.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtPriCol.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtPriCol.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtPriCol.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtPriCol.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtPriCol.Style.Color = System.Drawing.Color.Navy
        Me.txtPriCol.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtPriCol.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtPriCol.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPriCol.Value = "10º / 6º"
        '
        'txtSegCol
        '
        Me.txtSegCol.Name = "txtSegCol"
        Me.txtSegCol.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtSegCol.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtSegCol.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtSegCol.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtSegCol.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtSegCol.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtSegCol.Style.Color = System.Drawing.Color.Navy
        Me.txtSegCol.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtSegCol.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtSegCol.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtSegCol.Value = "11º / 7º"
        '
        'txtTerCol
        '
        Me.txtTerCol.Name = "txtTerCol"
        Me.txtTerCol.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9999999403953552R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtTerCol.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtTerCol.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTerCol.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtTerCol.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtTerCol.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtTerCol.Style.Color = System.Drawing.Color.Navy
        Me.txtTerCol.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTerCol.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTerCol.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTerCol.Value = "12º / 8º"
        '
        'txtQuaCol
        '
        Me.txtQuaCol.Name = "txtQuaCol"
        Me.txtQuaCol.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9999999403953552R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtQuaCol.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtQuaCol.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtQuaCol.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtQuaCol.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtQuaCol.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtQuaCol.Style.Color = System.Drawing.Color.Navy
        Me.txtQuaCol.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtQuaCol.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtQuaCol.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtQuaCol.Value = "Ex."
        '
        'txtQuiCol
        '
        Me.txtQuiCol.Name = "txtQuiCol"
        Me.txtQuiCol.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9999999403953552R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtQuiCol.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtQuiCol.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtQuiCol.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtQuiCol.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtQuiCol.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtQuiCol.Style.Color = System.Drawing.Color.Navy
        Me.txtQuiCol.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtQuiCol.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtQuiCol.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtQuiCol.Value = "Final"
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(EB107.Formula)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.8000999093055725R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.tbl})
        Me.detail.Name = "detail"
        '
        'tbl
        '
        Me.tbl.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.Avaliacoes"))
        Me.tbl.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(6.000000953674316R)))
        Me.tbl.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9999998807907104R)))
        Me.tbl.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9999998807907104R)))
        Me.tbl.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9999998807907104R)))
        Me.tbl.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9999998807907104R)))
        Me.tbl.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0000001192092896R)))
        Me.tbl.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R)))
        Me.tbl.Body.SetCellContent(0, 0, TextBox5)
        Me.tbl.Body.SetCellContent(0, 1, TextBox2)
        Me.tbl.Body.SetCellContent(0, 2, TextBox4)
        Me.tbl.Body.SetCellContent(0, 3, TextBox6)
        Me.tbl.Body.SetCellContent(0, 4, TextBox8)
        Me.tbl.Body.SetCellContent(0, 5, TextBox10)
        tableGroup.Name = "tableGroup"
        tableGroup.ReportItem = TextBox7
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
        Me.tbl.Items.AddRange(New Telerik.Reporting.ReportItemBase() {TextBox5, TextBox2, TextBox4, TextBox6, TextBox8, TextBox10, TextBox7, Me.txtPriCol, Me.txtSegCol, Me.txtTerCol, Me.txtQuaCol, Me.txtQuiCol})
        Me.tbl.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R))
        Me.tbl.Name = "tbl"
        detailTableGroup1.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup1.Name = "detailTableGroup1"
        Me.tbl.RowGroups.Add(detailTableGroup1)
        Me.tbl.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R))
        '
        'EA107
        '
        Me.DataSource = Me.ObjectDataSource1
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail})
        Me.Name = "RelatorioEB107"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        styleRule2.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule2.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule2})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(11.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

    ''' <summary>
    ''' With these defaults all five columns stay visible; set a heading to Nothing or empty to hide
    ''' that column.
    ''' </summary>
    Public Class Formula
        ''' <summary>
        ''' Each Linha becomes one table row in list order, because the detail row group has a
        ''' Grouping of Nothing.
        ''' </summary>
        Public Property Avaliacoes As List(Of Linha)
        Public Property NomePriCol As String = "10º"
        Public Property NomeSegCol As String = "11º"
        Public Property NomeTerCol As String = "12º"
        Public Property NomeQuaCol As String = "Ex."
        Public Property NomeQuiCol As String = "Final"
    End Class

    ''' <summary>
    ''' Property names must match the body cell bindings, such as Fields.Ano10.
    ''' </summary>
    Public Class Linha
        Public Property Disciplina As String
        Public Property Ano10 As String
        Public Property Ano11 As String
        Public Property Ano12 As String
        Public Property Exame As String
        Public Property Final As String
    End Class

    ''' <summary>
    ''' InitializeComponent must run first, since SetFormula reads tbl and the heading text boxes it
    ''' creates.
    ''' </summary>
    Public Sub New()

        Me.InitializeComponent()

    End Sub

    ''' <summary>
    ''' form must not be Nothing, as its headings are read at once; for example, NomeQuaCol = ""
    ''' hides the Ex. column, and table and report both go from 11 cm to 10 cm.
    ''' </summary>
    Public Sub SetFormula(form As Formula)
        Dim cols As List(Of Utils.Column) = Utils.GetColumns(Me.tbl)

        ' cols(1) to cols(5) follow the order of the body columns, so cols(0), the subject column,
        ' is never hidden; a heading of Nothing or empty hides its column.
        If (form.NomePriCol.NullOrEmpty()) Then
            ' Width is removed before hiding so the table narrows, e.g. 11 cm minus two 1 cm
            ' columns leaves 9 cm.
            Me.tbl.Width -= cols(1).Width
            cols(1).Visible = False
        End If
        ' The other columns follow the same test, each column with its own heading.
        If (form.NomeSegCol.NullOrEmpty()) Then
            Me.tbl.Width -= cols(2).Width
            cols(2).Visible = False
        End If
        If (form.NomeTerCol.NullOrEmpty()) Then
            Me.tbl.Width -= cols(3).Width
            cols(3).Visible = False
        End If
        If (form.NomeQuaCol.NullOrEmpty()) Then
            Me.tbl.Width -= cols(4).Width
            cols(4).Visible = False
        End If
        If (form.NomeQuiCol.NullOrEmpty()) Then
            Me.tbl.Width -= cols(5).Width
            cols(5).Visible = False
        End If

        ' The headings shown come from form, not from the designer text.
        Me.txtPriCol.Value = form.NomePriCol
        Me.txtSegCol.Value = form.NomeSegCol
        Me.txtTerCol.Value = form.NomeTerCol
        Me.txtQuaCol.Value = form.NomeQuaCol
        Me.txtQuiCol.Value = form.NomeQuiCol

        ' Keeps the report as wide as the narrowed table.
        Me.Width = Me.tbl.Width
        ' Replaces ObjectDataSource1; the table then takes its rows from form.Avaliacoes.
        Me.DataSource = form
    End Sub
End Class
End Namespace

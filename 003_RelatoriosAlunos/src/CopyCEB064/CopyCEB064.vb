' Builds a Telerik report table whose columns are added at run time, then binds Formula objects as
' its data. SetToReport needs Table1, which InitializeComponent creates in the constructor. Each
' loop pass adds a body column, a column group with a header box, and a detail cell.
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos.CopyCEB064
Partial Public Class Relatorio

#Region " Construtor "

    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        Utils.SetDadosComuns(Me)
        ' Add any initialization after the InitializeComponent() call.

    End Sub

#End Region

    Private SourceList As New List(Of Formula)
    Private PropertieInfos As New Dictionary(Of String, Reflection.PropertyInfo)
    Private PrimeiroItemCompleto As Boolean

    Public Sub SetToReport(ByVal source As IEnumerable(Of Formula), ByVal num As Integer)



        ' Zero or a negative num adds no columns, and with 3 the names get suffixes 1 to 3.
        For i As Integer = 1 To num Step 1

            Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Inch(2)))

            Dim gro As New Telerik.Reporting.TableGroup()
            Me.Table1.ColumnGroups.Add(gro)

            Dim head As New Telerik.Reporting.TextBox()
            head.Name = "headerTextBox" & i.ToString()
            head.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Inch(2), Unit.Inch(0.5))
            head.Value = "texto"
            gro.ReportItem = head


            Dim detailCell As New Telerik.Reporting.TextBox()
            detailCell.Name = "detailRowTextBox" & i.ToString()
            detailCell.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Inch(2), Unit.Inch(0.5))

            detailCell.Value = "= Fields.TPC"
            ' Count - 1 indexes the column just added, so each cell lands in body row 0 of its own
            ' column.
            Me.Table1.Body.SetCellContent(0, Me.Table1.Body.Columns.Count - 1, detailCell)

        Next
        Me.DataSource = source

    End Sub

End Class

Public Class Formula
    Public Property nome As String
    ''' <summary>
    ''' The New clause gives each Formula its own list from the start, so lCoisas is empty rather
    ''' than Nothing.
    ''' </summary>
    Public Property lCoisas As New List(Of Coisas)

End Class
Public Class Coisas
    Public Property coisa1 As String
    Public Property coisa2 As String
    Public Property coisa3 As String
End Class
End Namespace

' Shrinks report text boxes at render time when their bound text is long. AddTextBox records a
' name fragment with a length threshold and a point decrement, then attaches a data-bound handler
' to matching boxes under each top-level item. That handler reads the same cache by the processed
' box's name, so AddTextBox must run before the report is processed.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports TextBox = Telerik.Reporting.TextBox

Namespace Relatorios.Alunos
Class DecreaseFontSize

    ''' <summary>
    ''' Key is a name fragment; value is (minimum text length, points to subtract).
    ''' </summary>
    Private cache As New Dictionary(Of String, Tuple(Of Integer, Double))
    Private rpt As Report

    Public Sub New(rpt As Report)
        Me.rpt = rpt
    End Sub

    Public Sub AddTextBox(nameContains As String, startLength As Integer, decrementFontSize As Double)
        cache(nameContains) = Tuple.Create(startLength, decrementFontSize)
        For Each item As ReportItemBase In rpt.Items
            StartWatch(item.Items, nameContains)
        Next
    End Sub
    ''' <summary>
    ''' Independent of the cache: a value longer than 7 characters gives 5pt, anything else 7pt.
    ''' </summary>
    Public Sub SetFontSizeByLength(nameField As TextBox)
        If nameField.Value.ToString().Length > 7 Then
            nameField.Style.Font.Size = New Unit(5, UnitType.Point)
        Else
            nameField.Style.Font.Size = New Unit(7, UnitType.Point)
        End If
    End Sub
    Private Sub StartWatch(items As IEnumerable(Of ReportItemBase), nameContains As String)
        For Each item In items
            If item.Items.Count > 0 Then StartWatch(item.Items, nameContains)

            ' Skips boxes whose name also contains another fragment already registered, so a box
            ' matched by two fragments keeps only the earlier one's handler; every item left must
            ' be a TextBox or the cast fails.
            If item.Name.Contains(nameContains) = False OrElse cache.Keys.Any(Function(k) k <> nameContains AndAlso item.Name.Contains(k)) Then
                Continue For
            End If
            Dim txt = CType(item, TextBox)
            AddHandler txt.ItemDataBound, AddressOf Txt_ItemDataBound

        Next
    End Sub

    Private Sub Txt_ItemDataBound(sender As Object, e As EventArgs)
        Dim txt = CType(sender, Processing.TextBox)
        Dim conf As Tuple(Of Integer, Double) = TryGetConf(txt.Name)

        ' Example: conf (12, 2) and a 9pt box whose value has 15 characters ends at 7pt; with no
        ' matching key conf is (0, 0), which passes the test but subtracts nothing.
        If txt.Value IsNot Nothing AndAlso txt.Value.ToString().Length >= conf.Item1 Then
            With txt.Style.Font
                .Size -= Unit.Point(conf.Item2)
            End With
        End If
    End Sub

    Private Function TryGetConf(name As String) As Tuple(Of Integer, Double)
        Dim conf As Tuple(Of Integer, Double) = Tuple.Create(Of Integer, Double)(0, 0.0)
        For Each key As String In cache.Keys.Where(Function(x) name.Contains(x))
            If cache.TryGetValue(key, conf) Then
                Exit For
            End If
        Next
        Return conf
    End Function

End Class
End Namespace

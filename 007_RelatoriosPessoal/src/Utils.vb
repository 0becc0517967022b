' Shared helpers for the personnel reports: they round numbers, put a header image into a Telerik
' report and escape text for HTML display. ConfigureHeaderImage walks the report's item tree
' recursively and acts only on leaf items.
Imports System.Drawing
Imports System.Collections.Generic
Imports Telerik.Reporting
Imports MilaLia.Core.Extensions

Public Class Utils
    ''' <summary>
    ''' The value is parsed with CDbl, formatted to the requested places by FormatNumber, then
    ''' converted back to Double, so "12.3456" becomes 12.35.
    ''' </summary>
    Public Shared Function FormatDbl(source As String, Optional numberOfDecimalPlaces As Integer = 2) As Double
        Return FormatNumber(CDbl(source), numberOfDecimalPlaces)
    End Function

    Public Shared Sub ConfigureHeaderImage(ByVal rpt As Report, ByVal img As Image)
        ConfigureHeaderImage(rpt.Items, img)
    End Sub

    Private Shared Sub ConfigureHeaderImage(items As IEnumerable(Of ReportItemBase), ByVal img As Image)
        For Each item In items
            ConfigureHeaderImage(item, img)
        Next
    End Sub

    ''' <summary>
    ''' Recursion stops at items with no children. A container named pbLogoCentral is searched, not
    ''' filled. A leaf with that name must be a PictureBox or the cast throws.
    ''' </summary>
    Private Shared Sub ConfigureHeaderImage(ByVal item As ReportItemBase, ByVal img As Image)
        If item.Items.Count = 0 Then
            Select Case item.Name
                Case "pbLogoCentral"
                    Dim pb As PictureBox = ToPic(item)
                    pb.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
                    pb.Value = img
            End Select
        Else
            ConfigureHeaderImage(item.Items, img)
        End If
    End Sub

    Private Shared Function ToTxt(item As ReportItemBase) As TextBox
        Return CType(item, TextBox)
    End Function

    Private Shared Function ToPic(item As ReportItemBase) As PictureBox
        Return CType(item, PictureBox)
    End Function


    ''' <summary>
    ''' &amp; is replaced first so the entities added later are not escaped twice. Only CR LF pairs
    ''' become &lt;br /&gt;, and braces are doubled.
    ''' </summary>
    Public Shared Function ToHtml(txt As String) As String

        If txt.NullOrWhiteSpace Then
            Return ""
        End If

        Dim list As New List(Of Tuple(Of String, String))
        list.Add(Tuple.Create("&", "&amp;"))
        list.Add(Tuple.Create("<", "&lt;"))
        list.Add(Tuple.Create(">", "&gt;"))
        list.Add(Tuple.Create(vbNewLine, "<br />"))
        list.Add(Tuple.Create("{", "{{"))
        list.Add(Tuple.Create("}", "}}"))

        For Each t In list
            txt = Replace(txt, t.Item1, t.Item2)
        Next

        Return txt

    End Function

End Class

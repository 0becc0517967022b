' Turns a grade sheet into its no-absences form when absences are not shown: absence boxes are
' blanked and greyed, and the title gets a suffix.
Imports Telerik.Reporting

Namespace Relatorios.Alunos
Public Class PautasSemFaltasHelper
    Public Shared Sub CheckAndSetSemFaltas(mostraFaltas As Boolean, report As Report, txtTitulo As TextBox)
        If mostraFaltas Then
            Return
        End If

        SetSemFaltas(report)
        SetReportTitle(txtTitulo)
    End Sub

    Public Shared Sub SetSemFaltas(report As Report)
        Dim txtBoxes As ReportItemBase() = report.Items.Find(GetType(TextBox), True)
        For Each txtBox As ReportItemBase In txtBoxes
            If (txtBox.Name.StartsWith("txtAbcense")) Then
                txtBox.Style.BackgroundColor = System.Drawing.Color.FromArgb(&HE0, &HE0, &HE0)
                CType(txtBox, TextBox).Value = ""
                ' Clearing the bindings keeps any expression from refilling the blanked value.
                txtBox.Bindings.Clear()
            End If

        Next
    End Sub

    Public Shared Sub SetReportTitle(txt As TextBox)
        ' Appends on each call, so it should run once per title.
        txt.Value = txt.Value.Trim() & " (sem registo de faltas)"
    End Sub

End Class
End Namespace

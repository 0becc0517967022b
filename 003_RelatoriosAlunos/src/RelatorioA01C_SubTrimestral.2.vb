' Binds an A01C.Formula as the report's data source and provides two Shared helpers that turn
' blank values into display text.
Namespace Relatorios.Alunos
Partial Public Class RelatorioA01C_SubTrimestral
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Shared Function GetValue(ByVal source As String) As String

        ' Nothing, empty or whitespace-only text all return "--".
        If String.IsNullOrWhiteSpace(source) Then
            Return "--"
        Else
            Return source
        End If

    End Function

    Public Shared Function GetValue(ByVal source As Integer) As String

        ' Zero gives "" and 7 gives "7"; negatives keep their sign.
        If source = 0 Then
            Return ""
        Else
            Return source.ToString
        End If

    End Function

    Public Sub SetToReport(ByVal item As A01C.Formula)

        Me.DataSource = item

        ' Only turns the footer on, with a break before it; otherwise its existing settings are
        ' left as they are.
        If item.TemMAisde6Disciplinas Then
            Me.groupFooterSection.Visible = True
            Me.groupFooterSection.PageBreak = Telerik.Reporting.PageBreak.Before
        End If

    End Sub

End Class
End Namespace

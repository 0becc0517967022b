' Code-behind of a Telerik report. The constructor builds the designer components first and then
' applies shared settings through SetDadosComuns. After construction, SetToReport takes a Formula,
' wraps its schedule in a SubReport inside pnlHorario, and binds the Formula as DataSource so
' report expressions read its properties. GetValue turns integers into display text with zero
' shown blank.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports Relatorios.Alunos
Imports MilaLia.Core.Schema.EscolaLive

Namespace Relatorios.Alunos.EB216
Partial Public Class RelatorioEB216
    Inherits Telerik.Reporting.Report

    Private WithEvents TextBox42 As Telerik.Reporting.TextBox
    Private WithEvents TextBox44 As Telerik.Reporting.TextBox
    Private WithEvents TextBox46 As Telerik.Reporting.TextBox
    Private WithEvents TextBox48 As Telerik.Reporting.TextBox
    Private WithEvents TextBox50 As Telerik.Reporting.TextBox
    Private WithEvents TextBox52 As Telerik.Reporting.TextBox
    Private WithEvents Table1 As Telerik.Reporting.Table
    Private WithEvents TextBox54 As Telerik.Reporting.TextBox
    Private WithEvents TextBox89 As Telerik.Reporting.TextBox
    Private WithEvents Table2 As Telerik.Reporting.Table
    Private WithEvents TextBox56 As Telerik.Reporting.TextBox
    Private WithEvents TextBox59 As Telerik.Reporting.TextBox
    Private WithEvents TextBox58 As Telerik.Reporting.TextBox
    Private WithEvents TextBox57 As Telerik.Reporting.TextBox
    Private WithEvents TextBox65 As Telerik.Reporting.TextBox

    Public Sub New()
		MyBase.New()

		'This call is required by the Telerik Report Designer.
		Me.InitializeComponent()

		'Add any initialization after the InitializeComponent() call.
		SetDadosComuns(Me)

	End Sub


    ''' <summary>
    ''' Each call adds another SubReport to pnlHorario, so calling it twice on one instance shows
    ''' the schedule twice.
    ''' </summary>
    Public Sub SetToReport(ByVal item As Formula)

        Dim rptSub As SubReport = New SubReport()
        Dim rptHorario = New SubEB216_Horario
        ' The schedule subreport is filled before it is wrapped and added.
        rptHorario.SetToReport(item.Horario)
        SetSubReport(rptSub, rptHorario)
        Me.pnlHorario.Items.Add(rptSub)

        Me.DataSource = item

    End Sub

    ''' <summary>
    ''' For example, 0 returns "" and 7 returns "7".
    ''' </summary>
    Shared Function GetValue(ByVal source As Int32) As String
        If (source = 0) Then
            Return ""
        Else
            Return source.ToString()
        End If
    End Function

End Class
End Namespace

' Sets up a Telerik student report whose layout depends on the report type passed to the
' constructor. The constructor builds the designer controls, turns on the group header and footer
' pair for the chosen type, and fills the legend text. It then applies shared data through
' Utils.SetDadosComuns. SetToReport is called afterwards with a Formula: it flags which level rows
' get highlighted, then binds the Formula as the report's data source.
Imports MilaLia.Core.Extensions
Imports Relatorios.Alunos
Imports MilaLia.Reporting

Namespace Relatorios.Alunos.S003F
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Private WithEvents Table5 As Telerik.Reporting.Table
    Private WithEvents TextBox590 As Telerik.Reporting.TextBox
    Private WithEvents TextBox686 As Telerik.Reporting.TextBox
    Private WithEvents TextBox689 As Telerik.Reporting.TextBox
    Private WithEvents TextBox690 As Telerik.Reporting.TextBox
    Private WithEvents TextBox691 As Telerik.Reporting.TextBox
    Private WithEvents TextBox692 As Telerik.Reporting.TextBox
    Private WithEvents TextBox693 As Telerik.Reporting.TextBox
    Private WithEvents TextBox694 As Telerik.Reporting.TextBox
    Private WithEvents TextBox695 As Telerik.Reporting.TextBox
    Private WithEvents TextBox696 As Telerik.Reporting.TextBox
    Private WithEvents TextBox697 As Telerik.Reporting.TextBox
    Private WithEvents TextBox698 As Telerik.Reporting.TextBox
    Private WithEvents TextBox699 As Telerik.Reporting.TextBox
    Private WithEvents TextBox711 As Telerik.Reporting.TextBox
    Private WithEvents TextBox712 As Telerik.Reporting.TextBox
    Private WithEvents TextBox713 As Telerik.Reporting.TextBox
    Private WithEvents TextBox714 As Telerik.Reporting.TextBox
    Private WithEvents TextBox715 As Telerik.Reporting.TextBox


    Public Sub New(ByVal tipo As TipoRelatorio)

        InitializeComponent()

        ' SemAlineas and ComAlineas change nothing here, so they keep the designer's default group
        ' visibility and legend.
        If tipo = TipoRelatorio.SemAlineas Then


        ElseIf tipo = TipoRelatorio.ComAlineas Then


        ElseIf tipo = TipoRelatorio.Final Then
            grpHeaderFinalSemAlineas.Visible = True
            grpFooterFinalSemAlineas.Visible = True
            ' The legend template gets an empty fill for the variants without alíneas, while the
            ' alínea variants insert the "AL - Alínea;" entry.
            txtLegenda.Value = legendaComCIF.FormatWith("")

        ElseIf tipo = TipoRelatorio.Final_ComAlineas Then
            grpHeaderFinalAlineas.Visible = True
            grpFooterFinalAlineas.Visible = True
            txtLegenda.Value = legendaComCIF.FormatWith("AL - Alínea;")

        ElseIf tipo = TipoRelatorio.Final_ComPAT Then
            grpHeaderFinalPAT.Visible = True
            grpFooterFinalPAT.Visible = True
            txtLegenda.Value = legendaComCIF.FormatWith("")

        ElseIf tipo = TipoRelatorio.Final_ComAlineas_ComPAT Then
            grpHeaderFinalAlineasPAT.Visible = True
            grpFooterFinalAlineasPAT.Visible = True
            txtLegenda.Value = legendaComCIF.FormatWith("AL - Alínea;")

        End If

        ' Runs after InitializeComponent and the type-specific branch, once every control exists
        ' and is configured.
        Utils.SetDadosComuns(Me)
    End Sub

    Public Sub SetToReport(item As Formula)
        ' A null or empty level list skips flagging, but the Formula is still bound below.
        If item.Niveis IsNot Nothing AndAlso item.Niveis.Any Then
            For Each n In item.Niveis
                ' Rows with null or empty Niveis text stay unflagged, and this check keeps
                ' StartsWith from being called on Nothing.
                If String.IsNullOrEmpty(n.Niveis) Then

                ElseIf n.Niveis.StartsWith("Total") Then
                    n.PintaNivel = True
                ElseIf n.Niveis.StartsWith("Percentagem") Then
                    n.PintaNivel = True
                    n.PintaValores = True
                End If

            Next
        End If
        ' Binding comes last so the paint flags are already set when the report reads the rows.
        Me.DataSource = item
    End Sub

End Class
End Namespace

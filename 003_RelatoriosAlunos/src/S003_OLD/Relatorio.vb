' Sets up a Telerik report whose layout depends on a TipoRelatorio value. The constructor shows
' either the plain header/footer pair or the alínea pair, fills the legend, then applies shared
' settings through Utils.SetDadosComuns. SetToReport then marks Formula levels for highlighting by
' the start of their text and binds the Formula as the report's data source.
Imports MilaLia.Core.Extensions
Imports EB031

Namespace Relatorios.Alunos.S003_OLD
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Private WithEvents TextBox576 As Telerik.Reporting.TextBox
    Private WithEvents TextBox577 As Telerik.Reporting.TextBox
    Private WithEvents TextBox578 As Telerik.Reporting.TextBox
    Private WithEvents TextBox579 As Telerik.Reporting.TextBox
    Private WithEvents TextBox580 As Telerik.Reporting.TextBox
    Private WithEvents TextBox581 As Telerik.Reporting.TextBox
    Private WithEvents TextBox582 As Telerik.Reporting.TextBox

    Public Sub New(ByVal tipoRelatorio As TipoRelatorio)
        Me.InitializeComponent()

        ' Any value other than these two skips both branches, leaving group visibility and the
        ' legend untouched.
        If tipoRelatorio = TipoRelatorio.SemAlineas Then
            grpHeaderSemAlineas.Visible = True
            grpFooterSemAlineas.Visible = True
            txtLegenda.Value = legendaSemCIF.FormatWith("")
        ElseIf tipoRelatorio = TipoRelatorio.ComAlineas Then
            grpHeaderAlineas.Visible = True
            grpFooterAlineas.Visible = True
            ' legendaSemCIF is a format template: this case fills its placeholder with "AL -
            ' Alínea;", while the other case uses an empty string.
            txtLegenda.Value = legendaSemCIF.FormatWith("AL - Alínea;")
        End If

        Utils.SetDadosComuns(Me)
    End Sub


    Public Sub SetToReport(ByVal item As Formula)
        ' A null or empty level list only skips the marking; the item is still bound below.
        If item.Niveis IsNot Nothing AndAlso item.Niveis.Any() Then
            For Each Nivel As Formula.Nivel In item.Niveis
                ' Levels with null text are skipped, because StartsWith would throw on Nothing.
                If String.IsNullOrEmpty(Nivel.Niveis) Then
                    Continue For
                End If

                ' For example, "Total geral" sets only PintaNivel, "Percentagem A" sets PintaNivel
                ' and PintaValores, and any other text keeps its existing flags.
                If Nivel.Niveis.StartsWith("Total") Then
                    Nivel.PintaNivel = True
                ElseIf Nivel.Niveis.StartsWith("Percentagem") Then
                    Nivel.PintaNivel = True
                    Nivel.PintaValores = True
                End If
            Next
        End If

        ' This is assigned after the loop, so the report binds the levels with their flags already
        ' set.
        DataSource = item
    End Sub

End Class
End Namespace

' Telerik report filled through SetToReport: the PertencePrimeiroCiclo flag of a Formula item
' shows or hides the same nine text boxes together, and the item then becomes the report's data
' source.
Imports Telerik.Reporting
Imports MilaLia.Reporting
Imports Telerik.Reporting.Drawing
Imports Telerik.Reporting.Processing

Namespace Relatorios.Alunos.EB015
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()
        ' Called after InitializeComponent, so the report's items already exist when Me is passed
        ' on.
        Utils.SetDadosComuns(Me)
    End Sub

    Public Sub SetToReport(ByVal item As Formula)
        ' Both branches set the same nine boxes, so this call always overwrites any visibility
        ' left by an earlier call.
        If item.PertencePrimeiroCiclo Then
            Me.TextBox29.Style.Visible = True
            Me.TextBox26.Style.Visible = True
            Me.TextBox124.Style.Visible = True
            Me.TextBox5.Style.Visible = True
            Me.TextBox31.Style.Visible = True
            Me.TextBox7.Style.Visible = True
            Me.TextBox32.Style.Visible = True
            Me.TextBox4.Style.Visible = True
            Me.TextBox30.Style.Visible = True
        Else
            Me.TextBox29.Style.Visible = False
            Me.TextBox26.Style.Visible = False
            Me.TextBox124.Style.Visible = False
            Me.TextBox5.Style.Visible = False
            Me.TextBox31.Style.Visible = False
            Me.TextBox7.Style.Visible = False
            Me.TextBox32.Style.Visible = False
            Me.TextBox4.Style.Visible = False
            Me.TextBox30.Style.Visible = False
        End If
        Me.DataSource = item
    End Sub
End Class
End Namespace

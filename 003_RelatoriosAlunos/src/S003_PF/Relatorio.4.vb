' Binds a Formula item to this Telerik report after flagging which of its level rows should be
' painted. The constructor builds the designer controls and then passes the report to
' Utils.SetDadosComuns. SetToReport then walks the item's Niveis collection and sets PintaNivel
' and PintaValores from each row's label prefix. It assigns the item as DataSource last, so the
' flags are in place when the report binds.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports EB031

Namespace Relatorios.Alunos.S003_PF
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' WithEvents lets methods in any part of this partial class handle these controls' events with
    ''' Handles clauses.
    ''' </summary>
    Private WithEvents TableNiveis As Telerik.Reporting.Table
    Private WithEvents TextBox700 As Telerik.Reporting.TextBox
    Private WithEvents TextBox701 As Telerik.Reporting.TextBox
    Private WithEvents TextBox702 As Telerik.Reporting.TextBox
    Private WithEvents TextBox703 As Telerik.Reporting.TextBox
    Private WithEvents TextBox704 As Telerik.Reporting.TextBox
    Private WithEvents TextBox705 As Telerik.Reporting.TextBox
    Private WithEvents TextBox706 As Telerik.Reporting.TextBox
    Private WithEvents TextBox707 As Telerik.Reporting.TextBox
    Private WithEvents TextBox708 As Telerik.Reporting.TextBox
    Private WithEvents TextBox709 As Telerik.Reporting.TextBox
    Private WithEvents TextBox710 As Telerik.Reporting.TextBox
    Private WithEvents TextBox717 As Telerik.Reporting.TextBox
    Private WithEvents TextBox718 As Telerik.Reporting.TextBox
    Private WithEvents TextBox719 As Telerik.Reporting.TextBox
    Private WithEvents TextBox720 As Telerik.Reporting.TextBox
    Private WithEvents TextBox721 As Telerik.Reporting.TextBox
    Private WithEvents TextBox722 As Telerik.Reporting.TextBox
    Private WithEvents TextBox723 As Telerik.Reporting.TextBox
    Private WithEvents TextBox724 As Telerik.Reporting.TextBox
    Private WithEvents TextBox725 As Telerik.Reporting.TextBox
    Private WithEvents TextBox726 As Telerik.Reporting.TextBox
    Private WithEvents TextBox727 As Telerik.Reporting.TextBox

    Public Sub New()
        MyBase.New()
        Me.InitializeComponent()
        ' Called after InitializeComponent, so the designer-created controls already exist when
        ' the report is handed over.
        Utils.SetDadosComuns(Me)
    End Sub

    Public Sub SetToReport(item As Formula)
        ' A Nothing or empty collection skips flagging, but the item is still bound below.
        If item.Niveis IsNot Nothing AndAlso item.Niveis.Any Then
            For Each nivel In item.Niveis
                ' StartsWith is case-sensitive here: "Total geral" sets only PintaNivel,
                ' "Percentagem X" sets both flags, and any other row keeps the flags it already
                ' had.
                If (nivel.Niveis.StartsWith("Total")) Then
                    nivel.PintaNivel = True
                Else
                    If (nivel.Niveis.StartsWith("Percentagem")) Then
                        nivel.PintaNivel = True
                        nivel.PintaValores = True
                    End If
                End If
            Next
        End If
        ' Assigned after the loop so binding sees the updated flags.
        Me.DataSource = item
    End Sub

End Class
End Namespace

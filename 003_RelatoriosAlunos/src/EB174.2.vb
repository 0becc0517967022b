' Builds a Telerik report that shows a report ID and a day label, and collects Source records
' grouped by their Docente value. Each group is kept in a stack, so the record added last sits on
' top. The constructor fills the header text, and AddSource fills the grouping dictionary.
Imports MilaLia.Core
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Collections
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos
Partial Public Class EB174
    Inherits Telerik.Reporting.Report

    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Private WithEvents txtEmailEscola As Telerik.Reporting.TextBox
    Private WithEvents txtTelfEscola As Telerik.Reporting.TextBox
    Private WithEvents txtFaxEscola As Telerik.Reporting.TextBox
    Private WithEvents txtIDRelatorio As Telerik.Reporting.TextBox
    Private WithEvents txtMoradaEscola As Telerik.Reporting.TextBox
    Private WithEvents txtEscola As Telerik.Reporting.TextBox
    Private WithEvents txtDia As Telerik.Reporting.TextBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    Private WithEvents TextBox66 As Telerik.Reporting.TextBox
    Private WithEvents TextBox164 As Telerik.Reporting.TextBox

    'Propriedades usadas para o relatório
    Dim dataToWork As New Dictionary(Of String, Stack(Of Source))
    Private Shared cacheToFormulaProps As New Dictionary(Of String, Reflection.PropertyInfo)
    Public Sub New(ByVal dados As Construtor)
        ' This call is required by the designer.
        InitializeComponent()

        Utils.SetDadosComuns(Me)

        Me.txtIDRelatorio.Value = dados.IDRelatorio
        ' The day value fills the {0} placeholder after the "Dia: " prefix.
        Me.txtDia.Value = "Dia: {0}".FormatWith(dados.Dia)
    End Sub
    ''' <summary>
    ''' Passes each item to the single-record overload, so the same skipping and grouping rules
    ''' apply to every record.
    ''' </summary>
    Public Sub AddSource(ByVal items As IEnumerable(Of Source))
        For Each item In items
            AddSource(item)
        Next
    End Sub
    Public Sub AddSource(ByVal item As Source)
        ' Docente is the dictionary key, so records where it is Nothing or empty are dropped.
        If String.IsNullOrEmpty(item.Docente) Then Return
        Dim stack = dataToWork.Try(item.Docente, New Stack(Of Source))
        stack.Push(item)
        ' Writing the stack back under its key keeps a newly created stack in the dictionary.
        dataToWork.Item(item.Docente) = stack
    End Sub
End Class
End Namespace

' Builds a Telerik room-occupancy report. The constructor fills the header boxes from its
' arguments. AddSource stores the rows in MySource. SetToReport hides one of the two weekday
' layouts and binds MySource, so rows added after that call are not bound.
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos.EB183
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Public Sub New(Sala As String, AnoLetivo As String, DataInicio As String, DataFim As String, Optional IDRelatorio As String = "EB183")
        InitializeComponent()

        Utils.SetDadosComuns(Me)
        Me.txtAnoLetivo.Value = AnoLetivo
        Me.txtAnoLetivo2.Value = AnoLetivo
        Me.txtSala.Value = Sala
        Me.txtIDRelatorio.Value = IDRelatorio
        Me.TextBox47.Value = "HORÁRIO DE OCUPAÇÃO DA SALA DE {0} A {1}".FormatWith(DataInicio, DataFim)
    End Sub

    Public Sub AddSource(items As IEnumerable(Of Formula))
        ' ToList copies the sequence, so each call replaces the earlier rows rather than adding to
        ' them.
        Me.MySource = items.ToList
    End Sub

    Public Sub AddSource(source As DataTable)
        ' Converts the table rows to Formula objects, then follows the typed overload.
        Me.AddSource(source.ToTypedList(Of Formula))
    End Sub

    Public Enum TipoRelatorio
        ComSabado = 0
        SemSabado = 1
    End Enum

	''' <summary>
	''' Only the two enum values hide anything, so any other value leaves both layouts visible.
	''' Binding still happens in every case.
	''' </summary>
	Public Sub SetToReport(tp As TipoRelatorio)
        Select Case tp
            Case TipoRelatorio.ComSabado
                Me.PainelSemSabado.Visible = false
                Me.SemSabado.Visible = false
            Case TipoRelatorio.SemSabado
                Me.ComSabado.Visible = False
                Me.PainelComSabado.Visible = False
        End Select
        Me.DataSource = Me.MySource
    End Sub

    ''' <summary>
    ''' Starts empty, so binding before AddSource gives a report with no rows.
    ''' </summary>
    Public Property MySource As New List(Of Formula)

End Class

''' <summary>
''' Each row holds Horas plus three text fields per weekday, Monday through Saturday.
''' </summary>
Public Class Formula
    Property Horas As String
    Property Dia As Date
    Property Semana As Integer
    Property SemanaTexto As String
    Property segundafeira_Disciplina_Cargo As String
    Property segundafeira_Professor As String
    Property segundafeira_Turma As String
    Property tercafeira_Disciplina_Cargo As String
    Property tercafeira_Professor As String
    Property tercafeira_Turma As String
    Property quartafeira_Disciplina_Cargo As String
    Property quartafeira_Professor As String
    Property quartafeira_Turma As String
    Property quintafeira_Disciplina_Cargo As String
    Property quintafeira_Professor As String
    Property quintafeira_Turma As String
    Property sextafeira_Disciplina_Cargo As String
    Property sextafeira_Professor As String
    Property sextafeira_Turma As String
    Property sabado_Disciplina_Cargo As String
    Property sabado_Professor As String
    Property sabado_Turma As String
End Class
End Namespace

' Fills the report header from a Construtor and binds Formula items, passed in directly or
' converted from a DataTable, as the report's data.
Imports Apresentacao
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports System.Collections.Generic
Imports MilaLia.Core.Extensions.Data
Imports System.Data
Imports MilaLia.Core.Extensions
Imports System

Namespace Relatorios.Alunos.EB137
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Public Sub New(ByVal dados As Construtor)
        '
        'Required for telerik Reporting designer support
        '
        InitializeComponent()

        ' Must run after InitializeComponent, which creates the report's controls.
        Utils.SetDadosComuns(Me)

        Me.txtIDRelatorio.Value = dados.IDRelatorio
        ' Joins Periodo, Data and Turma into one text box, one per line.
        Me.txtPeriodoDataTurma.Value = String.Join(vbNewLine, {dados.Periodo, dados.Data, dados.Turma})
    End Sub

    Public Sub AddSource(ByVal items As IEnumerable(Of Formula))
        Me.DataSource = items
    End Sub

    Public Sub AddSource(ByVal source As DataTable)
        ' Converts the table's rows to Formula items, then hands them to the IEnumerable overload.
        Me.AddSource(source.ToTypedList(Of Formula))
    End Sub


End Class
End Namespace

' Builds a Telerik report over a Formula object whose Tempos list holds Formula.TempoHora rows.
' Rows are appended directly or converted from a DataTable, and SetToReport re-binds the report to
' the current object.
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos.EB084
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Public Sub New(ByVal dados As Formula)
        Me.InitializeComponent()
        SetDadosComuns(Me)
        Me.Source = dados
        ' Binding the report to the same object kept in Source means rows added later go into the
        ' bound data.
        Me.DataSource = Me.Source
    End Sub

    Public Sub SetCabecalhoDaTabela(ByVal item As Formula.TempoHora)
        ' Each tuple pairs a property type with the value passed for that type.
        item.FillPropertiesValues(Source.Tempos, _
                                  {Tuple.Create(Of Type, Object)(GetType(Integer), 0), _
                                   Tuple.Create(Of Type, Object)(GetType(Double), 0.0), _
                                   Tuple.Create(Of Type, Object)(GetType(String), "")})
    End Sub

    Public Sub AddRow(ByVal item As Formula.TempoHora)
        ' Wrapping the item in an array routes single appends through AddRows.
        AddRows({item})
    End Sub

    Public Sub AddRows(ByVal items As IEnumerable(Of Formula.TempoHora))
        Source.Tempos.AddRange(items)
    End Sub

    Public Sub AddSource(ByVal source As DataTable)
        AddRows(source.ToTypedList(Of Formula.TempoHora)())
    End Sub

    Public Sub SetToReport()
        Me.DataSource = Source
    End Sub
End Class
End Namespace

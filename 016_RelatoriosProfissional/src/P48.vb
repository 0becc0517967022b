' Builds a report whose header text boxes are filled from a Construtor object in the constructor,
' and whose detail rows come from Formula items set as the data source. Callers create the report
' with header data first, then pass rows through either AddSource overload.
Imports System.Collections
Imports System.Collections.Generic
Imports System.ComponentModel
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Partial Public Class P48

    Public Class Construtor

        Public Property AnoLetivo As String
        Public Property NomeTurma As String
        Public Property TotalFaltasPorTipo As String
        Public Property NomeMod As String
        Public Property AnoInicioFim As String
        Public Property NomeCurso As String

    End Class

    Public Class Formula

        Public Property Nome As String
        Public Property NumProcesso As Integer
        Public Property Data As Date
        Public Property Disciplina As String
        Public Property Modulo As String
        Public Property Faltas As String
        Public Property Tempos As Integer
        Public Property Periodo As String

    End Class

    Public Sub New(dados As Relatorios.Profissional.P48.Construtor)
        ' This call is required by the Telerik Report Designer.
        InitializeComponent()
        Utils.SetDadosComuns(Me)
        txtAnoLetivo.Value = dados.AnoLetivo
        ' The course name and the start-end years share one text box, joined by a spaced hyphen
        ' through the FormatWith placeholders.
        txtNomeCursoAnoInicioFim.Value = "{0} - {1}".FormatWith(dados.NomeCurso, dados.AnoInicioFim)
        txtNomeTurma.Value = dados.NomeTurma
        txtTotalFaltasPorTipo.Value = dados.TotalFaltasPorTipo
        txtNomeMod.Value = dados.NomeMod
    End Sub

    Public Sub AddSource(items As IEnumerable(Of Formula))
        Me.DataSource = items
    End Sub

    ''' <summary>
    ''' The table is converted to Formula items and passed to the enumerable overload, so both
    ''' overloads end by setting the same DataSource.
    ''' </summary>
    Public Sub AddSource(source As DataTable)
        AddSource(source.ToTypedList(Of Formula))
    End Sub

End Class

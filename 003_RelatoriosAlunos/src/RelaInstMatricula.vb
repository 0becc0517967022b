' Binds Formula records to a Telerik report: the constructor runs the designer setup, shared
' settings and the report ID, then callers supply rows through either AddSource overload.
Imports MilaLia.Reporting
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos
Public Partial Class RelaInstMatricula
    Inherits Telerik.Reporting.Report

    Public Sub New(dados As Construtor)
        InitializeComponent()

        Utils.SetDadosComuns(Me)
        ' Must follow InitializeComponent, which creates txtIDRelatorio.
        txtIDRelatorio.Value = dados.IDRelatorio
    End Sub

    Public Sub AddSource(ByVal items As IEnumerable(Of Formula))
        ' Each call replaces any earlier data source.
        DataSource = items
    End Sub

    Public Sub AddSource(ByVal source As System.Data.DataTable)
        ' Converts the table to Formula objects, so both overloads end in this one assignment.
        AddSource(source.ToTypedList(Of Formula))
    End Sub

    Public Class Construtor
        Public Property IDRelatorio As String
    End Class

    Public Class Formula
        Public Property Instrumento As String
        Public Property fk_instrumento As String
        Public Property NumProcesso As Integer
        Public Property Nome As String
        Public Property Grau As String
        Public Property Turma As String
        Public Property Regime As String
        Public Property AnoLetivo As String
    End Class
End Class
End Namespace

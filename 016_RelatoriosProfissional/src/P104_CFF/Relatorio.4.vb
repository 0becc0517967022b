' Builds a Telerik report whose header text comes from a Construtor object passed to the
' constructor, and whose detail rows are Formula items gathered in Source. Rows can be added one
' at a time, as a sequence, or converted from a DataTable, and all three append to the same list.
' SetToReport then assigns that list as the report's DataSource.
Imports Telerik.Reporting
Imports MilaLia.Reporting.Utils
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data


Namespace P104_CFF
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoSoMinEducacao As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoSoMinTrabalho As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoMinTrabalho As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoMinEducacao As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Private WithEvents txtNomeCursoAnoInicioFim As Telerik.Reporting.TextBox
    Private WithEvents pbLogoRodape As Telerik.Reporting.PictureBox
    Private WithEvents txtNomeMod As Telerik.Reporting.TextBox
    Private WithEvents txtEmpresa As Telerik.Reporting.TextBox
    Private WithEvents txtEscolaLicenciada As Telerik.Reporting.TextBox

    Public Sub New(dados As Construtor)
        ' Source starts as an empty list so that AddRow and AddRows can append before any data is
        ' bound.
        Me.Source = New List(Of Formula)
        InitializeComponent()
        SetDadosComuns(Me)
        ' For example, NomeCurso "Curso A" and AnoInicioFim "1-3" produce "Curso A - 1-3".
        txtNomeCursoAnoInicioFim.Value = "{0} - {1}".FormatWith(dados.NomeCurso, dados.AnoInicioFim)

        txtNomeMod.Value = dados.NomeMod

        ' The eleven month captions are copied in order, so Mes1 goes to txtMes1 and so on up to
        ' Mes11.
        txtMes1.Value = dados.Mes1
        txtMes2.Value = dados.Mes2
        txtMes3.Value = dados.Mes3
        txtMes4.Value = dados.Mes4
        txtMes5.Value = dados.Mes5

        txtMes6.Value = dados.Mes6
        txtMes7.Value = dados.Mes7
        txtMes8.Value = dados.Mes8
        txtMes9.Value = dados.Mes9
        txtMes10.Value = dados.Mes10
        txtMes11.Value = dados.Mes11

    End Sub

    Public Sub AddRow(item As Formula)
        Source.Add(item)
    End Sub

    Public Sub AddRows(items As IEnumerable(Of Formula))
        Source.AddRange(items)
    End Sub

    Public Sub AddSource(tabela As DataTable)
        ' Each table row becomes a Formula through ToTypedList, and these rows are appended after
        ' any added earlier.
        AddRows(tabela.ToTypedList(Of Formula))
    End Sub

    Public Sub SetToReport()
        ' Call this once every row has been added.
        DataSource = Source
    End Sub
End Class
End Namespace

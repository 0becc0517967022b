' Builds a Telerik report for a class group: the constructor fills the report ID and year/class
' title, SetCabecalho labels the discipline columns, and SetToReport binds the rows.
Imports Telerik.Reporting
Namespace Relatorios.Alunos.SEC014
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Public Sub New(construtor As Construtor)
        MyBase.New()
        InitializeComponent()
        txtIDRelatorio.Value = construtor.IDRelatorio
        ' Ano and NomeTurma are joined with no separator, so Ano 5 and NomeTurma A show as 5A
        ' after the dash.
        txtAnoNomeTurma.Value = construtor.AnoLetivo & " - " & construtor.Ano & construtor.NomeTurma
        Utils.SetDadosComuns(Me)
    End Sub
    Public Sub SetToReport(ByVal item As List(Of Formula))

        ' The report renders one detail row per Formula item in this list.
        Me.DataSource = item

    End Sub
    Public Sub SetCabecalho(ByVal cabecalho As Cabecalho)

        Me.txtD1.Value = cabecalho.Disc1
        Me.txtD2.Value = cabecalho.Disc2
        Me.txtD3.Value = cabecalho.Disc3
        Me.txtD4.Value = cabecalho.Disc4
        Me.txtD5.Value = cabecalho.Disc5
        Me.txtD6.Value = cabecalho.Disc6
        Me.txtD7.Value = cabecalho.Disc7
        Me.txtD8.Value = cabecalho.Disc8

        ' The same eight discipline names go into a second set of text boxes, so both header
        ' copies match.
        Me.txtD11.Value = cabecalho.Disc1
        Me.txtD22.Value = cabecalho.Disc2
        Me.txtD33.Value = cabecalho.Disc3
        Me.txtD44.Value = cabecalho.Disc4
        Me.txtD55.Value = cabecalho.Disc5
        Me.txtD66.Value = cabecalho.Disc6
        Me.txtD77.Value = cabecalho.Disc7
        Me.txtD88.Value = cabecalho.Disc8

    End Sub
End Class
End Namespace

' Fills a Telerik report's ten column-header text boxes from the levels of a Formula, then binds
' that Formula as the report's data source.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Namespace Relatorios.Alunos.SubEstatistica_semMencoes
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Public Sub New()
        InitializeComponent()
    End Sub
    Public Sub SetToReport(item As Formula)
        ' Later levels overwrite earlier ones, so each header ends with the last non-null value
        ' across Niveis, and a null leaves the previous or designer text. For example, levels
        ' giving Disc1 "A" then "B" leave cab1 showing "B".
        For Each niv In item.Niveis
            If niv.Disc1doCabecalho IsNot Nothing Then cab1.Value = niv.Disc1doCabecalho
            If niv.Disc2doCabecalho IsNot Nothing Then cab2.Value = niv.Disc2doCabecalho
            If niv.Disc3doCabecalho IsNot Nothing Then cab3.Value = niv.Disc3doCabecalho
            If niv.Disc4doCabecalho IsNot Nothing Then cab4.Value = niv.Disc4doCabecalho
            If niv.Disc5doCabecalho IsNot Nothing Then cab5.Value = niv.Disc5doCabecalho
            If niv.Disc6doCabecalho IsNot Nothing Then cab6.Value = niv.Disc6doCabecalho
            If niv.Disc7doCabecalho IsNot Nothing Then cab7.Value = niv.Disc7doCabecalho
            If niv.Disc8doCabecalho IsNot Nothing Then cab8.Value = niv.Disc8doCabecalho
            If niv.Disc9doCabecalho IsNot Nothing Then cab9.Value = niv.Disc9doCabecalho
            If niv.Disc10doCabecalho IsNot Nothing Then cab10.Value = niv.Disc10doCabecalho
        Next
        DataSource = item
    End Sub


End Class
End Namespace

' Subreport of EB209_RTP_PEI_PIT and EB209e (no file held it): the table of people responsible for
' a measure or plan, under its title, one line (name, role) for each, a plain layout.
Namespace Relatorios.Alunos
Public Class SubDL54_Responsaveis
    Inherits Telerik.Reporting.Report

    Public Class Responsavel
        Public Property Nome As String
        Public Property Funcao As String

        Public Sub New(nome As String, funcao As String)
            Me.Nome = nome
            Me.Funcao = funcao
        End Sub
    End Class

    Private ReadOnly txtTitulo As New Telerik.Reporting.TextBox With {.Name = "txtTitulo"}

    Public Sub New()
        Dim cabecalho As New Telerik.Reporting.ReportHeaderSection With {.Name = "reportHeaderSection1"}
        cabecalho.Items.Add(txtTitulo)
        Dim detail As New Telerik.Reporting.DetailSection With {.Name = "detail"}
        detail.Items.Add(New Telerik.Reporting.TextBox With {.Name = "txtNome", .Value = "= Fields.Nome"})
        detail.Items.Add(New Telerik.Reporting.TextBox With {.Name = "txtFuncao", .Value = "= Fields.Funcao"})
        Items.AddRange(New Telerik.Reporting.ReportItemBase() {cabecalho, detail})
    End Sub

    ''' <summary>
    ''' The title heads the table and each responsible person prints one line. comData is taken as
    ''' the callers pass it; the plain layout has no date column.
    ''' </summary>
    Public Sub SetToReport(titulo As String, dados As List(Of Responsavel), comData As Boolean)
        txtTitulo.Value = titulo
        DataSource = dados
    End Sub
End Class
End Namespace

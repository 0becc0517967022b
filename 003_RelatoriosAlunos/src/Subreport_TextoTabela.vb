' Builds a Telerik report from a sequence of user sections, each added by one call to a
' SetToReport method. Each such method builds a child report (text, table with predefined columns,
' or user table), loads its data, and wraps it in a SubReport. That SubReport becomes the header
' of a new group. The orientation chosen in the constructor is kept in a field and read by every
' later call, so the constructor must run first. Sections are appended in call order.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports System.ComponentModel
Imports Relatorios.Alunos
Imports Relatorios.Alunos.EB205_PlanoTurma

Namespace Relatorios.Alunos
Partial Public Class Subreport_TextoTabela
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Set once in the constructor; each child report and SubReport width is derived from it.
    ''' </summary>
    Private landscape As Boolean

    Sub New(ByVal dados As Construtor, ByVal landscape As Boolean)
        ' This call is required by the designer.
        InitializeComponent()

        Me.landscape = landscape
        SetReportOrientation(landscape)

        ' The page footer is filled from the same Construtor that the child reports receive in
        ' later calls.
        Utils.setFooterPlanoTurma(pageFooterSection1, dados)
    End Sub

    Private Sub SetReportOrientation(ByVal landscape As Boolean)
        PageSettings.Landscape = landscape
        ' The report width changes with orientation, and every wrapped SubReport below uses the
        ' same two widths so that each child fills the report's width.
        Me.Width = New Unit(If(landscape, 27.7, 19.0), UnitType.Cm)
    End Sub

    Public Sub SetToReportTexto(ByVal dados As Subreport_TextoUtilizador.Dados, ByVal data As Construtor)
        Dim subTextoUtilizador = New Subreport_TextoUtilizador(Me.landscape, data)
        subTextoUtilizador.SetToReport(dados)

        Dim subreport As New SubReport()
        subreport.Width = New Unit(If(landscape, 27.7, 19.0), UnitType.Cm)
        ' KeepTogether is off here and on the header, so a long text section can break across
        ' pages instead of being pushed whole to the next page.
        subreport.KeepTogether = False

        Utils.SetSubReport(subreport, subTextoUtilizador)

        Dim group As New Group()
        ' FirstDetail keeps the start of the group together rather than the whole group, which
        ' would force a large section onto a fresh page.
        group.GroupKeepTogether = Telerik.Reporting.GroupKeepTogether.FirstDetail
        Dim groupHeader As New GroupHeaderSection()
        groupHeader.Height = Unit.Cm(2.5)
        ' A GUID suffix keeps header names distinct when this method is called more than once on
        ' the same report.
        groupHeader.Name = "groupHeaderSection" + Guid.NewGuid().ToString
        groupHeader.KeepTogether = False

        groupHeader.Items.Add(subreport)
        group.GroupHeader = groupHeader

        ' The header is added to Items as well as being set on the group. Each call adds one more
        ' group, so the order of calls sets the order of sections.
        Me.Items.Add(groupHeader)
        Me.Groups.Add(group)
    End Sub

    ''' <summary>
    ''' Same wrapping as SetToReportTexto, except that the child's data is set through SetSource.
    ''' </summary>
    Public Sub SetToReportTabelaPredefinida(ByVal dados As Subreport_TabelaComColunasPredefinidasUtilizador.Dados, ByVal data As Construtor)
        Dim subTabelaUtilizador As New Subreport_TabelaComColunasPredefinidasUtilizador(Me.landscape, data)
        subTabelaUtilizador.SetSource(dados)

        Dim subreport As New SubReport()
        subreport.Width = New Unit(If(landscape, 27.7, 19.0), UnitType.Cm)
        subreport.KeepTogether = False
        Utils.SetSubReport(subreport, subTabelaUtilizador)

        Dim group As New Group()
        group.GroupKeepTogether = Telerik.Reporting.GroupKeepTogether.FirstDetail
        Dim groupHeader As New GroupHeaderSection()
        groupHeader.Height = Unit.Cm(2.5)
        groupHeader.Name = "groupHeaderSection" + Guid.NewGuid().ToString
        groupHeader.KeepTogether = False
        groupHeader.Items.Add(subreport)
        group.GroupHeader = groupHeader

        Me.Items.Add(groupHeader)
        Me.Groups.Add(group)
    End Sub

    ''' <summary>
    ''' Same steps again for a user-defined table.
    ''' </summary>
    Public Sub SetToReportTabelaUtilizador(ByVal dados As Subreport_TabelaUtilizador.Dados, ByVal data As Construtor)
        Dim subTabelaUtilizador As New Subreport_TabelaUtilizador(Me.landscape, data)
        subTabelaUtilizador.SetSource(dados)

        Dim subreport As New SubReport()
        subreport.Width = New Unit(If(landscape, 27.7, 19.0), UnitType.Cm)
        subreport.KeepTogether = False
        Utils.SetSubReport(subreport, subTabelaUtilizador)

        Dim group As New Group()
        group.GroupKeepTogether = Telerik.Reporting.GroupKeepTogether.FirstDetail
        Dim groupHeader As New GroupHeaderSection()
        groupHeader.Height = Unit.Cm(2.5)
        groupHeader.Name = "groupHeaderSection" + Guid.NewGuid().ToString
        groupHeader.KeepTogether = False
        groupHeader.Items.Add(subreport)
        group.GroupHeader = groupHeader

        Me.Items.Add(groupHeader)
        Me.Groups.Add(group)
    End Sub


End Class
End Namespace

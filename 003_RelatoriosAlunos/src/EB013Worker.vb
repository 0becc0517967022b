Imports MilaLia.Core.Extensions.Data
Imports Telerik.Reporting

Namespace Relatorios.Alunos
''' <summary>
''' Base of the EB059 class records. The report hands over its six layouts, one table, statistics
''' subreport and group header each, in the order (1) up to 10 subjects, (2) more than 10, without
''' shading, (3) up to 10, (4) more than 10, with shading, then (5) more than 20 without and (6)
''' with shading. ImplementaSubReports shows the one layout that fits the rows in Source.
''' </summary>
Public MustInherit Class EB013Worker
    Inherits Telerik.Reporting.Report

    Protected Property Source As New EB013_interface.Formula

    Private tabelas As Table()
    Private subReports As SubReport()
    Private cabecalhos As GroupHeaderSection()
    Private escondeAverbamentos As Boolean
    Protected comSombreado As Boolean
    Private mostraEstatistica As Boolean

    Protected Sub Initialize(table1 As Table, table2 As Table, table3 As Table, table4 As Table, table5 As Table, table6 As Table,
                             subReport1 As SubReport, subReport2 As SubReport, subReport3 As SubReport, subReport4 As SubReport, subReport5 As SubReport, subReport6 As SubReport,
                             escondeAverbamentos As Boolean, comSombreado As Boolean, mostraEstatistica As Boolean, mostraColunaMencoes As Boolean,
                             semSombreadoAte10 As GroupHeaderSection, semSombreadoMais10 As GroupHeaderSection, comSombreadoAte10 As GroupHeaderSection,
                             comSombreadoMais10 As GroupHeaderSection, semSombreadoMais20 As GroupHeaderSection, comSombreadoMais20 As GroupHeaderSection)
        tabelas = {table1, table2, table3, table4, table5, table6}
        subReports = {subReport1, subReport2, subReport3, subReport4, subReport5, subReport6}
        cabecalhos = {semSombreadoAte10, semSombreadoMais10, comSombreadoAte10, comSombreadoMais10, semSombreadoMais20, comSombreadoMais20}
        Me.escondeAverbamentos = escondeAverbamentos
        Me.comSombreado = comSombreado
        Me.mostraEstatistica = mostraEstatistica
    End Sub

    ''' <summary>
    ''' Shows or hides the year and level columns, and the averbamentos column as Initialize set it,
    ''' in every layout.
    ''' </summary>
    Protected Sub FormatoRelatorio(mostraColunaAnoNivel As Boolean)
        For Each tabela In tabelas
            If tabela Is Nothing Then Continue For
            Utils.TrySetColumnVisibility(tabela, "txtano", mostraColunaAnoNivel)
            Utils.TrySetColumnVisibility(tabela, "txtnivel", mostraColunaAnoNivel)
            Utils.TrySetColumnVisibility(tabela, "txtColAverbamentos", Not escondeAverbamentos)
        Next
    End Sub

    ''' <summary>
    ''' Index (0 to 5) of the layout for the rows in Source: more than 20 subjects when a row fills
    ''' Disc21, more than 10 when one fills Disc11, with or without shading.
    ''' </summary>
    Protected Function LayoutEscolhido() As Integer
        If Source.Maisde20Disciplinas Then Return If(comSombreado, 5, 4)
        If Source.Maisde10Disciplinas Then Return If(comSombreado, 3, 1)
        Return If(comSombreado, 2, 0)
    End Function

    ''' <summary>
    ''' Keeps only the chosen layout: its header, its table bound to the rows and its statistics
    ''' subreport when statistics are shown.
    ''' </summary>
    Protected Sub ImplementaSubReports()
        Dim escolhido = LayoutEscolhido()
        For i = 0 To 5
            If cabecalhos(i) IsNot Nothing Then cabecalhos(i).Visible = (i = escolhido)
            If tabelas(i) IsNot Nothing Then
                tabelas(i).Visible = (i = escolhido)
                If i = escolhido Then tabelas(i).DataSource = Source.Notas
            End If
            If subReports(i) IsNot Nothing Then subReports(i).Visible = (i = escolhido) AndAlso mostraEstatistica
        Next
    End Sub

    Public Sub SetCabecalhoDaTabela(item As EB013_interface.Formula.Nota)
        Utils.FillPropertiesValues(item, Source.Notas)
    End Sub

    Public Sub AddRow(item As EB013_interface.Formula.Nota)
        AddRows({item})
    End Sub

    Public Sub AddRows(items As IEnumerable(Of EB013_interface.Formula.Nota))
        Source.Notas.AddRange(items)
    End Sub

    Public Sub AddSource(source As DataTable)
        AddRows(source.ToTypedList(Of EB013_interface.Formula.Nota)())
    End Sub

    Public Sub SetToReport()
        ImplementaSubReports()
        DataSource = Source
    End Sub
End Class
End Namespace

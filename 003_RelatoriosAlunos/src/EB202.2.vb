' Builds the data for a Telerik student report: the constructor packs header and display options
' into an EB031.Formula object held in Source, and the Add methods append grade, percentage and
' level rows to its lists. Rows can come from single items, collections or DataTables, and each
' DataTable is converted to a typed list first. The field valor holds the placeholder for empty
' values and is stamped onto every grade row. Callers construct the report, add rows, then call
' SetToReport to bind Source.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Reporting
Imports System.ComponentModel
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos
Partial Public Class EB202
    Inherits Telerik.Reporting.Report

#Region "Designer Items Declarations"

    Private WithEvents TextBox727 As Telerik.Reporting.TextBox
    Private WithEvents TextBox728 As Telerik.Reporting.TextBox
    Private WithEvents TextBox729 As Telerik.Reporting.TextBox
    Private WithEvents TextBox730 As Telerik.Reporting.TextBox
    Private WithEvents TextBox731 As Telerik.Reporting.TextBox
    Private WithEvents TextBox732 As Telerik.Reporting.TextBox
    Private WithEvents TextBox733 As Telerik.Reporting.TextBox
    Private WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource

#End Region

    Sub New(idrelatorio As [String], anoLetivo As [String], ano As [String], escola As [String], periodo As [String], turma As [String], legenda As [String], tituloSecretario As [String], secretario As [String], dtNome As [String], tituloDocente As [String], nomeOrgaoGestao As [String], orgaoGestao As [String], mostraEstatistica As [Boolean], comSombreado As [Boolean], escondeData As [Boolean], escondeDiretor As [Boolean], escondeDT As [Boolean], escondeSecretario As [Boolean], ByVal valorSeVazio As [String], legendaAlineas As String, legendaObservacoes As String)
        InitializeComponent()
        ' Keep the placeholder here so that SetCabecalhoDaTabela and AddRows can copy it onto each
        ' Nota.
        valor = valorSeVazio
        Utils.SetDadosComuns(Me)

        Source = New EB031.Formula() With {
            .IDRelatorio = idrelatorio,
            .Ano = ano,
            .AnoLetivo = anoLetivo,
            .Escola = escola,
            .Turma = turma,
            .TituloDocente = tituloDocente,
            .TituloSecretario = tituloSecretario,
            .DTNome = dtNome,
            .NomeOrgaoGestao = nomeOrgaoGestao,
            .OrgaoGestao = orgaoGestao,
            .Secretario = secretario,
        .MostraEstatistica = mostraEstatistica,
        .ComSombreado = comSombreado,
        .EscondeData = escondeData,
        .EscondeDiretor = escondeDiretor,
        .EscondeDT = escondeDT,
        .EscondeSecretario = escondeSecretario,
        .Periodo = periodo
        }
        ' Joins up to three labelled parts and drops any empty one; in VB, Nothing compares equal
        ' to "", so a Nothing argument is dropped too. For example, legenda "A", legendaAlineas ""
        ' and legendaObservacoes "B" give "<b>Legenda:</b> " + ToHtml("A") + ". <b>Obs:</b> " +
        ' ToHtml("B"), and the Obs part gets no closing period.
        Source.Legenda = (If(legenda = "", "", "<b>Legenda:</b> " + Utils.ToHtml(legenda) + ". ")) _
                            + (If(legendaAlineas = "", "", "<b>Alineas:</b> " + Utils.ToHtml(legendaAlineas) + ". ")) _
                            + (If(legendaObservacoes = "", "", "<b>Obs:</b> " + Utils.ToHtml(legendaObservacoes)))
    End Sub

    ''' <summary>
    ''' Notas get valor paired with the String type, while Niveis get no such pair.
    ''' </summary>
    Public Sub SetCabecalhoDaTabela(item As EB031.Formula.Nota)
        ' The header item gets valor before it is passed with the Notas and Niveis lists to
        ' FillPropertiesValues.
        item.valor = valor
        Utils.FillPropertiesValues(Of EB031.Formula.Nota, EB031.Formula.Nota)(item, Source.Notas, Tuple.Create(GetType(String), CObj(valor)))
        Utils.FillPropertiesValues(Of EB031.Formula.Nota, EB031.Formula.Nivel)(item, Source.Niveis, Nothing)
    End Sub

    Public Sub AddRow(item As EB031.Formula.Nota)

        ' Wraps the item in a one-element array so that valor is set through the same path as
        ' AddRows.
        Me.AddRows(New EB031.Formula.Nota() {item})
    End Sub

    Public Sub AddRows(items As IEnumerable(Of EB031.Formula.Nota))
        Source.Notas.AddRange(items)
        ' Sets valor on every Nota in the list, including rows that were already added, not just
        ' the new items.
        Source.Notas.ForEach(Sub(n) n.valor = valor)
    End Sub

    Public Sub AddSource(source As DataTable)
        Me.AddRows(source.ToTypedList(Of EB031.Formula.Nota)())
    End Sub

    ''' <summary>
    ''' Percentage rows go straight into their own list and do not get valor.
    ''' </summary>
    Public Sub AddSubRow(item As EB031.Formula.Percentagem)
        Source.Percentagens.Add(item)
    End Sub

    Public Sub AddSubRows(items As IEnumerable(Of EB031.Formula.Percentagem))
        Source.Percentagens.AddRange(items)
    End Sub

    Public Sub AddSubSource(source As DataTable)
        Me.AddSubRows(source.ToTypedList(Of EB031.Formula.Percentagem)())
    End Sub

    ''' <summary>
    ''' Level rows are likewise added without valor.
    ''' </summary>
    Public Sub AddSubNivelRow(item As EB031.Formula.Nivel)
        Source.Niveis.Add(item)
    End Sub

    Public Sub AddSubNivelRows(items As IEnumerable(Of EB031.Formula.Nivel))
        Source.Niveis.AddRange(items)
    End Sub

    Public Sub AddSubNivelSource(source As DataTable)
        Me.AddSubNivelRows(source.ToTypedList(Of EB031.Formula.Nivel)())
    End Sub

    Public Sub SetToReport()
        ' Hands the assembled Source object to the report as its data source.
        DataSource = Source
    End Sub

End Class
End Namespace

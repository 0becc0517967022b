' Builds a Telerik report from a Formula object kept in Source. The constructor packs the header
' values and show/hide flags into Source and composes an HTML legend line. Callers then fill
' Source's three lists (Notas, Percentagens and Niveis) from single objects, sequences or
' DataTables, and finally call SetToReport to bind Source as the report's DataSource. The text in
' valor is copied onto every note as notes are added, and onto the item passed to
' SetCabecalhoDaTabela. The expected order is construct, add rows, then SetToReport.
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos
Partial Public Class EA031
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Report controls declared WithEvents, so methods of this class can handle their events
    ''' through Handles clauses.
    ''' </summary>
    Private WithEvents TextBox567 As Telerik.Reporting.TextBox
    Private WithEvents TextBox568 As Telerik.Reporting.TextBox
    Private WithEvents TextBox569 As Telerik.Reporting.TextBox
    Private WithEvents TextBox570 As Telerik.Reporting.TextBox
    Private WithEvents PageFooterSection1 As Telerik.Reporting.PageFooterSection
    Private WithEvents TextBox7 As Telerik.Reporting.TextBox
    Private WithEvents TextBox6 As Telerik.Reporting.TextBox
    Private WithEvents TextBox5 As Telerik.Reporting.TextBox
    Private WithEvents TextBox4 As Telerik.Reporting.TextBox
    Private WithEvents TextBox9 As Telerik.Reporting.TextBox
    Private WithEvents TextBox1 As Telerik.Reporting.TextBox
    Private WithEvents TextBox3 As Telerik.Reporting.TextBox
    Private WithEvents TextBox233 As Telerik.Reporting.TextBox
    Private WithEvents TextBox14 As Telerik.Reporting.TextBox
    Private WithEvents TextBox317 As Telerik.Reporting.TextBox
    Private WithEvents TextBox318 As Telerik.Reporting.TextBox
    Private WithEvents TextBox11 As Telerik.Reporting.TextBox
    Private WithEvents TextBox319 As Telerik.Reporting.TextBox
    Private WithEvents TextBox321 As Telerik.Reporting.TextBox
    Private WithEvents TextBox322 As Telerik.Reporting.TextBox
    Private WithEvents TextBox323 As Telerik.Reporting.TextBox
    Private WithEvents TextBox325 As Telerik.Reporting.TextBox
    Private WithEvents TextBox326 As Telerik.Reporting.TextBox
    Private WithEvents TextBox327 As Telerik.Reporting.TextBox
    Private WithEvents TextBox329 As Telerik.Reporting.TextBox
    Private WithEvents TextBox330 As Telerik.Reporting.TextBox
    Private WithEvents TextBox331 As Telerik.Reporting.TextBox
    Private WithEvents TextBox333 As Telerik.Reporting.TextBox
    Private WithEvents TextBox334 As Telerik.Reporting.TextBox
    Private WithEvents TextBox335 As Telerik.Reporting.TextBox
    Private WithEvents TextBox337 As Telerik.Reporting.TextBox
    Private WithEvents TextBox338 As Telerik.Reporting.TextBox
    Private WithEvents TextBox339 As Telerik.Reporting.TextBox
    Private WithEvents TextBox341 As Telerik.Reporting.TextBox
    Private WithEvents TextBox342 As Telerik.Reporting.TextBox
    Private WithEvents TextBox343 As Telerik.Reporting.TextBox
    Private WithEvents TextBox345 As Telerik.Reporting.TextBox
    Private WithEvents TextBox346 As Telerik.Reporting.TextBox
    Private WithEvents TextBox347 As Telerik.Reporting.TextBox
    Private WithEvents TextBox17 As Telerik.Reporting.TextBox
    Private WithEvents TextBox23 As Telerik.Reporting.TextBox
    Private WithEvents TextBox31 As Telerik.Reporting.TextBox
    Private WithEvents TextBox22 As Telerik.Reporting.TextBox
    Private WithEvents TextBox26 As Telerik.Reporting.TextBox
    Private WithEvents TextBox41 As Telerik.Reporting.TextBox
    Private WithEvents TextBox46 As Telerik.Reporting.TextBox

    Sub New(idrelatorio As String, anoLetivo As String, ano As String, escola As String, periodo As String, _
            turma As String, legenda As String, tituloSecretario As String, secretario As String, _
            dtNome As String, tituloDocente As String, nomeOrgaoGestao As String, orgaoGestao As String, _
            mostraEstatistica As Boolean, comSombreado As Boolean, escondeData As Boolean, _
            escondeDiretor As Boolean, escondeDT As Boolean, escondeSecretario As Boolean, valorSeVazio As String, _
            legendaAlineas As String, legendaObservacoes As String, LegendaDisciplinas As String)

        InitializeComponent()

        ' valor holds the text used for empty values. It must be set before any rows arrive,
        ' because AddRows and SetCabecalhoDaTabela copy it onto each note.
        Me.valor = valorSeVazio

        Utils.SetDadosComuns(Me)


        ' The legend parameters and valorSeVazio are not part of this initializer. Legenda is
        ' composed just below from the four legend parameters.
        Me.Source = New Formula With { _
                                    .IDRelatorio = idrelatorio, _
                                     .Ano = ano, _
                                      .AnoLetivo = anoLetivo, _
                                       .Escola = escola, _
                                        .Turma = turma, _
                                         .TituloDocente = tituloDocente, _
                                          .TituloSecretario = tituloSecretario, _
                                          .DTNome = dtNome, _
                                          .NomeOrgaoGestao = nomeOrgaoGestao, _
                                          .OrgaoGestao = orgaoGestao, _
                                          .Secretario = secretario, _
                                          .MostraEstatistica = mostraEstatistica, _
                                          .ComSombreado = comSombreado, _
                                          .EscondeData = escondeData, _
                                          .EscondeDiretor = escondeDiretor, _
                                          .EscondeDT = escondeDT, _
                                          .EscondeSecretario = escondeSecretario, _
                                          .Periodo = periodo _
                                          }


        ' Each non-empty legend part gets a bold label, and its text goes through Utils.ToHtml.
        ' VB's = treats Nothing as equal to "", so a Nothing part is skipped like an empty one.
        ' For example, legenda "X", legendaAlineas "" and legendaObservacoes "Y" give
        ' "<b>Legenda:</b> " & ToHtml("X") & ". " followed by "<b>Obs:</b> " & ToHtml("Y").
        Me.Source.Legenda = If(legenda = "", "", "<b>Legenda:</b> " & Utils.ToHtml(legenda) & ". ") & _
                            If(legendaAlineas = "", "", "<b>Alineas:</b> " & Utils.ToHtml(legendaAlineas) & ". ") & _
                            If(legendaObservacoes = "", "", "<b>Obs:</b> " & Utils.ToHtml(legendaObservacoes)) & _
                            If(LegendaDisciplinas = "", "", "<b>Disciplinas:</b> " & Utils.ToHtml(LegendaDisciplinas))

    End Sub


    ''' <summary>
    ''' Prepares a header item for the table. It receives the empty-value text directly, then goes
    ''' to Utils.FillPropertiesValues twice. The first call passes the current Notas list with a
    ''' pairing of the String type and valor; the second passes the Niveis list with Nothing.
    ''' </summary>
    Public Sub SetCabecalhoDaTabela(item As Formula.Nota)
        item.valor = Me.valor
        Utils.FillPropertiesValues(item, Me.Source.Notas, Tuple.Create(Of Type, Object)(GetType(String), Me.valor))
        Utils.FillPropertiesValues(item, Me.Source.Niveis, Nothing)
    End Sub

    Public Sub AddRow(item As Formula.Nota)
        ' Wraps the single note in an array so it follows the same path as a batch, including the
        ' valor stamping.
        AddRows({item})
    End Sub

    Public Sub AddRows(items As IEnumerable(Of Formula.Nota))
        Me.Source.Notas.AddRange(items)
        ' The loop runs over the whole list, not just the new items. Notes added earlier are
        ' therefore stamped again with the current valor. For example, adding 2 notes and then 3
        ' leaves 5 notes, all set. An empty batch still re-stamps the existing notes.
        Me.Source.Notas.ForEach(Sub(n) n.valor = Me.valor)
    End Sub

    ''' <summary>
    ''' ToTypedList is a DataTable extension from the imported MilaLia.Core.Extensions.Data
    ''' namespace. Its rows are added after any rows already present.
    ''' </summary>
    Public Sub AddSource(tabela As DataTable)
        ' Routed through AddRows so that rows loaded from the table get valor just like rows added
        ' directly.
        AddRows(tabela.ToTypedList(Of Formula.Nota))
    End Sub

    Public Sub AddSubRow(item As Formula.Percentagem)
        ' Percentage rows are appended as they are, with no valor stamping, unlike notes.
        Me.Source.Percentagens.Add(item)
    End Sub

    Public Sub AddSubRows(items As IEnumerable(Of Formula.Percentagem))
        Me.Source.Percentagens.AddRange(items)
    End Sub

    Public Sub AddSubSource(tabela As DataTable)
        ' The converted rows are appended after any percentages already held.
        AddSubRows(tabela.ToTypedList(Of Formula.Percentagem))
    End Sub

    Public Sub AddSubNivelRow(item As Formula.Nivel)
        ' Level rows are also appended unchanged. SetCabecalhoDaTabela passes whatever this list
        ' holds at the time it is called.
        Me.Source.Niveis.Add(item)
    End Sub

    Public Sub AddSubNivelRows(items As IEnumerable(Of Formula.Nivel))
        Me.Source.Niveis.AddRange(items)
    End Sub

    Public Sub AddSubNivelSource(tabela As DataTable)
        ' The converted rows are appended after any levels already held.
        AddSubNivelRows(tabela.ToTypedList(Of Formula.Nivel))
    End Sub

    Public Sub SetToReport()
        ' Binds the Source object itself, so the lists filled by the Add methods are what the
        ' report reads. The other report parts are ready only after the constructor has run.
        Me.DataSource = Me.Source
    End Sub
End Class
End Namespace

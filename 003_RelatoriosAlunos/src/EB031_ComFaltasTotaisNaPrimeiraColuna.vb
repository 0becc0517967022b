' Builds the EB031 Telerik report around a Formula instance kept in Source. The constructor runs
' the designer setup, stores the fallback text in valor, applies the common settings, fills Source
' with the header values, composes the HTML legend, and lets PautasSemFaltasHelper adjust the
' title for reports without absences. Callers then fill the three lists through the Add methods:
' Nota rows (which also receive valor), Percentagem sub-rows and Nivel rows. SetToReport registers
' text boxes with DecreaseFontSize, binds Source as the report's DataSource and fixes the footer
' height.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Reporting
Imports MilaLia.Core.Extensions.Data


Namespace Relatorios.Alunos
Partial Public Class EB031_ComFaltasTotaisNaPrimeiraColuna
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Designer-created controls; WithEvents lets Handles clauses attach to their events.
    ''' </summary>
    Private WithEvents TextBox534 As Telerik.Reporting.TextBox
    Private WithEvents TextBox535 As Telerik.Reporting.TextBox
    Private WithEvents TextBox536 As Telerik.Reporting.TextBox
    Private WithEvents TextBox537 As Telerik.Reporting.TextBox
    Private WithEvents TextBox538 As Telerik.Reporting.TextBox
    Private WithEvents TextBox539 As Telerik.Reporting.TextBox
    Private WithEvents TextBox540 As Telerik.Reporting.TextBox
    Private WithEvents TextBox541 As Telerik.Reporting.TextBox
    Private WithEvents TextBox542 As Telerik.Reporting.TextBox
    Private WithEvents TextBox543 As Telerik.Reporting.TextBox
    Private WithEvents TextBox544 As Telerik.Reporting.TextBox
    Private WithEvents TextBox545 As Telerik.Reporting.TextBox
    Private WithEvents TextBox546 As Telerik.Reporting.TextBox
    Private WithEvents TextBox547 As Telerik.Reporting.TextBox
    Private WithEvents TextBox548 As Telerik.Reporting.TextBox
    Private WithEvents TextBox549 As Telerik.Reporting.TextBox
    Private WithEvents TextBox550 As Telerik.Reporting.TextBox
    Private WithEvents TextBox551 As Telerik.Reporting.TextBox
    Private WithEvents TextBox552 As Telerik.Reporting.TextBox
    Private WithEvents TextBox553 As Telerik.Reporting.TextBox
    Private WithEvents TextBox554 As Telerik.Reporting.TextBox
    Private WithEvents TextBox555 As Telerik.Reporting.TextBox
    Private WithEvents TextBox556 As Telerik.Reporting.TextBox
    Private WithEvents TextBox557 As Telerik.Reporting.TextBox
    Private WithEvents TextBox558 As Telerik.Reporting.TextBox
    Private WithEvents TextBox559 As Telerik.Reporting.TextBox
    Private WithEvents TextBox560 As Telerik.Reporting.TextBox
    Private WithEvents TextBox561 As Telerik.Reporting.TextBox
    Private WithEvents TextBox562 As Telerik.Reporting.TextBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    ''' <summary>
    ''' Title box that the constructor passes to PautasSemFaltasHelper together with the comFaltas
    ''' flag.
    ''' </summary>
    Private WithEvents txtTituloReport As Telerik.Reporting.TextBox
    Private WithEvents TextBox564 As Telerik.Reporting.TextBox
    Private WithEvents TextBox565 As Telerik.Reporting.TextBox
    Private WithEvents TextBox566 As Telerik.Reporting.TextBox
    Private WithEvents TextBox567 As Telerik.Reporting.TextBox
    Private WithEvents TextBox568 As Telerik.Reporting.TextBox
    Private WithEvents TextBox570 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Every argument except valorSeVazio, the three legend strings and comFaltas is copied
    ''' directly into a new Formula. The legend strings are merged into Formula.Legenda, and
    ''' comFaltas is handed to PautasSemFaltasHelper.
    ''' </summary>
    Public Sub New(ByVal idrelatorio As String,
                   ByVal anoLetivo As String,
                   ByVal ano As String,
                   ByVal escola As String,
                   ByVal periodo As String,
                   ByVal turma As String,
                   ByVal legenda As String,
                   ByVal tituloSecretario As String,
                   ByVal secretario As String,
                   ByVal dtNome As String,
                   ByVal tituloDocente As String,
                   ByVal nomeOrgaoGestao As String,
                   ByVal orgaoGestao As String,
                   ByVal mostraEstatistica As Boolean,
                   ByVal comSombreado As Boolean,
                   ByVal escondeData As Boolean,
                   ByVal escondeDiretor As Boolean,
                   ByVal escondeDT As Boolean,
                   ByVal escondeSecretario As Boolean,
                   ByVal valorSeVazio As String,
                   ByVal legendaAlineas As String,
                   ByVal legendaObservacoes As String,
                   ByVal comFaltas As Boolean)

        ' This call is required by the designer.
        InitializeComponent()
        ' valor is later copied onto each Nota row and passed to Utils.FillPropertiesValues, so it
        ' is set before any row can be added.
        valor = valorSeVazio
        ' Runs after InitializeComponent, so the designer controls already exist when the shared
        ' setup receives this report.
        Call SetDadosComuns(Me)
        ' Add any initialization after the InitializeComponent() call.
        Me.Source = New Formula() With {.IDRelatorio = idrelatorio,
                                        .Ano = ano,
                                        .AnoLetivo = anoLetivo,
                                        .Periodo = periodo,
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
                                        .EscondeDiretor = escondeDiretor,
                                        .EscondeData = escondeData,
                                        .EscondeDT = escondeDT,
                                        .EscondeSecretario = escondeSecretario}

        ' Each part is added only when its argument is non-empty. In VB, = "" is also True for
        ' Nothing. Example: legenda "X", legendaAlineas "" and legendaObservacoes "Y" give
        ' "<b>Legenda:</b> " & ToHtml("X") & ". <b>Obs:</b> " & ToHtml("Y"). The Obs part has no
        ' trailing period.
        Source.Legenda = "" _
            & If(legenda = "", "", "<b>Legenda:</b> " & ToHtml(legenda) & ". ") _
            & If(legendaAlineas = "", "", "<b>Alineas:</b> " & ToHtml(legendaAlineas) & ". ") _
            & If(legendaObservacoes = "", "", "<b>Obs:</b> " & ToHtml(legendaObservacoes))

        'Pautas sem faltas
        Call PautasSemFaltasHelper.CheckAndSetSemFaltas(comFaltas, Me, txtTituloReport)

    End Sub

    ''' <summary>
    ''' The header item gets valor but is not added to Notas. It is passed to
    ''' Utils.FillPropertiesValues twice: first with the Notas list and a (String, valor) pair, then
    ''' with the Niveis list and Nothing.
    ''' </summary>
    Public Sub SetCabecalhoDaTabela(ByVal item As Formula.Nota)
        item.valor = valor
        Utils.FillPropertiesValues(item, Source.Notas, {Tuple.Create(Of Type, Object)(GetType(String), valor)})
        Utils.FillPropertiesValues(item, Source.Niveis, Nothing)
    End Sub
    ''' <summary>
    ''' The single-row path appends first and then stamps the row with valor, matching what AddRows
    ''' does for batches.
    ''' </summary>
    Public Sub AddRow(ByVal item As Formula.Nota)
        Source.Notas.Add(item)
        item.valor = valor
    End Sub

    Public Sub AddRows(ByVal items As IEnumerable(Of Formula.Nota))
        Source.Notas.AddRange(items)
        ' Stamps every row in Notas, not only the new ones. Earlier rows get the same valor again
        ' because the field is only set in the constructor here.
        Source.Notas.ForEach(Sub(n) n.valor = valor)
    End Sub

    Public Sub AddSource(ByVal source As DataTable)
        ' Converts the table with the ToTypedList extension and routes it through AddRows, so rows
        ' from a DataTable also get valor.
        AddRows(source.ToTypedList(Of Formula.Nota)())
    End Sub

    'Subtabela 
    Public Sub AddSubRow(ByVal item As Formula.Percentagem)
        ' Percentagem sub-rows are stored as given and are never stamped with valor.
        Source.Percentagens.Add(item)
    End Sub

    Public Sub AddSubRows(ByVal items As IEnumerable(Of Formula.Percentagem))
        Source.Percentagens.AddRange(items)
    End Sub

    Public Sub AddSubSource(ByVal source As DataTable)
        AddSubRows(source.ToTypedList(Of Formula.Percentagem)())
    End Sub

    'Niveis
    Public Sub AddSubNivelRow(ByVal item As Formula.Nivel)
        ' Nivel rows are stored as given. Apart from the header fill in SetCabecalhoDaTabela,
        ' nothing here changes them.
        Source.Niveis.Add(item)
    End Sub

    Public Sub AddSubNivelRows(ByVal items As IEnumerable(Of Formula.Nivel))
        Source.Niveis.AddRange(items)
    End Sub

    Public Sub AddSubNivelSource(ByVal source As DataTable)
        AddSubNivelRows(source.ToTypedList(Of Formula.Nivel)())
    End Sub

    Public Sub SetToReport()
        ' Registers text boxes with DecreaseFontSize by name: two are referenced through designer
        ' fields and three by string literals. Each call also passes an integer and a Double.
        With New DecreaseFontSize(Me)
            .AddTextBox("txtAbcenses", 3, 1.0R)
            .AddTextBox(TextBox38.Name, 15, 2.0R)
            .AddTextBox(TextBox122.Name, 15, 2.0R)
            .AddTextBox("txtNV", 3, 1.0R)
            .AddTextBox("txtProcesso", 8, 2.0R)
        End With
        ' Assigns the same Source object that the Add methods have been filling.
        Me.DataSource = Me.Source
        SetHeightFooter()
    End Sub
    Private Sub SetHeightFooter()
        ' Fixed 1.74 cm footer height, set each time SetToReport runs.
        pageFooterSection1.Height = New Unit(1.74, UnitType.Cm)
    End Sub
End Class
End Namespace

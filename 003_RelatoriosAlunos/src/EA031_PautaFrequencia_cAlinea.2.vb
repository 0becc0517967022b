' Builds a Telerik report from caller-supplied values and rows. The constructor stores a
' placeholder text and a shading flag, packs the header and signature options into a Formula
' object held in Source, and builds an HTML legend. For co-financed courses it also puts the
' school's social-fund image in one of three logo slots. Rows of notes, percentages and levels are
' appended from objects or DataTables. SetCabecalhoDaTabela fills the header item and applies
' shading to the notes. SetToReport should come last, because it registers font shrinking and
' binds Source as the DataSource.
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos
Partial Public Class EA031_PautaFrequencia_cAlinea
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' These boxes are declared WithEvents, so handlers in the class can attach to them through
    ''' Handles clauses.
    ''' </summary>
    Private WithEvents TextBox150 As Telerik.Reporting.TextBox
    Private WithEvents TextBox124 As Telerik.Reporting.TextBox
    Private WithEvents TextBox128 As Telerik.Reporting.TextBox
    Private WithEvents TextBox132 As Telerik.Reporting.TextBox
    Private WithEvents TextBox136 As Telerik.Reporting.TextBox
    Private WithEvents TextBox140 As Telerik.Reporting.TextBox
    Private WithEvents TextBox144 As Telerik.Reporting.TextBox
    Private WithEvents TextBox63 As Telerik.Reporting.TextBox
    Private WithEvents TextBox12 As Telerik.Reporting.TextBox
    Private WithEvents TextBox16 As Telerik.Reporting.TextBox
    Private WithEvents TextBox20 As Telerik.Reporting.TextBox
    Private WithEvents TextBox24 As Telerik.Reporting.TextBox
    Private WithEvents TextBox30 As Telerik.Reporting.TextBox
    Private WithEvents TextBox49 As Telerik.Reporting.TextBox
    Private WithEvents TextBox51 As Telerik.Reporting.TextBox
    Private WithEvents TextBox69 As Telerik.Reporting.TextBox
    Private WithEvents TextBox67 As Telerik.Reporting.TextBox
    Private WithEvents TextBox80 As Telerik.Reporting.TextBox
    Private WithEvents TextBox77 As Telerik.Reporting.TextBox
    Private WithEvents TextBox75 As Telerik.Reporting.TextBox
    Private WithEvents TextBox28 As Telerik.Reporting.TextBox
    Private WithEvents TextBox68 As Telerik.Reporting.TextBox

#Region "Construtores"

    Public Sub New(ByVal idrelatorio As String, ByVal anoLetivo As String, ByVal ano As String, _
    ByVal escola As String, ByVal periodo As String, ByVal turma As String, _
    ByVal legenda As String, ByVal tituloSecretario As String, ByVal secretario As String, _
    ByVal dtNome As String, ByVal tituloDocente As String, ByVal nomeOrgaoGestao As String, _
    ByVal orgaoGestao As String, ByVal mostraEstatistica As Boolean, _
    ByVal comFaltasTotais As Boolean, _
    ByVal escondeData As Boolean, ByVal escondeDiretor As Boolean, _
    ByVal escondeDT As Boolean, ByVal escondeSecretario As Boolean, _
    ByVal valorSeVazio As String, ByVal comSombreado As Boolean,
    ByVal legendaAlineas As String, ByVal legendaObservacoes As String, _
    ByVal CursoEcoFinanciado As Boolean)

        InitializeComponent()

        ' The placeholder stored here is copied into every note and percentage added later, and is
        ' passed to the header fill as the value for String properties.
        valor = valorSeVazio
        Me.comSombreado = comSombreado

        ' This call runs before the logo block below, which reads DadosComuns.Escola.
        Utils.SetDadosComuns(Me)

        Source = New Formula() With {
            .IDRelatorio = idrelatorio,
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
            .ComFaltasTotais = comFaltasTotais,
            .EscondeData = escondeData,
            .EscondeDiretor = escondeDiretor,
            .EscondeDT = escondeDT,
            .EscondeSecretario = escondeSecretario
        }

        ' Each non-empty part gets a bold label and is HTML-converted. For example, legenda "A",
        ' legendaAlineas "" and legendaObservacoes "X" give "<b>Legenda:</b> " & ToHtml("A") & ".
        ' <b>Obs:</b> " & ToHtml("X"). If all three are empty, the legend is "".
        Source.Legenda =
            If(legenda = "", "", "<b>Legenda:</b> " & Utils.ToHtml(legenda) & ". ") &
            If(legendaAlineas = "", "", "<b>Alineas:</b> " & Utils.ToHtml(legendaAlineas) & ". ") &
            If(legendaObservacoes = "", "", "<b>Obs:</b> " & Utils.ToHtml(legendaObservacoes))

        ' Only one slot receives the image, chosen by the school's position setting. A position
        ' outside the three cases leaves every slot as it was.
        If CursoEcoFinanciado Then
            Select Case DadosComuns.Escola.PosicaoLogotipoFundoSocialEuropeu
                Case Enums.Posicao.Esquerda
                    pbLogoEsquerda.Value = DadosComuns.Escola.ImagemFundoSocialEuropeu
                Case Enums.Posicao.Centro
                    pbLogoCentral.Value = DadosComuns.Escola.ImagemFundoSocialEuropeu
                Case Enums.Posicao.Direita
                    pbLogoDireita.Value = DadosComuns.Escola.ImagemFundoSocialEuropeu
            End Select
        End If

    End Sub

#End Region

#Region "Métodos"

    ''' <summary>
    ''' The parameter item is filled first and then reused as the loop variable, so the loop touches
    ''' only the notes in Source.Notas.
    ''' </summary>
    Public Sub SetCabecalhoDaTabela(ByVal item As Formula.Nota)
        item.valor = valor
        ' The item is passed together with the notes list and a (String, placeholder) pair. For
        ' levels, Nothing is passed instead of a pair.
        Utils.FillPropertiesValues(item, Source.Notas, _
                             Tuple.Create(Of Type, Object)(GetType(String), valor))
        Utils.FillPropertiesValues(item, Source.Niveis, Nothing)
        ' This loop runs over every note present at call time, so notes added after this call do
        ' not get the shading flag.
        For Each item In Source.Notas
            item.Sombreado = comSombreado
        Next
    End Sub

    Public Sub AddRow(ByVal item As Formula.Nota)
        Me.Source.Notas.Add(item)
        item.valor = valor
    End Sub

    Public Sub AddRows(ByVal items As IEnumerable(Of Formula.Nota))
        Me.Source.Notas.AddRange(items)
        ' The placeholder is reassigned on every note in the list, not only on the newly added
        ' ones.
        Me.Source.Notas.ForEach(Sub(n) n.valor = valor)
    End Sub

    Public Sub AddSource(ByVal source As DataTable)
        ' The DataTable is converted to typed Nota objects and goes through AddRows, so each row
        ' also receives the placeholder.
        Me.AddRows(source.ToTypedList(Of Formula.Nota)())
    End Sub


    Public Sub AddSubRow(ByVal item As Formula.Percentagem)
        Me.Source.Percentagens.Add(item)
        item.valor = valor
    End Sub

    Public Sub AddSubRows(ByVal items As IEnumerable(Of Formula.Percentagem))
        Me.Source.Percentagens.AddRange(items)
        ' The same pattern applies here: every percentage in the list gets the placeholder again.
        Me.Source.Percentagens.ForEach(Sub(p) p.valor = valor)
    End Sub

    Public Sub AddSubSource(ByVal source As DataTable)
        Me.AddSubRows(source.ToTypedList(Of Formula.Percentagem)())
    End Sub

    ''' <summary>
    ''' Levels, unlike notes and percentages, receive no placeholder.
    ''' </summary>
    Public Sub AddSubNivelRow(ByVal item As Formula.Nivel)
        Me.Source.Niveis.Add(item)
    End Sub

    Public Sub AddSubNivelRows(ByVal items As IEnumerable(Of Formula.Nivel))
        Me.Source.Niveis.AddRange(items)
    End Sub

    Public Sub AddSubNivelSource(ByVal source As DataTable)
        Me.AddSubNivelRows(source.ToTypedList(Of Formula.Nivel)())
    End Sub

    Public Sub SetToReport()

        ' Text-box rules are registered by name: one is a literal name, and two are taken from the
        ' control fields.
        Dim decreaseFontSize = New DecreaseFontSize(Me)
        decreaseFontSize.AddTextBox("txtAbcenses", 3, 1.0)
        decreaseFontSize.AddTextBox(Me.TextBox252.Name, 15, 2.0)
        decreaseFontSize.AddTextBox(Me.TextBox122.Name, 15, 2.0)

        ' Binding happens last, after the shrink rules and all rows are in place.
        Me.DataSource = Me.Source

    End Sub


#End Region

End Class
End Namespace

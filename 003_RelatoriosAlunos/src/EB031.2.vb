' Builds a Telerik report from a Formula object that holds header fields, a list of Nota rows,
' Percentagem rows and Nivel rows. The constructor fills the header, joins up to three legend
' texts into one HTML string and stores the empty-cell value in valor. Callers then append rows
' through the Add methods, which accept single items, sequences or DataTables. SetToReport comes
' last: it sets up font shrinking for chosen text boxes, binds Source as the DataSource and fixes
' the footer height.
Imports MilaLia.Core.Extensions.Data
Imports Telerik.Reporting.Drawing
Namespace Relatorios.Alunos
Partial Public Class EB031
    Inherits Telerik.Reporting.Report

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
    Private WithEvents TextBox563 As Telerik.Reporting.TextBox
    Private WithEvents TextBox564 As Telerik.Reporting.TextBox
    Private WithEvents TextBox565 As Telerik.Reporting.TextBox
    Private WithEvents TextBox566 As Telerik.Reporting.TextBox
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
    Private WithEvents txtTituloReport As Telerik.Reporting.TextBox
    Private WithEvents TextBox3 As Telerik.Reporting.TextBox
    Private WithEvents TextBox233 As Telerik.Reporting.TextBox

    Sub New(idrelatorio As String, anoLetivo As String, ano As String, escola As String, periodo As String, turma As String, legenda As String,
            tituloSecretario As String, secretario As String, dtNome As String, tituloDocente As String, nomeOrgaoGestao As String, orgaoGestao As String,
            mostraEstatistica As Boolean, comSombreado As Boolean, escondeData As Boolean, escondeDiretor As Boolean, escondeDT As Boolean, escondeSecretario As Boolean,
            valorSeVazio As String, legendaAlineas As String, legendaObservacoes As String, comFaltas As Boolean)
        InitializeComponent()

        ' valor is set first because AddRows and SetCabecalhoDaTabela later copy it into each
        ' Nota.
        valor = valorSeVazio
        Utils.SetDadosComuns(Me)

        Me.Source = New Formula() With {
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

        ' Each part is added only when its text is not empty. For example, legenda "A" and
        ' legendaObservacoes "B" with empty alineas give the Legenda part and then the Obs part,
        ' each holding the ToHtml form of its text. Only the first two parts end in ". ", so the
        ' Obs part ends the string with no trailing period. When all three texts are empty,
        ' Legenda is "".
        Me.Source.Legenda = (If(legenda = "", "", "<b>Legenda:</b> " & Utils.ToHtml(legenda) & ". ")) &
                            (If(legendaAlineas = "", "", "<b>Alineas:</b> " & Utils.ToHtml(legendaAlineas) & ". ")) &
                            (If(legendaObservacoes = "", "", "<b>Obs:</b> " & Utils.ToHtml(legendaObservacoes)))
        PautasSemFaltasHelper.CheckAndSetSemFaltas(comFaltas, Me, txtTituloReport)
    End Sub

    ''' <summary>
    ''' Stamps valor on the header item before both fill calls. The Nota fill passes the String type
    ''' paired with valor, while the Nivel fill passes Nothing in that place.
    ''' </summary>
    Public Sub SetCabecalhoDaTabela(item As Formula.Nota)
        item.valor = valor
        Utils.FillPropertiesValues(Of Formula.Nota, Formula.Nota)(item, Me.Source.Notas,
                                                                  Tuple.Create(Of Type, Object)(GetType(String), valor))
        Utils.FillPropertiesValues(Of Formula.Nota, Formula.Nivel)(item, Me.Source.Niveis, Nothing)
    End Sub

    ''' <summary>
    ''' Wraps the single item in an array, so it goes through the same path as a batch.
    ''' </summary>
    Public Sub AddRow(item As Formula.Nota)
        Me.AddRows({item})
    End Sub

    ''' <summary>
    ''' The ForEach covers the whole Notas list, not only the new items, so every call stamps valor
    ''' on earlier rows again. Work therefore grows with the total row count.
    ''' </summary>
    Public Sub AddRows(items As IEnumerable(Of Formula.Nota))
        Me.Source.Notas.AddRange(items)
        Me.Source.Notas.ForEach(Sub(n) n.valor = valor)
    End Sub

    ''' <summary>
    ''' Each DataTable row becomes a Nota through ToTypedList and then takes the normal AddRows
    ''' path, so these rows also receive valor.
    ''' </summary>
    Public Sub AddSource(source As DataTable)
        Me.AddRows(source.ToTypedList(Of Formula.Nota))
    End Sub

    ''' <summary>
    ''' Percentagem rows are stored as given, and nothing copies valor into them.
    ''' </summary>
    Public Sub AddSubRow(item As Formula.Percentagem)
        Me.Source.Percentagens.Add(item)
    End Sub
    Public Sub AddSubRows(items As IEnumerable(Of Formula.Percentagem))
        Me.Source.Percentagens.AddRange(items)
    End Sub
    Public Sub AddSubSource(source As DataTable)
        Me.AddSubRows(source.ToTypedList(Of Formula.Percentagem))
    End Sub

    ''' <summary>
    ''' Nivel rows are also stored unchanged, and SetCabecalhoDaTabela later reads them as the
    ''' source for its second fill.
    ''' </summary>
    Public Sub AddSubNivelRow(item As Formula.Nivel)
        Me.Source.Niveis.Add(item)
    End Sub
    Public Sub AddSubNivelRows(items As IEnumerable(Of Formula.Nivel))
        Me.Source.Niveis.AddRange(items)
    End Sub
    Public Sub AddSubNivelSource(source As DataTable)
        Me.AddSubNivelRows(source.ToTypedList(Of Formula.Nivel))
    End Sub

    ''' <summary>
    ''' Call this after all rows are added, because this is where Source becomes the DataSource. Two
    ''' text boxes are registered by literal name and two by their control's Name.
    ''' </summary>
    Public Sub SetToReport()
        With New DecreaseFontSize(Me)
            .AddTextBox("txtAbcenses", 3, 1)
            .AddTextBox(TextBox92.Name, 15, 2)
            .AddTextBox(TextBox122.Name, 15, 2)
            .AddTextBox("txtCF", 3, 1)
        End With
        Me.DataSource = Me.Source
        Me.SetHeightFooter()

    End Sub
    Private Sub SetHeightFooter()
        ' Fixed height of 1.74 cm, applied on every SetToReport call.
        Me.PageFooterSection1.Height = New Unit(1.74, UnitType.Cm)
    End Sub
    Partial Public Class Formula
        ''' <summary>
        ''' The "EB031" default applies only when a Formula is built without the constructor above,
        ''' because that constructor always overwrites it.
        ''' </summary>
        Public Property IDRelatorio As String = "EB031"
        Public Property AnoLetivo As String
        Public Property Ano As String
        Public Property Periodo As String
        Public Property Turma As String
        Public Property Escola As String
        ''' <summary>
        ''' The lists start as empty instances rather than Nothing, so the Add methods can append
        ''' right after construction.
        ''' </summary>
        Public Property Notas As New List(Of Nota)
        Public Property Percentagens As New List(Of Percentagem)
        Public Property Niveis As New List(Of Nivel)

        ''' <summary>
        ''' These flags default to False, and the report constructor sets each of them from its
        ''' arguments.
        ''' </summary>
        Public Property ComSombreado As Boolean = False
        Public Property MostraEstatistica As Boolean = False
        Public Property Legenda As String
        Public Property TituloSecretario As String
        Public Property Secretario As String
        Public Property DTNome As String
        Public Property TituloDocente As String
        Public Property NomeOrgaoGestao As String
        Public Property OrgaoGestao As String
        Public Property EscondeData As Boolean = False
        Public Property EscondeDiretor As Boolean = False
        Public Property EscondeDT As Boolean = False
        Public Property EscondeSecretario As Boolean = False

    End Class
End Class
End Namespace

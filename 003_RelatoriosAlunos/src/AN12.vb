' Builds a Telerik student report. The constructor fills a nested Formula object with header data,
' signature fields, hide flags and an HTML legend, and keeps the empty-cell placeholder in a
' field. Grade rows arrive one at a time, as a list or from a DataTable, and every row in
' Source.Notas then carries that placeholder. SetCabecalhoDaTabela passes the header row, the rows
' and the placeholder to a shared helper. SetToReport registers three text boxes for font sizing
' and binds Source as the report's data.
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos
Partial Public Class AN12
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Declared WithEvents so handlers can attach to these boxes with Handles clauses.
    ''' </summary>
    Private WithEvents TextBox223 As Telerik.Reporting.TextBox
    Private WithEvents TextBox62 As Telerik.Reporting.TextBox
    Private WithEvents TextBox67 As Telerik.Reporting.TextBox
    Private WithEvents TextBox57 As Telerik.Reporting.TextBox
    Private WithEvents TextBox136 As Telerik.Reporting.TextBox
    Private WithEvents TextBox49 As Telerik.Reporting.TextBox
    Private WithEvents TextBox137 As Telerik.Reporting.TextBox
    Private WithEvents TextBox130 As Telerik.Reporting.TextBox
    Private WithEvents TextBox215 As Telerik.Reporting.TextBox
    Private WithEvents TextBox144 As Telerik.Reporting.TextBox
    Private WithEvents TextBox222 As Telerik.Reporting.TextBox
    Private WithEvents TextBox221 As Telerik.Reporting.TextBox
    Private WithEvents TextBox27 As Telerik.Reporting.TextBox
    Private WithEvents TextBox65 As Telerik.Reporting.TextBox
    Private WithEvents TextBox68 As Telerik.Reporting.TextBox
    Private WithEvents TextBox70 As Telerik.Reporting.TextBox


    Public Sub New(ByVal idrelatorio As String, ByVal anoLetivo As String, ByVal ano As String, ByVal escola As String, ByVal periodo As String, ByVal turma As String,
                   ByVal legenda As String, tituloSecretario As String, secretario As String,
                   ByVal dtNome As String, tituloDocente As String, nomeOrgaoGestao As String, orgaoGestao As String,
                   ByVal escondeData As Boolean, ByVal escondeDiretor As Boolean, ByVal escondeDT As Boolean,
                   ByVal escondeSecretario As Boolean, ByVal valorSeVazio As String,
                   ByVal legendaAlineas As String, ByVal legendaObservacoes As String, ByVal titulo As String)

        ' Esta chamada é exigida pelo Windows Form Designer.
        InitializeComponent()
        ' Stored before Source exists, because AddRows and SetCabecalhoDaTabela later copy this
        ' value onto each Nota.
        valor = valorSeVazio

        Utils.SetDadosComuns(Me)

        txtTitulo.Value = titulo

        ' The passed idrelatorio replaces the AN12 default. ComSombreado and MostraEstatistica are
        ' not set here, so they keep their False defaults.
        Source = New Formula With {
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
                        .EscondeData = escondeData,
                        .EscondeDiretor = escondeDiretor,
                        .EscondeDT = escondeDT,
                        .EscondeSecretario = escondeSecretario,
                        .Periodo = periodo
                  }

        ' Each non-empty part gets a bold label and goes through Utils.ToHtml. In VB a Nothing
        ' string compares equal to "", so Nothing parts are dropped as well. With legenda "X",
        ' legendaAlineas "" and legendaObservacoes "Y", the result is the Legenda part followed by
        ' "<b>Obs:</b> " and the converted Y. The Obs part gets no trailing period, and three
        ' empty inputs give "".
        Source.Legenda = If(legenda = "", "", "<b>Legenda:</b> " + Utils.ToHtml(legenda) + ". ") +
                         If(legendaAlineas = "", "", "<b>Alineas:</b> " + Utils.ToHtml(legendaAlineas) + ". ") +
                         If(legendaObservacoes = "", "", "<b>Obs:</b> " + Utils.ToHtml(legendaObservacoes))

    End Sub

    Public Sub SetCabecalhoDaTabela(ByVal item As Formula.Nota)
        ' Uses this report's placeholder, paired with the String type, so the header's blank cells
        ' are not copied.
        item.valor = valor
        Utils.FillPropertiesValues(item, Source.Notas, Tuple.Create(Of Type, Object)(GetType(String), valor))
    End Sub

    Public Sub AddRow(ByVal item As Formula.Nota)
        ' Wraps the single row in an array so that one code path applies the placeholder.
        AddRows({item})
    End Sub

    Public Sub AddRows(ByVal items As IEnumerable(Of Formula.Nota))
        Source.Notas.AddRange(items)
        ' Re-stamps the whole list, not only the new items, so rows added earlier also carry the
        ' current placeholder. The cost of each call grows with the list.
        Source.Notas.ForEach(Sub(n) n.valor = valor)
    End Sub

    Public Sub AddSource(ByVal tabela As DataTable)
        ' ToTypedList maps the DataTable's rows to Nota objects, which then go through AddRows
        ' like any other rows.
        Me.AddRows(tabela.ToTypedList(Of Formula.Nota)())
    End Sub

    Public Sub SetToReport()
        Dim FS As New DecreaseFontSize(Me)
        ' Boxes are registered by name with per-box numeric settings. The first is named by a
        ' string literal, the others by their control's Name.
        FS.AddTextBox("txtAbcenses", 3, 1)
        FS.AddTextBox(TextBox92.Name, 15, 2)
        FS.AddTextBox(TextBox122.Name, 15, 2)
        ' Binding comes last and uses the same Source object that the other methods fill.
        DataSource = Source
    End Sub

    Partial Public Class Formula

        Partial Public Class Disciplina
            ''' <summary>
            ''' Sixteen subject header slots, named like the Disc11doCabecalho that
            ''' aMaisDe10Disciplinas reads from row 0.
            ''' </summary>
            Public Property Disc1doCabecalho As String
            Public Property Disc2doCabecalho As String
            Public Property Disc3doCabecalho As String
            Public Property Disc4doCabecalho As String
            Public Property Disc5doCabecalho As String
            Public Property Disc6doCabecalho As String
            Public Property Disc7doCabecalho As String
            Public Property Disc8doCabecalho As String
            Public Property Disc9doCabecalho As String
            Public Property Disc10doCabecalho As String
            Public Property Disc11doCabecalho As String
            Public Property Disc12doCabecalho As String
            Public Property Disc13doCabecalho As String
            Public Property Disc14doCabecalho As String
            Public Property Disc15doCabecalho As String
            Public Property Disc16doCabecalho As String
        End Class

        Public Sub New()
        End Sub
        Public Property IDRelatorio As String = "AN12"
        Public Property AnoLetivo As String
        Public Property Ano As String
        Public Property Periodo As String
        Public Property Turma As String
        Public Property Escola As String
        ''' <summary>
        ''' Created empty with each Formula, so AddRows always appends to an existing list.
        ''' </summary>
        Public Property Notas As New List(Of Nota)
        Public Property ComSombreado As Boolean = False
        Public Property MostraEstatistica As Boolean = False

        Public ReadOnly Property aMaisDe10Disciplinas As Boolean
            Get
                ' Row 0 doubles as the subject header, so this is true only when the eleventh
                ' header slot holds visible text. An empty Notas gives False.
                Return Notas.Any AndAlso Not String.IsNullOrWhiteSpace(Notas.Item(0).Disc11doCabecalho)
            End Get
        End Property

        Public Property Legenda As String

        Public Property TituloSecretario As String
        Public Property Secretario As String
        Public Property DTNome As String
        Public Property TituloDocente As String
        Public Property NomeOrgaoGestao As String
        Public Property OrgaoGestao As String
        ''' <summary>
        ''' The hide flags default to False, and the constructor overwrites them with the caller's
        ''' values.
        ''' </summary>
        Public Property EscondeData As Boolean = False
        Public Property EscondeDiretor As Boolean = False
        Public Property EscondeDT As Boolean = False
        Public Property EscondeSecretario As Boolean = False

    End Class
End Class
End Namespace

' Builds and fills a Telerik report that lists student grade rows (Formula.Nota) under a header of
' school, class, period and signature settings. The constructor creates the Formula object held in
' Source and stores the fill-in text in valor. The AddRow, AddRows and AddSource methods append
' rows to Source.Notas and stamp each one with that text. SetToReport registers text boxes for
' font shrinking and binds Source as the DataSource, so it should run after all rows are added.
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos
Partial Public Class AN10
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' WithEvents lets event handlers attach to these designer controls through Handles clauses.
    ''' </summary>
    Private WithEvents TextBox149 As Telerik.Reporting.TextBox
    Private WithEvents TextBox148 As Telerik.Reporting.TextBox
    Private WithEvents TextBox147 As Telerik.Reporting.TextBox
    Private WithEvents TextBox152 As Telerik.Reporting.TextBox
    Private WithEvents TextBox153 As Telerik.Reporting.TextBox
    Private WithEvents TextBox154 As Telerik.Reporting.TextBox
    Private WithEvents TextBox151 As Telerik.Reporting.TextBox
    Private WithEvents TextBox158 As Telerik.Reporting.TextBox
    Private WithEvents TextBox157 As Telerik.Reporting.TextBox
    Private WithEvents TextBox156 As Telerik.Reporting.TextBox
    Private WithEvents TextBox155 As Telerik.Reporting.TextBox
    Private WithEvents TextBox160 As Telerik.Reporting.TextBox
    Private WithEvents TextBox161 As Telerik.Reporting.TextBox
    Private WithEvents TextBox162 As Telerik.Reporting.TextBox
    Private WithEvents TextBox159 As Telerik.Reporting.TextBox
    Private WithEvents TextBox121 As Telerik.Reporting.TextBox
    Private WithEvents PageFooterSection1 As Telerik.Reporting.PageFooterSection
    Private WithEvents TextBox7 As Telerik.Reporting.TextBox
    Private WithEvents TextBox6 As Telerik.Reporting.TextBox
    Private WithEvents TextBox5 As Telerik.Reporting.TextBox
    Private WithEvents TextBox4 As Telerik.Reporting.TextBox
    Private WithEvents TextBox9 As Telerik.Reporting.TextBox
    Private WithEvents txtTitulo As Telerik.Reporting.TextBox
    Private WithEvents TextBox3 As Telerik.Reporting.TextBox
    Private WithEvents TextBox233 As Telerik.Reporting.TextBox
    Private WithEvents TextBox24 As Telerik.Reporting.TextBox
    Private WithEvents TextBox14 As Telerik.Reporting.TextBox
    Private WithEvents TextBox1 As Telerik.Reporting.TextBox
    Private WithEvents TextBox8 As Telerik.Reporting.TextBox


    Partial Public Class Formula

        ''' <summary>
        ''' The default "AN10" holds only until the constructor assigns the idrelatorio argument.
        ''' </summary>
        Public Property IDRelatorio As String = "AN10"

        Public Property AnoLetivo As String
        Public Property Ano As String
        Public Property Periodo As String
        Public Property Turma As String
        Public Property Escola As String

        ''' <summary>
        ''' Created with the object so AddRange in AddRows never hits a null list.
        ''' </summary>
        Public Property Notas As New List(Of Nota)
        Public Property ComSombreado As Boolean = False
        ''' <summary>
        ''' The constructor never sets this, so it stays False unless a caller changes it on Source.
        ''' </summary>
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

        ''' <summary>
        ''' Sixteen string slots, one per header column.
        ''' </summary>
        Public Class Disciplina
            Public Property Disc1doCabecalho() As String
            Public Property Disc2doCabecalho() As String
            Public Property Disc3doCabecalho() As String
            Public Property Disc4doCabecalho() As String
            Public Property Disc5doCabecalho() As String
            Public Property Disc6doCabecalho() As String
            Public Property Disc7doCabecalho() As String
            Public Property Disc8doCabecalho() As String
            Public Property Disc9doCabecalho() As String
            Public Property Disc10doCabecalho() As String
            Public Property Disc11doCabecalho() As String
            Public Property Disc12doCabecalho() As String
            Public Property Disc13doCabecalho() As String
            Public Property Disc14doCabecalho() As String
            Public Property Disc15doCabecalho() As String
            Public Property Disc16doCabecalho() As String
        End Class

    End Class

    Public Sub New(idrelatorio As String, anoLetivo As String, ano As String, escola As String, periodo As String, turma As String, legenda As String, tituloSecretario As String, secretario As String, dtNome As String, tituloDocente As String, nomeOrgaoGestao As String, orgaoGestao As String,
                   comSombreado As Boolean, escondeData As Boolean, escondeDiretor As Boolean, escondeDT As Boolean, escondeSecretario As Boolean, valorSeVazio As String, legendaAlineas As String, legendaObservacoes As String, titulo As String)
        InitializeComponent()
        ' The rows and the header row take it when they are given.
        valor = valorSeVazio


        ' Runs after InitializeComponent so that the controls it may touch already exist.
        Utils.SetDadosComuns(Me)
        Me.txtTitulo.Value = titulo

        ' Every later method reads or extends this object, so the constructor must run before any
        ' of them.
        Me.Source = New Formula With {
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
            .ComSombreado = comSombreado,
            .EscondeData = escondeData,
            .EscondeDiretor = escondeDiretor,
            .EscondeDT = escondeDT,
            .EscondeSecretario = escondeSecretario,
            .Periodo = periodo
        }

        ' Each part is added only when its text is non-empty; in VB, Nothing = "" is True, so null
        ' parts are skipped too. With legenda and legendaObservacoes set and legendaAlineas empty,
        ' the result is "<b>Legenda:</b> " & ToHtml(legenda) & ". <b>Obs:</b> " &
        ' ToHtml(legendaObservacoes). When all three are empty, the result is "".
        Me.Source.Legenda = If(legenda = "", "", "<b>Legenda:</b> " & Utils.ToHtml(legenda) & ". ") _
                                & If(legendaAlineas = "", "", "<b>Alineas:</b> " & Utils.ToHtml(legendaAlineas) & ". ") _
                                & If(legendaObservacoes = "", "", "<b>Obs:</b> " & Utils.ToHtml(legendaObservacoes))
    End Sub

    Public Sub SetCabecalhoDaTabela(item As Formula.Nota)
        ' Reads this report's valor.
        item.valor = valor
        ' Passes the header item, the current rows, and a single pairing of the String type with
        ' valor.
        Utils.FillPropertiesValues(item, Me.Source.Notas, New Tuple(Of Type, Object)() {Tuple.Create(Of Type, Object)(GetType(String), valor)})
    End Sub

    Public Sub AddRow(item As Formula.Nota)
        ' Wraps the item in a one-element array so both paths share the same fill-in logic.
        Me.AddRows({item})
    End Sub

    Public Sub AddRows(items As IEnumerable(Of Formula.Nota))
        Me.Source.Notas.AddRange(items)
        ' Sets valor on the whole list, not just the new items, so earlier rows are also stamped
        ' again with the current value.
        Me.Source.Notas.ForEach(Sub(n) n.valor = valor)
    End Sub

    Public Sub AddSource(source As DataTable)
        ' ToTypedList from MilaLia.Core.Extensions.Data turns the table into Nota objects before
        ' they are appended.
        AddRows(source.ToTypedList(Of Formula.Nota)())
    End Sub

    Public Sub SetToReport()
        ' Each AddTextBox call names a control and gives two numbers that DecreaseFontSize uses
        ' for that control.
        Dim decreaseFontSize As DecreaseFontSize = New DecreaseFontSize(Me)
        decreaseFontSize.AddTextBox("txtAbcenses", 3, 1)
        decreaseFontSize.AddTextBox(Me.TextBox92.Name, 15, 2)
        decreaseFontSize.AddTextBox(Me.TextBox122.Name, 15, 2)
        ' Binding comes last, so that the rows and header added before this call are in Source
        ' when the report reads it.
        Me.DataSource = Me.Source
    End Sub

End Class
End Namespace

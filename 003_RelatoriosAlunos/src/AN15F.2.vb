' Builds a Telerik report of student grades: the constructor fills a Formula object with header,
' signature and visibility settings, and AddRow, AddRows or AddSource put grade rows into its
' Notas list. SetToReport registers a few text boxes with a DecreaseFontSize helper and then makes
' that Formula the report's DataSource, so rows and header data are expected to be in place before
' it is called. The field valor, filled from valorSeVazio in the constructor, is shared state that
' every added row receives. The nested Formula class is the data the report binds to; its column
' flags look only at the first row.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core
Imports MilaLia.Core.Extensions.Data
Imports MilaLia.Reporting


Namespace Relatorios.Alunos
Partial Public Class AN15F
    Inherits Telerik.Reporting.Report

    Private WithEvents TextBox188 As Telerik.Reporting.TextBox
    Private WithEvents TextBox194 As Telerik.Reporting.TextBox
    Private WithEvents TextBox210 As Telerik.Reporting.TextBox
    Private WithEvents TextBox211 As Telerik.Reporting.TextBox
    Private WithEvents TextBox214 As Telerik.Reporting.TextBox
    Private WithEvents TextBox215 As Telerik.Reporting.TextBox
    Private WithEvents TextBox219 As Telerik.Reporting.TextBox
    Private WithEvents TextBox220 As Telerik.Reporting.TextBox
    Private WithEvents TextBox221 As Telerik.Reporting.TextBox
    Private WithEvents TextBox222 As Telerik.Reporting.TextBox
    Private WithEvents TextBox226 As Telerik.Reporting.TextBox
    Private WithEvents TextBox227 As Telerik.Reporting.TextBox
    Private WithEvents TextBox228 As Telerik.Reporting.TextBox
    Private WithEvents TextBox229 As Telerik.Reporting.TextBox
    Private WithEvents TextBox230 As Telerik.Reporting.TextBox
    Private WithEvents TextBox231 As Telerik.Reporting.TextBox

    Public Sub New(ByVal idrelatorio As String, ByVal anoLetivo As String, ByVal ano As String, ByVal escola As String, ByVal periodo As String, _
                        ByVal turma As String, ByVal legenda As String, ByVal tituloSecretario As String, ByVal secretario As String, ByVal dtNome As String, _
                        ByVal tituloDocente As String, ByVal nomeOrgaoGestao As String, ByVal orgaoGestao As String, _
                       ByVal escondeData As Boolean, ByVal escondeDiretor As Boolean, ByVal escondeDT As Boolean, ByVal escondeSecretario As Boolean, ByVal valorSeVazio As String, _
                       ByVal legendaAlineas As String, ByVal legendaObservacoes As String, titulo As String, ByVal CE As Boolean)
        ' Chamada necessária para o Designer.
        InitializeComponent()
        ' valor must be set before any row is added, because AddRows and SetCabecalhoDaTabela copy
        ' it onto rows.
        valor = valorSeVazio
        Utils.SetDadosComuns(Me)

        txtTitulo.Value = titulo

        Source = New Formula With {.IDRelatorio = idrelatorio, _
                                      .Ano = ano, .AnoLetivo = anoLetivo, _
                                      .Escola = escola, .Turma = turma, .TituloDocente = tituloDocente, _
                                      .TituloSecretario = tituloSecretario, _
                                      .DTNome = dtNome, .NomeOrgaoGestao = nomeOrgaoGestao, .OrgaoGestao = orgaoGestao, _
                                      .Secretario = secretario, _
                                      .EscondeData = escondeData, .EscondeDiretor = escondeDiretor, .EscondeDT = escondeDT, .EscondeSecretario = escondeSecretario, _
                                      .Periodo = periodo}

        ' Each of the three parts appears only when its text is non-empty, and a Nothing argument
        ' also compares equal to "" in VB. For example, legenda "A" with the other two empty gives
        ' "<b>Legenda:</b> A. ". With all three empty, Legenda is "".
        Source.Legenda = If(legenda = "", "", "<b>Legenda:</b> " & Utils.ToHtml(legenda) & ". ") & _
                         If(legendaAlineas = "", "", "<b>Alineas:</b> " & Utils.ToHtml(legendaAlineas) & ". ") & _
                         If(legendaObservacoes = "", "", "<b>Obs:</b> " & Utils.ToHtml(legendaObservacoes))

        ' When CE is False these text boxes keep the values they got in InitializeComponent.
        If CE Then
            Dim textoCE As String = "CE"
            Me.TextBox14.Value = textoCE
            Me.TextBox142.Value = textoCE
            Me.TextBox24.Value = textoCE
            Me.TextBox31.Value = textoCE
            Me.TextBox53.Value = textoCE
            Me.TextBox150.Value = textoCE
            Me.TextBox69.Value = textoCE
            Me.TextBox157.Value = textoCE
            Me.TextBox26.Value = textoCE
            Me.TextBox174.Value = textoCE
            Me.TextBox156.Value = textoCE
            Me.TextBox151.Value = textoCE
            Me.TextBox63.Value = textoCE

            Me.TextBox200.Value = textoCE
            Me.TextBox217.Value = textoCE
            Me.TextBox224.Value = textoCE
        End If
    End Sub
    ''' <summary>
    ''' Sets valor on the given item before handing it to Utils.FillPropertiesValues, together with
    ''' Source.Notas and a pairing of the String type with valor.
    ''' </summary>
    Public Sub SetCabecalhoDaTabela(item As Formula.Nota)
        item.valor = valor
        Utils.FillPropertiesValues(Of Formula.Nota, Formula.Nota)(item, Source.Notas, {Tuple.Create(GetType(String), CType(valor, Object))})
    End Sub


    ''' <summary>
    ''' Wraps the single item in an array so that it goes through the same path as AddRows.
    ''' </summary>
    Public Sub AddRow(item As Formula.Nota)
        Me.AddRows(New Formula.Nota() {item})
    End Sub

    ''' <summary>
    ''' Calling this with a Nothing collection makes AddRange throw ArgumentNullException.
    ''' </summary>
    Public Sub AddRows(items As IEnumerable(Of Formula.Nota))
        Source.Notas.AddRange(items)
        ' This loop covers the whole list, not only the new items, so rows added in earlier calls
        ' are set to the current valor again.
        Source.Notas.ForEach(Sub(n) n.valor = valor)
    End Sub

    ''' <summary>
    ''' Each DataTable row is turned into a Formula.Nota by the ToTypedList extension and then goes
    ''' through AddRows, so it also gets valor.
    ''' </summary>
    Public Sub AddSource(source As DataTable)
        AddRows(source.ToTypedList(Of Formula.Nota))
    End Sub

    Public Sub SetToReport()
        Dim posicao As Integer

        ' "txtAbcenses" is registered with its own numbers. The other three text boxes are
        ' registered by their designer names and share posicao.
        Dim s = New DecreaseFontSize(Me)
        posicao = 23
        s.AddTextBox("txtAbcenses", 3, 1)
        s.AddTextBox(Me.TextBox92.Name, posicao, 2)
        s.AddTextBox(Me.TextBox122.Name, posicao, 2)
        s.AddTextBox(Me.TextBox68.Name, posicao, 2)


        ' Runs last, so the font adjustments are registered before the report gets its data. Until
        ' this call the report has no DataSource.
        Me.DataSource = Me.Source
    End Sub
    Partial Public Class Formula
        ''' <summary>
        ''' Defaults to "AN15". The constructor always overwrites it with the idrelatorio argument.
        ''' </summary>
        Public Property IDRelatorio As String = "AN15"
        Public Property AnoLetivo As String
        Public Property Ano As String
        Public Property Periodo As String
        Public Property Turma As String
        Public Property Escola As String
        Public Property Notas As New List(Of Formula.Nota)
        Public Property ComSombreado As Boolean = False
        Public Property MostraEstatistica As Boolean = False

        Public ReadOnly Property aMaisDe5Disciplinas As Boolean
            Get
                ' These flags read only the first row; an empty Notas gives False. Text that is only
                ' whitespace counts as no heading.
                Return Notas.Any AndAlso Not String.IsNullOrWhiteSpace(Notas(0).Disc5doCabecalho)
            End Get
        End Property
        ''' <summary>
        ''' Same first-row rule as above, applied to the ninth heading.
        ''' </summary>
        Public ReadOnly Property aMaisDe9Disciplinas As Boolean
            Get
                Return Notas.Any AndAlso Not String.IsNullOrWhiteSpace(Notas(0).Disc9doCabecalho)
            End Get
        End Property
        ''' <summary>
        ''' Same first-row rule as above, applied to the thirteenth heading.
        ''' </summary>
        Public ReadOnly Property aMaisDe13Disciplinas As Boolean
            Get
                Return Notas.Any AndAlso Not String.IsNullOrWhiteSpace(Notas(0).Disc13doCabecalho)
            End Get
        End Property
        ''' <summary>
        ''' Built by the constructor as HTML with &lt;b&gt; tags and may be empty. It is never
        ''' Nothing after construction.
        ''' </summary>
        Public Property Legenda As String
        Public Property TituloSecretario As String
        Public Property Secretario As String
        Public Property DTNome As String
        Public Property TituloDocente As String
        Public Property NomeOrgaoGestao As String
        Public Property OrgaoGestao As String
        ''' <summary>
        ''' The four Esconde flags are always copied from the constructor arguments, so the False
        ''' defaults only apply to a Formula built elsewhere.
        ''' </summary>
        Public Property EscondeData As Boolean = False
        Public Property EscondeDiretor As Boolean = False
        Public Property EscondeDT As Boolean = False
        Public Property EscondeSecretario As Boolean = False

        Partial Public Class Disciplina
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

    End Class
End Class
End Namespace

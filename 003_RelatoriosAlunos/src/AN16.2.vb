' Builds a student report on a Telerik report. Its data source is a nested Formula object that
' holds header fields, hide flags, a legend and a list of Nota rows. The constructor does five
' things: it sets the shared layout and the title, sets the column-2 header text, fills Formula,
' and keeps a fallback value in the valor field. Rows then arrive through AddRow, AddRows or
' AddSource, and each of these copies that fallback onto every row held so far. SetToReport comes
' last: it registers font shrinking for three text boxes and binds Source as the report's
' DataSource.
Namespace Relatorios.Alunos
Partial Public Class AN16
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Layout controls of the report, declared WithEvents so handlers elsewhere in the partial
    ''' class can attach to them.
    ''' </summary>
    Private WithEvents TextBox192 As Telerik.Reporting.TextBox
    Private WithEvents TextBox84 As Telerik.Reporting.TextBox
    Private WithEvents TextBox178 As Telerik.Reporting.TextBox
    Private WithEvents TextBox214 As Telerik.Reporting.TextBox
    Private WithEvents TextBox216 As Telerik.Reporting.TextBox
    Private WithEvents TextBox213 As Telerik.Reporting.TextBox
    Private WithEvents TextBox91 As Telerik.Reporting.TextBox
    Private WithEvents TextBox95 As Telerik.Reporting.TextBox
    Private WithEvents TextBox99 As Telerik.Reporting.TextBox
    Private WithEvents TextBox102 As Telerik.Reporting.TextBox
    Private WithEvents TextBox106 As Telerik.Reporting.TextBox
    Private WithEvents TextBox109 As Telerik.Reporting.TextBox
    Private WithEvents TextBox126 As Telerik.Reporting.TextBox
    Private WithEvents TextBox96 As Telerik.Reporting.TextBox
    Private WithEvents TextBox79 As Telerik.Reporting.TextBox
    Private WithEvents TextBox94 As Telerik.Reporting.TextBox
    Private WithEvents TextBox97 As Telerik.Reporting.TextBox
    Private WithEvents TextBox101 As Telerik.Reporting.TextBox
    Private WithEvents TextBox105 As Telerik.Reporting.TextBox
    Private WithEvents TextBox108 As Telerik.Reporting.TextBox
    Private WithEvents TextBox125 As Telerik.Reporting.TextBox
    Private WithEvents TextBox137 As Telerik.Reporting.TextBox
    Private WithEvents txtCol2Grup8T2 As Telerik.Reporting.TextBox
    Private WithEvents TextBox123 As Telerik.Reporting.TextBox
    Private WithEvents TextBox93 As Telerik.Reporting.TextBox
    Private WithEvents TextBox130 As Telerik.Reporting.TextBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents TextBox14 As Telerik.Reporting.TextBox
    Private WithEvents TextBox24 As Telerik.Reporting.TextBox
    Private WithEvents TextBox26 As Telerik.Reporting.TextBox
    Private WithEvents TextBox27 As Telerik.Reporting.TextBox

    Public Sub New(idrelatorio As String, _
                   anoLetivo As String, _
                   ano As String, _
                   escola As String, _
                   periodo As String, _
                   turma As String, _
                   legenda As String, _
                   tituloSecretario As String, _
                   secretario As String, _
                   dtNome As String, _
                   tituloDocente As String, _
                   nomeOrgaoGestao As String, _
                   orgaoGestao As String, _
                   escondeData As Boolean, _
                   escondeDiretor As Boolean, _
                   escondeDT As Boolean, _
                   escondeSecretario As Boolean, _
                   valorSeVazio As String, _
                   legendaAlineas As String, _
                   legendaObservacoes As String, _
                   titulo As String, _
                   textoColunaCE_CPE As String)

        MyBase.New()

        InitializeComponent()

        ' Kept in a field because SetCabecalhoDaTabela and AddRows later copy it onto rows added
        ' after construction.
        valor = valorSeVazio

        ' Runs after InitializeComponent, so the controls it touches already exist.
        Utils.SetDadosComuns(Me)

        txtTitulo.Value = titulo

        ' Writes the same caption into all sixteen column-2 header boxes before any data is bound.
        SetTextoColuna2Tabela(textoColunaCE_CPE)

        Source = New Formula() With { _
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
            .EscondeData = escondeData, _
            .EscondeDiretor = escondeDiretor, _
            .EscondeDT = escondeDT, _
            .EscondeSecretario = escondeSecretario, _
            .Periodo = periodo _
            }

        ' Each part is left out when its input is empty, and in VB a Nothing string also equals
        ' "". For example, legenda "A", alineas "" and observações "X" give "<b>Legenda:</b> " &
        ' ToHtml("A") & ". <b>Obs:</b> " & ToHtml("X"). The Obs part has no trailing period.
        Source.Legenda = (If(legenda = "", "", "<b>Legenda:</b> " & Utils.ToHtml(legenda) & ". ")) & (If(legendaAlineas = "", "", "<b>Alineas:</b> " & Utils.ToHtml(legendaAlineas) & ". ")) & (If(legendaObservacoes = "", "", "<b>Obs:</b> " & Utils.ToHtml(legendaObservacoes)))

    End Sub

    Private Sub SetTextoColuna2Tabela(texto As String)
        GetTxtsCabecalho().ForEach(Sub(x) x.Value = texto)
    End Sub

    ''' <summary>
    ''' Eight groups for T1 and then the same eight for T2. A new group's header box must be added
    ''' to this list, or it keeps its designer text.
    ''' </summary>
    Private Function GetTxtsCabecalho() As List(Of Telerik.Reporting.TextBox)
        Dim items As New List(Of Telerik.Reporting.TextBox)
        items.Add(txtCol2Grup1T1)
        items.Add(txtCol2Grup2T1)
        items.Add(txtCol2Grup3T1)
        items.Add(txtCol2Grup4T1)
        items.Add(txtCol2Grup5T1)
        items.Add(txtCol2Grup6T1)
        items.Add(txtCol2Grup7T1)
        items.Add(txtCol2Grup8T1)
        items.Add(txtCol2Grup1T2)
        items.Add(txtCol2Grup2T2)
        items.Add(txtCol2Grup3T2)
        items.Add(txtCol2Grup4T2)
        items.Add(txtCol2Grup5T2)
        items.Add(txtCol2Grup6T2)
        items.Add(txtCol2Grup7T2)
        items.Add(txtCol2Grup8T2)
        Return items
    End Function

    ''' <summary>
    ''' The item gets valor before Utils.FillPropertiesValues receives it together with the current
    ''' rows and a (String, valor) pair.
    ''' </summary>
    Public Sub SetCabecalhoDaTabela(item As Formula.Nota)
        item.valor = valor
        Utils.FillPropertiesValues(Of Formula.Nota, Formula.Nota)(item, Source.Notas, Tuple.Create(Of Type, Object)(GetType(String), valor))
    End Sub

    Public Sub AddRow(item As Formula.Nota)
        ' Wraps the single item in an array so that the valor stamping stays in one place.
        AddRows({item})
    End Sub

    Public Sub AddRows(items As IEnumerable(Of Formula.Nota))
        Source.Notas.AddRange(items)
        ' Resets valor on every row in Notas, not only the new ones, so all rows end up with the
        ' current fallback.
        Source.Notas.ForEach(Sub(n) n.valor = valor)
    End Sub

    Public Sub AddSource(tabela As DataTable)
        ' Converts each DataTable row to a Formula.Nota and then goes through AddRows, so those
        ' rows get valor too.
        AddRows(MilaLia.Core.Extensions.Data.DataTables.ToTypedList(Of Formula.Nota)(tabela))
    End Sub

    Public Sub SetToReport()
        Dim decreaseFontSize As New DecreaseFontSize(Me)

        ' This control is named by a literal string, unlike the two below, so renaming it would
        ' not be caught at compile time.
        decreaseFontSize.AddTextBox("txtAbcenses", 3, 1)
        decreaseFontSize.AddTextBox(TextBox92.Name, 15, 2)
        decreaseFontSize.AddTextBox(TextBox122.Name, 15, 2)

        ' Binding comes after the font-shrink registrations and after the rows are loaded.
        Me.DataSource = Source
    End Sub

    Partial Public Class Formula
        ''' <summary>
        ''' The constructor always overwrites this default with its idrelatorio argument.
        ''' </summary>
        Property IDRelatorio As String = "AN16"

        Property AnoLetivo As String
        Property Ano As String
        Property Periodo As String
        Property Turma As String

        Property Escola As String
        ''' <summary>
        ''' Created empty, so AddRows and aMaisDe10Disciplinas never meet a Nothing list.
        ''' </summary>
        Property Notas As New List(Of Nota)
        Property ComSombreado As Boolean = False
        Property MostraEstatistica As Boolean = False

        ReadOnly Property aMaisDe10Disciplinas As Boolean
            Get
                ' Reads the first row, so an empty Notas gives False; it is True only when that
                ' row's Disc9doCabecalho is non-blank.
                Return If(Notas.Count = 0 OrElse String.IsNullOrWhiteSpace(Notas(0).Disc9doCabecalho), False, True)
            End Get
        End Property

        Property Legenda As String

        Property TituloSecretario As String
        Property Secretario As String
        Property DTNome As String
        Property TituloDocente As String
        Property NomeOrgaoGestao As String
        Property OrgaoGestao As String

        ''' <summary>
        ''' When nothing sets these flags, all four stay False.
        ''' </summary>
        Property EscondeData As Boolean = False
        Property EscondeDiretor As Boolean = False
        Property EscondeDT As Boolean = False
        Property EscondeSecretario As Boolean = False

        Partial Public Class Disciplina
            ''' <summary>
            ''' Four header strings for subjects, held separately from the Nota rows.
            ''' </summary>
            Property Disc1doCabecalho As String
            Property Disc2doCabecalho As String
            Property Disc3doCabecalho As String
            Property Disc4doCabecalho As String
        End Class

    End Class

End Class

End Namespace

' Builds a Telerik report whose data is a single Formula object. The constructor fills the header
' fields and an HTML legend. Callers then feed rows into the three lists, Notas, Percentagens and
' Niveis, either as objects or as DataTables converted with ToTypedList. The report's valor, taken
' from valorSeVazio, is shared state copied onto every Nota whenever rows are added, and onto the
' header item. SetToReport comes last: it registers font reductions for two text boxes and only
' then binds Source as the DataSource.
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos
Partial Public Class EA031SemFaltas
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Designer-created text boxes; WithEvents lets this partial class attach handlers to them with
    ''' Handles clauses.
    ''' </summary>
    Private WithEvents TextBox86 As Telerik.Reporting.TextBox
    Private WithEvents TextBox87 As Telerik.Reporting.TextBox
    Private WithEvents TextBox109 As Telerik.Reporting.TextBox
    Private WithEvents TextBox79 As Telerik.Reporting.TextBox
    Private WithEvents TextBox91 As Telerik.Reporting.TextBox
    Private WithEvents TextBox99 As Telerik.Reporting.TextBox
    Private WithEvents TextBox133 As Telerik.Reporting.TextBox
    Private WithEvents TextBox83 As Telerik.Reporting.TextBox
    Private WithEvents TextBox95 As Telerik.Reporting.TextBox
    Private WithEvents TextBox105 As Telerik.Reporting.TextBox
    Private WithEvents TextBox111 As Telerik.Reporting.TextBox
    Private WithEvents TextBox117 As Telerik.Reporting.TextBox
    Private WithEvents TextBox122 As Telerik.Reporting.TextBox
    Private WithEvents TextBox126 As Telerik.Reporting.TextBox

    Public Sub New(ByVal idrelatorio As String, _
                   ByVal anoLetivo As String, _
                   ByVal ano As String, _
                   ByVal escola As String, _
                   ByVal periodo As String, _
                   ByVal turma As String, _
                   ByVal legenda As String, _
                   ByVal tituloSecretario As String, _
                   ByVal secretario As String, _
                   ByVal dtNome As String, _
                   ByVal tituloDocente As String, _
                   ByVal nomeOrgaoGestao As String, _
                   ByVal orgaoGestao As String, _
                   ByVal mostraEstatistica As Boolean, _
                   ByVal comSombreado As Boolean, _
                   ByVal escondeData As Boolean, _
                   ByVal escondeDiretor As Boolean, _
                   ByVal escondeDT As Boolean, _
                   ByVal escondeSecretario As Boolean, _
                   ByVal valorSeVazio As String, _
                   ByVal legendaAlineas As String, _
                   ByVal legendaObservacoes As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        valor = valorSeVazio

        ' It receives the report itself and runs after valor is set, but before Source is replaced
        ' by the new Formula built below.
        SetDadosComuns(Me)

        ' The idrelatorio argument overwrites the "EA031SemFaltas" default of IDRelatorio. Legenda
        ' and the three lists are not set in this initializer, so the lists keep their empty New
        ' instances.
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

        ' Each part is added only when its text is non-empty, and in VB a Nothing string also
        ' equals "". For example, legenda "A", legendaAlineas "" and legendaObservacoes "B" give
        ' "<b>Legenda:</b> " & ToHtml("A") & ". <b>Obs:</b> " & ToHtml("B"). The Obs part gets no
        ' trailing ". ".
        Me.Source.Legenda = If(legenda = "", "", "<b>Legenda:</b> " & ToHtml(legenda) & ". ") & _
                            If(legendaAlineas = "", "", "<b>Alineas:</b> " & ToHtml(legendaAlineas) & ". ") & _
                            If(legendaObservacoes = "", "", "<b>Obs:</b> " & ToHtml(legendaObservacoes))
    End Sub

    ''' <summary>
    ''' Prepares the header item. It gets the same valor as the rows, then FillPropertiesValues runs
    ''' against Notas with a String/valor pair and against Niveis with no pairs. The current Notas
    ''' and Niveis lists are passed, so rows added later are not part of this call.
    ''' </summary>
    Public Sub SetCabecalhoDaTabela(ByVal item As Formula.Nota)
        ' This reads this report's valor.
        item.valor = valor
        item.FillPropertiesValues(Me.Source.Notas, {Tuple.Create(Of Type, Object)(GetType(String), valor)})
        item.FillPropertiesValues(Of Formula.Nivel)(Me.Source.Niveis, Nothing)
    End Sub

    ''' <summary>
    ''' Wraps the item in a one-element array so it takes the same path as AddRows, including the
    ''' valor copy.
    ''' </summary>
    Public Sub AddRow(ByVal item As Formula.Nota)
        AddRows({item})
    End Sub

    Public Sub AddRows(ByVal items As IEnumerable(Of Formula.Nota))
        Me.Source.Notas.AddRange(items)
        ' Re-stamps every Nota in the list, not only the new ones, so all rows hold the report's
        ' current valor. With 2 existing rows and 3 added, all 5 are set.
        Me.Source.Notas.ForEach(Sub(n) n.valor = valor)
    End Sub

    Public Sub AddSource(ByVal source As DataTable)
        ' ToTypedList comes from the imported extensions namespace and turns the table into Nota
        ' objects. Those objects then take the AddRows path and receive valor.
        AddRows(source.ToTypedList(Of Formula.Nota))
    End Sub

    Public Sub AddSubRow(ByVal item As Formula.Percentagem)
        ' Percentage rows are stored as given; unlike Notas, they get no valor.
        Me.Source.Percentagens.Add(item)
    End Sub

    Public Sub AddSubRows(ByVal items As IEnumerable(Of Formula.Percentagem))
        Me.Source.Percentagens.AddRange(items)
    End Sub

    Public Sub AddSubSource(ByVal source As DataTable)
        ' Converts the table with the same ToTypedList extension, typed to Percentagem.
        AddSubRows(source.ToTypedList(Of Formula.Percentagem))
    End Sub

    Public Sub AddSubNivelRow(ByVal item As Formula.Nivel)
        ' Niveis rows are stored as given and are the list passed to the second
        ' FillPropertiesValues call in SetCabecalhoDaTabela.
        Me.Source.Niveis.Add(item)
    End Sub

    Public Sub AddSubNivelRows(ByVal items As IEnumerable(Of Formula.Nivel))
        Me.Source.Niveis.AddRange(items)
    End Sub

    Public Sub AddSubNivelSource(ByVal source As DataTable)
        ' Same DataTable conversion, typed to Nivel.
        AddSubNivelRows(source.ToTypedList(Of Formula.Nivel))
    End Sub

    ''' <summary>
    ''' Finishes setup. Font-size reductions for txtAbcenses and TextBox92 are registered through a
    ''' DecreaseFontSize helper bound to this report, then Source becomes the DataSource. Call it
    ''' after all rows and the header are in place.
    ''' </summary>
    Public Sub SetToReport()
        With New DecreaseFontSize(Me)
            .AddTextBox("txtAbcenses", 3, 1)
            .AddTextBox(TextBox92.Name, 15, 2)
        End With
        Me.DataSource = Me.Source
    End Sub

    Partial Public Class Formula
        ''' <summary>
        ''' Defaults to the report's own id, but the constructor in this class replaces it with its
        ''' idrelatorio argument.
        ''' </summary>
        Public Property IDRelatorio As String = "EA031SemFaltas"
        Public Property AnoLetivo As String
        Public Property Ano As String
        Public Property Periodo As String
        Public Property Turma As String
        Public Property Escola As String
        ''' <summary>
        ''' The three lists start as empty instances, so AddRange and ForEach in the Add methods do
        ''' not meet Nothing unless a caller replaces a list.
        ''' </summary>
        Public Property Notas As New List(Of Nota)
        Public Property Percentagens As New List(Of Percentagem)
        Public Property Niveis As New List(Of Nivel)
        ''' <summary>
        ''' These Boolean defaults are overwritten by the constructor's matching arguments.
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

        ''' <summary>
        ''' Sixteen header-name slots, one per column. Nota inherits them, so every row object also
        ''' carries these header names; SetCabecalhoDaTabela works with one such item.
        ''' </summary>
        Public Class Disciplina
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

        Partial Public Class Nota
            Inherits Formula.Disciplina

            ''' <summary>
            ''' The placeholder of the report the row is given to, which its blank columns read.
            ''' </summary>
            Friend valor As String

            ''' <summary>
            ''' Private string storage, with sixteen numbered slots for each of the groups FJ, FI,
            ''' CF, GR and CD.
            ''' </summary>
            Private _FJ1 As String
            Private _FI1 As String
            Private _CF1 As String
            Private _FJ2 As String
            Private _FI2 As String
            Private _CF2 As String
            Private _FJ3 As String
            Private _FI3 As String
            Private _CF3 As String
            Private _FJ4 As String
            Private _FI4 As String
            Private _CF4 As String
            Private _FJ5 As String
            Private _FI5 As String
            Private _CF5 As String
            Private _FJ6 As String
            Private _FI6 As String
            Private _CF6 As String
            Private _FJ7 As String
            Private _FI7 As String
            Private _CF7 As String
            Private _FJ8 As String
            Private _FI8 As String
            Private _CF8 As String
            Private _FJ9 As String
            Private _FI9 As String
            Private _CF9 As String
            Private _FJ10 As String
            Private _FI10 As String
            Private _CF10 As String
            Private _FJ11 As String
            Private _FI11 As String
            Private _CF11 As String
            Private _FJ12 As String
            Private _FI12 As String
            Private _CF12 As String
            Private _FJ13 As String
            Private _FI13 As String
            Private _CF13 As String
            Private _FJ14 As String
            Private _FI14 As String
            Private _CF14 As String
            Private _FJ15 As String
            Private _FI15 As String
            Private _CF15 As String
            Private _FJ16 As String
            Private _FI16 As String
            Private _CF16 As String
            Private _GR1 As String
            Private _GR2 As String
            Private _GR3 As String
            Private _GR4 As String
            Private _GR5 As String
            Private _GR6 As String
            Private _GR7 As String
            Private _GR8 As String
            Private _GR9 As String
            Private _GR10 As String
            Private _GR11 As String
            Private _GR12 As String
            Private _GR13 As String
            Private _GR14 As String
            Private _GR15 As String
            Private _GR16 As String
            Private _CD1 As String
            Private _CD2 As String
            Private _CD3 As String
            Private _CD4 As String
            Private _CD5 As String
            Private _CD6 As String
            Private _CD7 As String
            Private _CD8 As String
            Private _CD9 As String
            Private _CD10 As String
            Private _CD11 As String
            Private _CD12 As String
            Private _CD13 As String
            Private _CD14 As String
            Private _CD15 As String
            Private _CD16 As String

            ''' <summary>
            ''' Defaults to True per row, whereas Formula.ComSombreado defaults to False and takes
            ''' the constructor's comSombreado. No code shown sets one from the other.
            ''' </summary>
            Public Property ComSombreado As Boolean = True
        End Class

    End Class

End Class
End Namespace

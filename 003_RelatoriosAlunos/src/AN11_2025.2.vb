' Builds a Telerik report whose data source is a Formula object holding header settings, sign-off
' names, hide flags, a legend and a list of Nota rows. The constructor sets the blank-cell
' placeholder and fills a new Formula. Rows then arrive through AddRow, AddRows or AddSource, and
' each call copies the placeholder onto every row. SetToReport registers font shrinking for four
' text boxes and only then binds Formula as DataSource, so it comes after the rows are loaded. Any
' MAC or MT cell left blank reads as the placeholder, and the aMaisDe properties read the headers
' of the first row alone.
Imports Relatorios.Common
Imports System.Collections.Generic
Imports MilaLia.Core
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Decimals
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos
Partial Public Class AN11_2025
    Inherits Telerik.Reporting.Report

    Private WithEvents TextBox191 As Telerik.Reporting.TextBox
    Private WithEvents TextBox81 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' The titles, names and hide flags are copied onto the new Formula, while titulo goes straight
    ''' into txtTitulo and is not kept on Formula.
    ''' </summary>
    Public Sub New(idrelatorio As String, anoLetivo As String, ano As String, escola As String, periodo As String,
                   turma As String, legenda As String, tituloSecretario As String, secretario As String,
                   dtNome As String, tituloDocente As String, nomeOrgaoGestao As String, orgaoGestao As String,
                   escondeData As Boolean, escondeDiretor As Boolean, escondeDT As Boolean, escondeSecretario As Boolean,
                   valorSeVazio As String, legendaAlineas As String, legendaObservacoes As String, titulo As String, nomeColunaMFMFD As String)

        InitializeComponent()

        ' The placeholder is set before any row exists, so each later AddRows call can copy it
        ' onto the rows.
        valor = valorSeVazio

        SetDadosComuns(Me)

        txtTitulo.Value = titulo

        ' The new Formula starts with an empty Notas list, and ComSombreado and MostraEstatistica
        ' keep their False defaults because nothing here sets them.
        Me.Source = New Formula() With {.IDRelatorio = idrelatorio, .Ano = ano, .AnoLetivo = anoLetivo, .Escola = escola, .Turma = turma, .TituloDocente = tituloDocente, .TituloSecretario = tituloSecretario, .DTNome = dtNome, .NomeOrgaoGestao = nomeOrgaoGestao, .OrgaoGestao = orgaoGestao, .Secretario = secretario, .EscondeData = escondeData, .EscondeDiretor = escondeDiretor, .EscondeDT = escondeDT, .EscondeSecretario = escondeSecretario, .Periodo = periodo, .NomeColunaMFMFD = nomeColunaMFMFD}

        ' Each part is added only when its text is non-empty, and in Visual Basic a Nothing string
        ' equals "", so Nothing also drops it. For example, legenda "X", legendaAlineas "" and
        ' legendaObservacoes "Y" give "<b>Legenda:</b> " & ToHtml("X") & ". <b>Obs:</b> " &
        ' ToHtml("Y"), with no period after the Obs part.
        Source.Legenda = If(legenda = "", "", "<b>Legenda:</b> " & ToHtml(legenda) & ". ") &
                              If(legendaAlineas = "", "", "<b>Alineas:</b> " & ToHtml(legendaAlineas) & ". ") &
                              If(legendaObservacoes = "", "", "<b>Obs:</b> " & ToHtml(legendaObservacoes))

    End Sub


    Public Sub SetCabecalhoDaTabela(item As Formula.Nota)
        ' Pairs the String type with this report's placeholder, so valor must already hold the value
        ' chosen in the constructor.
        item.valor = valor
        Utils.FillPropertiesValues(item, Source.Notas, Tuple.Create(GetType(String), DirectCast(valor, Object)))
    End Sub

    ''' <summary>
    ''' A single row goes through AddRows so it gets the same placeholder step as a batch.
    ''' </summary>
    Public Sub AddRow(item As Formula.Nota)
        AddRows({item})
    End Sub

    Public Sub AddRows(items As IEnumerable(Of Formula.Nota))
        ' Rows are appended in the given order and duplicates are not filtered.
        Source.Notas.AddRange(items)
        ' Every row in the list gets the current valor, not only the new ones, but a row whose
        ' cells were already read keeps the placeholder stored in its fields.
        Source.Notas.ForEach(Sub(n) n.valor = valor)
    End Sub

    ''' <summary>
    ''' Each DataRow becomes a Nota through ToTypedList, then follows the same path as AddRows.
    ''' </summary>
    Public Sub AddSource(source As DataTable)
        Me.AddRows(source.ToTypedList(Of Formula.Nota))
    End Sub

    Public Sub SetToReport()

        Dim d As New DecreaseFontSize(Me)

        ' txtAbcenses gets the pair 3 and 1, while the three boxes below share 23 and 2.
        d.AddTextBox("txtAbcenses", 3, decrementFontSize:=1)

        ' One variable feeds all three boxes below, so changing it changes them together.
        Dim font = 23

        ' De acordo com a coordenação os campos abaixo como a quantidade de letras deles será pequena, porque possui poucas aulas, foi concordado de alterar de 10 para 23 letras a mesma

        d.AddTextBox(TextBox92.Name, font, decrementFontSize:=2)
        d.AddTextBox(TextBox122.Name, font, decrementFontSize:=2)
        d.AddTextBox(TextBox68.Name, font, decrementFontSize:=2)

        ' Por fim define o datasource
        DataSource = Source

    End Sub

#Region "Formula"

    Partial Public Class Formula

        ''' <summary>
        ''' The default "AN11" is always overwritten, because the constructor assigns idrelatorio.
        ''' </summary>
        Public Property IDRelatorio As String = "AN11"
        Public Property AnoLetivo As String
        Public Property Ano As String
        Public Property Periodo As String
        Public Property Turma As String
        Public Property Escola As String

        ''' <summary>
        ''' AddRows fills this list, and the aMaisDe properties read the headers of its first row.
        ''' </summary>
        Public Property Notas As New List(Of Nota)
        ''' <summary>
        ''' This flag is separate from Nota.ComSombreado, which defaults to True on each row.
        ''' </summary>
        Public Property ComSombreado As Boolean = False
        Public Property MostraEstatistica As Boolean = False

        ''' <summary>
        ''' Only the first row's headers are checked, so every row is assumed to carry the same
        ''' headers. With no rows added, this is False. For example, six subjects make this True
        ''' and aMaisDe8Disciplinas False.
        ''' </summary>
        ReadOnly Property aMaisDe4Disciplinas As Boolean
            Get
                Return Notas.Any AndAlso Not String.IsNullOrWhiteSpace(Notas(0).Disc5doCabecalho)
            End Get
        End Property

        ''' <summary>
        ''' Same first-row rule as aMaisDe4Disciplinas, checked on Disc9. For example, nine filled
        ''' headers make this True.
        ''' </summary>
        ReadOnly Property aMaisDe8Disciplinas As Boolean
            Get
                Return Notas.Any AndAlso Not String.IsNullOrWhiteSpace(Notas(0).Disc9doCabecalho)
            End Get
        End Property

        ''' <summary>
        ''' For example, thirteen filled headers make this True while aMaisDe16Disciplinas stays
        ''' False.
        ''' </summary>
        ReadOnly Property aMaisDe12Disciplinas As Boolean
            Get
                Return Notas.Any AndAlso Not String.IsNullOrWhiteSpace(Notas(0).Disc13doCabecalho)
            End Get
        End Property

        ''' <summary>
        ''' Disc17 is checked, and with 18 header slots, True means one or two more subjects beyond
        ''' sixteen.
        ''' </summary>
        ReadOnly Property aMaisDe16Disciplinas As Boolean
            Get
                Return Notas.Any AndAlso Not String.IsNullOrWhiteSpace(Notas(0).Disc17doCabecalho)
            End Get
        End Property

        ' Legendas
        Property Legenda As String

        ' Responsaveis
        Public Property TituloSecretario As String
        Public Property Secretario As String
        Public Property DTNome As String
        Public Property TituloDocente As String
        Public Property NomeOrgaoGestao As String
        Public Property OrgaoGestao As String

        ''' <summary>
        ''' The constructor sets all four hide flags, so these defaults apply only to a Formula
        ''' built elsewhere.
        ''' </summary>
        Public Property EscondeData As Boolean = False
        Public Property EscondeDiretor As Boolean = False
        Public Property EscondeDT As Boolean = False
        Public Property EscondeSecretario As Boolean = False

        Public Property NomeColunaMFMFD As String
        ''' <summary>
        ''' Holds 18 header text slots. Because Nota inherits it, every row carries its own copy,
        ''' and only the first row's copy drives the aMaisDe properties.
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
            Public Property Disc17doCabecalho As String
            Public Property Disc18doCabecalho As String

        End Class

        Partial Public Class Nota
            Inherits Disciplina

            ''' <summary>
            ''' The placeholder of the report the row is given to, which its blank columns read.
            ''' </summary>
            Friend valor As String

            ''' <summary>
            ''' Each row defaults to True, independent of the Formula-level flag.
            ''' </summary>
            Public Property ComSombreado As Boolean = True

            ''' <summary>
            ''' Nine MAC fields and eight MT fields. Numbers 1 to 8 come in MAC and MT pairs, and
            ''' MAC9 has no MT partner.
            ''' </summary>
            Private _MAC1 As String
            Private _MT1 As String
            Private _MAC2 As String
            Private _MT2 As String
            Private _MAC3 As String
            Private _MT3 As String
            Private _MAC4 As String
            Private _MT4 As String
            Private _MAC5 As String
            Private _MT5 As String
            Private _MAC6 As String
            Private _MT6 As String
            Private _MAC7 As String
            Private _MT7 As String
            Private _MAC8 As String
            Private _MT8 As String
            Private _MAC9 As String

            Property MAC1 As String
                Get
                    ' The placeholder is written back into the field, so after the first read this
                    ' value no longer follows later changes to valor. Setting Nothing and
                    ' reading again gives the placeholder, never Nothing.
                    If _MAC1.NullOrWhiteSpace Then _MAC1 = valor
                    Return _MAC1
                End Get
                Set(value As String)
                    _MAC1 = value
                End Set
            End Property
            ''' <summary>
            ''' The same lazy fill as MAC1: a blank value is replaced by valor on first read and
            ''' stored.
            ''' </summary>
            Property MT1 As String
                Get
                    If _MT1.NullOrWhiteSpace Then _MT1 = valor
                    Return _MT1
                End Get
                Set(value As String)
                    _MT1 = value
                End Set
            End Property
            Property MAC2 As String
                Get
                    If _MAC2.NullOrWhiteSpace Then _MAC2 = valor
                    Return _MAC2
                End Get
                Set(value As String)
                    _MAC2 = value
                End Set
            End Property
            Property MT2 As String
                Get
                    If _MT2.NullOrWhiteSpace Then _MT2 = valor
                    Return _MT2
                End Get
                Set(value As String)
                    _MT2 = value
                End Set
            End Property
            Property MAC3 As String
                Get
                    If _MAC3.NullOrWhiteSpace Then _MAC3 = valor
                    Return _MAC3
                End Get
                Set(value As String)
                    _MAC3 = value
                End Set
            End Property
            Property MT3 As String
                Get
                    If _MT3.NullOrWhiteSpace Then _MT3 = valor
                    Return _MT3
                End Get
                Set(value As String)
                    _MT3 = value
                End Set
            End Property
            Property MAC4 As String
                Get
                    If _MAC4.NullOrWhiteSpace Then _MAC4 = valor
                    Return _MAC4
                End Get
                Set(value As String)
                    _MAC4 = value
                End Set
            End Property
            Property MT4 As String
                Get
                    If _MT4.NullOrWhiteSpace Then _MT4 = valor
                    Return _MT4
                End Get
                Set(value As String)
                    _MT4 = value
                End Set
            End Property
            ''' <summary>
            ''' From here to MAC9, every getter repeats the blank-to-placeholder rule, so a new
            ''' column added in the same style needs its own backing field and this getter form.
            ''' </summary>
            Property MAC5 As String
                Get
                    If _MAC5.NullOrWhiteSpace Then _MAC5 = valor
                    Return _MAC5
                End Get
                Set(value As String)
                    _MAC5 = value
                End Set
            End Property
            Property MT5 As String
                Get
                    If _MT5.NullOrWhiteSpace Then _MT5 = valor
                    Return _MT5
                End Get
                Set(value As String)
                    _MT5 = value
                End Set
            End Property
            Property MAC6 As String
                Get
                    If _MAC6.NullOrWhiteSpace Then _MAC6 = valor
                    Return _MAC6
                End Get
                Set(value As String)
                    _MAC6 = value
                End Set
            End Property
            Property MT6 As String
                Get
                    If _MT6.NullOrWhiteSpace Then _MT6 = valor
                    Return _MT6
                End Get
                Set(value As String)
                    _MT6 = value
                End Set
            End Property
            Property MAC7 As String
                Get
                    If _MAC7.NullOrWhiteSpace Then _MAC7 = valor
                    Return _MAC7
                End Get
                Set(value As String)
                    _MAC7 = value
                End Set
            End Property
            Property MT7 As String
                Get
                    If _MT7.NullOrWhiteSpace Then _MT7 = valor
                    Return _MT7
                End Get
                Set(value As String)
                    _MT7 = value
                End Set
            End Property
            Property MAC8 As String
                Get
                    If _MAC8.NullOrWhiteSpace Then _MAC8 = valor
                    Return _MAC8
                End Get
                Set(value As String)
                    _MAC8 = value
                End Set
            End Property
            Property MT8 As String
                Get
                    If _MT8.NullOrWhiteSpace Then _MT8 = valor
                    Return _MT8
                End Get
                Set(value As String)
                    _MT8 = value
                End Set
            End Property
            ''' <summary>
            ''' The last cell column. Reading it on a row that has not yet passed through AddRows
            ''' stores whatever valor holds at that moment.
            ''' </summary>
            Property MAC9 As String
                Get
                    If _MAC9.NullOrWhiteSpace Then _MAC9 = valor
                    Return _MAC9
                End Get
                Set(value As String)
                    _MAC9 = value
                End Set
            End Property

        End Class

    End Class

#End Region

End Class
End Namespace

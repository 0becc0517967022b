' Builds a Telerik student report whose data source is a Formula object. The constructor fills the
' report-wide header fields and an HTML legend. Rows of marks are then added through AddRow,
' AddRows or AddSource, and SetToReport binds Source as the DataSource. Each row is a Nota: it
' carries discipline column headers through Disciplina and returns the report's fallback text
' valor for any blank mark. AddRows and SetCabecalhoDaTabela copy that fallback into rows, and a
' row needs it before its mark getters are first read, because a getter stores the non-blank
' fallback it returns.
Imports Relatorios.Utils
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos
Partial Public Class AN15
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' WithEvents lets Handles clauses in the class bind to these text boxes' events.
    ''' </summary>
    Private WithEvents TextBox93 As Telerik.Reporting.TextBox
    Private WithEvents TextBox94 As Telerik.Reporting.TextBox
    Private WithEvents TextBox106 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Every argument is copied into the report or into Source, so the constructor does no data
    ''' access; rows arrive later through the Add methods.
    ''' </summary>
    Public Sub New(ByVal idrelatorio As String, ByVal anoLetivo As String, ByVal ano As String, ByVal escola As String, _
                   ByVal periodo As String, ByVal turma As String, ByVal legenda As String, ByVal tituloSecretario As String, _
                   ByVal secretario As String, ByVal dtNome As String, ByVal tituloDocente As String, ByVal nomeOrgaoGestao As String, _
                   ByVal orgaoGestao As String, ByVal escondeData As Boolean, ByVal escondeDiretor As Boolean, _
                   ByVal escondeDT As Boolean, ByVal escondeSecretario As Boolean, ByVal valorSeVazio As String, _
                   ByVal legendaAlineas As String, ByVal legendaObservacoes As String, ByVal titulo As String)
        InitializeComponent()
        ' valor is the report-wide text for empty marks; AddRows and SetCabecalhoDaTabela later
        ' push it into each Nota row.
        valor = valorSeVazio

        SetDadosComuns(Me)
        ' Only the title goes straight to a report control; the other header values travel through
        ' Source, the bound data object.
        txtTitulo.Value = titulo
        ' The initializer runs after Formula's constructor, so the idrelatorio argument overrides
        ' the "AN15" default and the passed flags override the False defaults.
        Source = New Formula With {.IDRelatorio = idrelatorio, .Ano = ano, .AnoLetivo = anoLetivo, .Escola = escola, .Turma = turma, _
                                   .TituloDocente = tituloDocente, .TituloSecretario = tituloSecretario, .DTNome = dtNome, _
                                   .NomeOrgaoGestao = nomeOrgaoGestao, .OrgaoGestao = orgaoGestao, .Secretario = secretario, _
                                   .EscondeData = escondeData, .EscondeDiretor = escondeDiretor, _
                                   .EscondeDT = escondeDT, .EscondeSecretario = escondeSecretario, .Periodo = periodo}

        ' Each part is added only when its input is non-empty; VB's = treats Nothing as equal to
        ' "", so a null legend is skipped too. Example: legenda "A", legendaAlineas "" and
        ' legendaObservacoes "B" give "<b>Legenda:</b> " & ToHtml("A") & ". <b>Obs:</b> " &
        ' ToHtml("B"). The observations part gets no trailing ". ".
        Source.Legenda = If(legenda = "", "", "<b>Legenda:</b> " & ToHtml(legenda) & ". ") & _
                         If(legendaAlineas = "", "", "<b>Alineas:</b> " & ToHtml(legendaAlineas) & ". ") & _
                         If(legendaObservacoes = "", "", "<b>Obs:</b> " & ToHtml(legendaObservacoes))

    End Sub


    Partial Public Class Formula

        ''' <summary>
        ''' Defaults here give a usable object when built with no initializer; the report's
        ''' constructor overwrites most of them.
        ''' </summary>
        Public Sub New()
            IDRelatorio = "AN15"
            ' Notas starts as an empty list, so AddRows can AddRange straight away and the two
            ' header checks below can call Any without a null test.
            Notas = New List(Of Nota)
            ' This flag is separate from Nota.ComSombreado, which defaults to True on each row.
            ComSombreado = False
            MostraEstatistica = False
            EscondeData = False
            EscondeDiretor = False
            EscondeDT = False
            EscondeSecretario = False
        End Sub

        Public Property IDRelatorio As String
        Public Property AnoLetivo As String
        Public Property Ano As String
        Public Property Periodo As String
        Public Property Turma As String
        Public Property Escola As String
        ''' <summary>
        ''' One Nota per student row; its first element also supplies the discipline headers that
        ''' the read-only properties test.
        ''' </summary>
        Public Property Notas As List(Of Nota)
        Public Property ComSombreado As Boolean
        Public Property MostraEstatistica As Boolean
        Public ReadOnly Property aMaisDe6Disciplinas As Boolean
            Get
                ' The headers are read from the first row only. An empty Notas gives False.
                Return Notas.Any AndAlso Not String.IsNullOrWhiteSpace(Notas(0).Disc6doCabecalho)
            End Get
        End Property
        Public ReadOnly Property aMaisDe12Disciplinas As Boolean
            Get
                ' True when the first row has a non-blank Disc11doCabecalho. Like the property
                ' above, it gives False when Notas is empty.
                Return Notas.Any AndAlso Not String.IsNullOrWhiteSpace(Notas(0).Disc11doCabecalho)
            End Get
        End Property
        Public Property Legenda As String
        Public Property TituloSecretario As String
        Public Property Secretario As String
        Public Property DTNome As String
        Public Property TituloDocente As String
        Public Property NomeOrgaoGestao As String
        Public Property OrgaoGestao As String
        Public Property EscondeData As Boolean
        Public Property EscondeDiretor As Boolean
        Public Property EscondeDT As Boolean
        Public Property EscondeSecretario As Boolean

        ''' <summary>
        ''' Holds one header text per discipline column, 18 in all. Nota inherits it, so every row
        ''' carries the headers, but Formula reads them from the first row only.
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
            ''' Per-row default of True, unlike the report-level ComSombreado in Formula, which
            ''' starts False.
            ''' </summary>
            Public Property ComSombreado As Boolean = True
            Public Property MAC1 As String
                Get
                    ' A null, empty or whitespace mark is replaced by the row's fallback and
                    ' stored. Later reads return that stored value even if valor changes
                    ' afterwards. Only the setter can change it again.
                    If _MAC1.NullOrWhiteSpace Then
                        _MAC1 = valor
                    End If
                    Return _MAC1
                End Get
                Set(value As String)
                    _MAC1 = value
                End Set
            End Property
            Public Property CPP1 As String
                Get
                    ' Same pattern as MAC1. If valor is itself Nothing or blank when read, the
                    ' field stays blank, so a later read picks up whatever valor holds then.
                    If _CPP1.NullOrWhiteSpace Then
                        _CPP1 = valor
                    End If
                    Return _CPP1
                End Get
                Set(value As String)
                    _CPP1 = value
                End Set
            End Property
            Public Property CT1 As String
                Get
                    ' Example: with _CT1 set to "  " and valor "n/a", the first read stores and
                    ' returns "n/a"; setting CT1 to "14" afterwards makes later reads return "14".
                    If _CT1.NullOrWhiteSpace Then
                        _CT1 = valor
                    End If
                    Return _CT1
                End Get
                Set(value As String)
                    _CT1 = value
                End Set
            End Property
            Public Property MAC2 As String
                Get
                    ' MAC, CPP and CT repeat the same fallback getter for each numbered column,
                    ' from 1 up to MAC7 and CPP7.
                    If _MAC2.NullOrWhiteSpace Then
                        _MAC2 = valor
                    End If
                    Return _MAC2
                End Get
                Set(value As String)
                    _MAC2 = value
                End Set
            End Property
            Public Property CPP2 As String
                Get
                    If _CPP2.NullOrWhiteSpace Then
                        _CPP2 = valor
                    End If
                    Return _CPP2
                End Get
                Set(value As String)
                    _CPP2 = value
                End Set
            End Property
            Public Property CT2 As String
                Get
                    If _CT2.NullOrWhiteSpace Then
                        _CT2 = valor
                    End If
                    Return _CT2
                End Get
                Set(value As String)
                    _CT2 = value
                End Set
            End Property
            Public Property MAC3 As String
                Get
                    If _MAC3.NullOrWhiteSpace Then
                        _MAC3 = valor
                    End If
                    Return _MAC3
                End Get
                Set(value As String)
                    _MAC3 = value
                End Set
            End Property
            Public Property CPP3 As String
                Get
                    If _CPP3.NullOrWhiteSpace Then
                        _CPP3 = valor
                    End If
                    Return _CPP3
                End Get
                Set(value As String)
                    _CPP3 = value
                End Set
            End Property
            Public Property CT3 As String
                Get
                    If _CT3.NullOrWhiteSpace Then
                        _CT3 = valor
                    End If
                    Return _CT3
                End Get
                Set(value As String)
                    _CT3 = value
                End Set
            End Property
            Public Property MAC4 As String
                Get
                    If _MAC4.NullOrWhiteSpace Then
                        _MAC4 = valor
                    End If
                    Return _MAC4
                End Get
                Set(value As String)
                    _MAC4 = value
                End Set
            End Property
            Public Property CPP4 As String
                Get
                    If _CPP4.NullOrWhiteSpace Then
                        _CPP4 = valor
                    End If
                    Return _CPP4
                End Get
                Set(value As String)
                    _CPP4 = value
                End Set
            End Property
            Public Property CT4 As String
                Get
                    If _CT4.NullOrWhiteSpace Then
                        _CT4 = valor
                    End If
                    Return _CT4
                End Get
                Set(value As String)
                    _CT4 = value
                End Set
            End Property
            Public Property MAC5 As String
                Get
                    If _MAC5.NullOrWhiteSpace Then
                        _MAC5 = valor
                    End If
                    Return _MAC5
                End Get
                Set(value As String)
                    _MAC5 = value
                End Set
            End Property
            Public Property CPP5 As String
                Get
                    If _CPP5.NullOrWhiteSpace Then
                        _CPP5 = valor
                    End If
                    Return _CPP5
                End Get
                Set(value As String)
                    _CPP5 = value
                End Set
            End Property
            Public Property CT5 As String
                Get
                    If _CT5.NullOrWhiteSpace Then
                        _CT5 = valor
                    End If
                    Return _CT5
                End Get
                Set(value As String)
                    _CT5 = value
                End Set
            End Property
            Public Property MAC6 As String
                Get
                    If _MAC6.NullOrWhiteSpace Then
                        _MAC6 = valor
                    End If
                    Return _MAC6
                End Get
                Set(value As String)
                    _MAC6 = value
                End Set
            End Property
            Public Property CPP6 As String
                Get
                    If _CPP6.NullOrWhiteSpace Then
                        _CPP6 = valor
                    End If
                    Return _CPP6
                End Get
                Set(value As String)
                    _CPP6 = value
                End Set
            End Property
            Public Property CT6 As String
                Get
                    If _CT6.NullOrWhiteSpace Then
                        _CT6 = valor
                    End If
                    Return _CT6
                End Get
                Set(value As String)
                    _CT6 = value
                End Set
            End Property
            Public Property MAC7 As String
                Get
                    If _MAC7.NullOrWhiteSpace Then
                        _MAC7 = valor
                    End If
                    Return _MAC7
                End Get
                Set(value As String)
                    _MAC7 = value
                End Set
            End Property
            Public Property CPP7 As String
                Get
                    If _CPP7.NullOrWhiteSpace Then
                        _CPP7 = valor
                    End If
                    Return _CPP7
                End Get
                Set(value As String)
                    _CPP7 = value
                End Set
            End Property
            ''' <summary>
            ''' Backing stores for the properties above. A getter's fallback writes these fields as
            ''' well as the setters, so they are not plain mirrors of what was assigned.
            ''' </summary>
            Private _MAC1 As String
            Private _CPP1 As String
            Private _CT1 As String
            Private _MAC2 As String
            Private _CPP2 As String
            Private _CT2 As String
            Private _MAC3 As String
            Private _CPP3 As String
            Private _CT3 As String
            Private _MAC4 As String
            Private _CPP4 As String
            Private _CT4 As String
            Private _MAC5 As String
            Private _CPP5 As String
            Private _CT5 As String
            Private _MAC6 As String
            Private _CPP6 As String
            Private _CT6 As String
            Private _MAC7 As String
            Private _CPP7 As String
            Private _CT7 As String
            Private _MAC8 As String
            Private _CPP8 As String
            Private _CT8 As String
            Private _MAC9 As String
            Private _CPP9 As String
            Private _CT9 As String
            Private _MAC10 As String
            Private _CPP10 As String
            Private _CT10 As String
            Private _MAC11 As String
            Private _CPP11 As String
            Private _CT11 As String
            Private _MAC12 As String
            Private _CPP12 As String
            Private _CT12 As String
            Private _MAC13 As String
            Private _CPP13 As String
            Private _CT13 As String
            Private _MAC14 As String
            Private _CPP14 As String
            Private _CT14 As String
            Private _MAC15 As String
            Private _CPP15 As String
            Private _CT15 As String
            Private _MAC16 As String
            Private _CPP16 As String
            Private _CT16 As String
            Private _MAC17 As String
            Private _CPP17 As String
            Private _CT17 As String
            Private _MAC18 As String
            Private _CPP18 As String
            Private _CT18 As String
            Private _FT1 As String
            Private _FT2 As String
            Private _FT3 As String
            Private _FT4 As String
            Private _FT5 As String
            Private _FT6 As String
            Private _FT7 As String
            Private _FT8 As String
            Private _FT9 As String
            Private _FT10 As String
            Private _FT11 As String
            Private _FT12 As String
            Private _FT13 As String
            Private _FT14 As String
            Private _FT15 As String
            Private _FT16 As String
            Private _FI1 As String
            Private _FI2 As String
            Private _FI3 As String
            Private _FI4 As String
            Private _FI5 As String
            Private _FI6 As String
            Private _FI7 As String
            Private _FI8 As String
            Private _FI9 As String
            Private _FI10 As String
            Private _FI11 As String
            Private _FI12 As String
            Private _FI13 As String
            Private _FI14 As String
            Private _FI15 As String
            Private _FI16 As String
            Private _FI17 As String
            Private _FI18 As String
            Private _FT17 As String
            Private _FT18 As String
            Private _CAP1 As String
            Private _CAP2 As String
            Private _CAP3 As String
            Private _CAP4 As String
            Private _CAP5 As String
            Private _CAP6 As String
            Private _CAP7 As String
            Private _CAP8 As String
            Private _CAP9 As String
            Private _CAP10 As String
            Private _CAP11 As String
            Private _CAP12 As String
            Private _CAP13 As String
            Private _CAP14 As String
            Private _CAP15 As String
            Private _CAP16 As String
            Private _CAP17 As String
            Private _CAP18 As String


        End Class
    End Class
   ''' <summary>
   ''' Prepares the header row item from the report's rows. Assigning valor first means any of
   ''' item's mark getters read from here on fall back to this report's text rather than to Nothing.
   ''' </summary>
   Public Sub SetCabecalhoDaTabela(ByVal item As Formula.Nota)
        ' The tuple pairs the String type with this report's fallback.
        item.valor = valor
        item.FillPropertiesValues(Source.Notas, Tuple.Create(Of Type, Object)(GetType(String), valor))
    End Sub
    ''' <summary>
    ''' Wraps the single row in an array so the fallback is applied through the same path as bulk
    ''' adds.
    ''' </summary>
    Public Sub AddRow(item As Formula.Nota)
        AddRows({item})
    End Sub

    Public Sub AddRows(items As IEnumerable(Of Formula.Nota))
        ' Rows are appended in the given order; duplicates are not checked, so the same Nota
        ' passed twice appears twice in the report.
        Source.Notas.AddRange(items)
        ' This loops over the whole list, not just the new items, so earlier rows get the current
        ' valor again. Rows whose getters already stored a non-blank fallback keep that stored
        ' text.
        Source.Notas.ForEach(Sub(n) n.valor = valor)
    End Sub

    ''' <summary>
    ''' Each DataTable row becomes a Nota through the ToTypedList extension and then goes through
    ''' AddRows, so converted rows receive the fallback like hand-built ones.
    ''' </summary>
    Public Sub AddSource(tabela As System.Data.DataTable)
        AddRows(tabela.ToTypedList(Of Formula.Nota))
    End Sub

    ''' <summary>
    ''' Final step before rendering: it registers the text boxes whose font may shrink and then
    ''' binds Source. Rows and valor should already be set, since binding is what lets the report
    ''' read the mark getters.
    ''' </summary>
    Public Sub SetToReport()
        Dim decreaser = New DecreaseFontSize(Me)
        ' 23 is the per-line character count shared by the three numbered text boxes below.
        Dim numberOfCharsInOneLine As Integer = 23
        ' This box is found by its name as a string, with limits 3 and 1, while the others pass
        ' their control's Name property.
        decreaser.AddTextBox("txtAbcenses", 3, 1)
        decreaser.AddTextBox(TextBox92.Name, numberOfCharsInOneLine, 2)
        decreaser.AddTextBox(TextBox122.Name, numberOfCharsInOneLine, 2)
        decreaser.AddTextBox(TextBox68.Name, numberOfCharsInOneLine, 2)
        ' Source is bound last, after the font reducer is set up, and is the same Formula object
        ' the Add methods fill.
        DataSource = Source
    End Sub
End Class
End Namespace

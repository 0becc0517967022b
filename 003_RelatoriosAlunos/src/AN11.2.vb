' Builds the AN11 student marks report. The constructor fills a Formula object with header,
' signature and visibility data and a combined legend. The Add methods append Nota rows to its
' Notas list, and SetToReport adjusts font sizes and binds the Formula as the report's data
' source. A placeholder string given to the constructor is copied onto each row, and every blank
' mark getter returns it in place of the empty value. SetCabecalhoDaTabela hands a header row and
' the current rows to a shared helper along with that placeholder. SetToReport is the only method
' here that assigns DataSource.
Imports MilaLia.Core
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos
Partial Public Class AN11
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Declared WithEvents, so methods elsewhere in the partial class can handle their events with
    ''' Handles clauses.
    ''' </summary>
    Private WithEvents TextBox200 As Telerik.Reporting.TextBox
    Private WithEvents TextBox201 As Telerik.Reporting.TextBox
    Private WithEvents TextBox202 As Telerik.Reporting.TextBox
    Private WithEvents TextBox203 As Telerik.Reporting.TextBox
    Private WithEvents TextBox204 As Telerik.Reporting.TextBox
    Private WithEvents TextBox205 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Takes every header, signature and visibility value as a string or flag and stores it on a
    ''' new Formula. Nothing is validated, so Nothing or empty values pass straight to the report
    ''' fields.
    ''' </summary>
    Sub New(ByVal idrelatorio As String _
            , ByVal anoLetivo As String _
            , ByVal ano As String _
            , ByVal escola As String _
            , ByVal periodo As String _
            , ByVal turma As String _
            , ByVal legenda As String _
            , ByVal tituloSecretario As String _
            , ByVal secretario As String _
            , ByVal dtNome As String _
            , ByVal tituloDocente As String _
            , ByVal nomeOrgaoGestao As String _
            , ByVal orgaoGestao As String _
            , ByVal escondeData As Boolean _
            , ByVal escondeDiretor As Boolean _
            , ByVal escondeDT As Boolean _
            , ByVal escondeSecretario As Boolean _
            , ByVal valorSeVazio As String _
            , ByVal legendaAlineas As String _
            , ByVal legendaObservacoes As String _
            , ByVal titulo As String)

        'Inicialização chamada pelo designer
        InitializeComponent()

        ' This must be set before any row is added or the header row is given: they take it.
        valor = valorSeVazio

        ' Called after InitializeComponent, so the designer-created controls already exist when
        ' the report is handed to the shared helper.
        Utils.SetDadosComuns(Me)

        ' The title goes straight to the control rather than through Formula, so it does not
        ' depend on the data binding done in SetToReport.
        Me.txtTitulo.Value = titulo


        'Inicialização do relatório com as fórmulas correspondentes aos TextBox existentes   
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
        .EscondeData = escondeData,
        .EscondeDiretor = escondeDiretor,
        .EscondeDT = escondeDT,
        .EscondeSecretario = escondeSecretario,
        .Periodo = periodo}

        ' Each of the three parts is added only when its text is not empty, and in VB a Nothing
        ' string also equals "", so it is skipped too. For example, legenda "A" with the other two
        ' empty gives "<b>Legenda:</b> " followed by the ToHtml form of "A" and ". ". The Obs part
        ' has no trailing period.
        Me.Source.Legenda = If(legenda = "", "", "<b>Legenda:</b> " & legenda.ToHtml & ". ") _
            & If(legendaAlineas = "", "", "<b>Alineas:</b> " & legendaAlineas.ToHtml & ". ") _
            & If(legendaObservacoes = "", "", "<b>Obs:</b> " & legendaObservacoes.ToHtml)

    End Sub

    ''' <summary>
    ''' Prepares a header row. It takes the current placeholder first, and then the helper receives
    ''' the row, every row already in Notas, and a pairing of the String type with the placeholder.
    ''' Rows added afterwards are not part of that call.
    ''' </summary>
    Sub SetCabecalhoDaTabela(ByVal item As Formula.Nota)
        item.valor = valor
        Utils.FillPropertiesValues(Of Formula.Nota, Formula.Nota)(item, Me.Source.Notas, New Tuple(Of Type, Object)() {Tuple.Create(Of Type, Object)(GetType(String), valor)})
    End Sub

    Sub AddRow(ByVal item As Formula.Nota)
        ' Wraps the single row in a one-element array, so the placeholder assignment lives only in
        ' AddRows.
        Me.AddRows(New Formula.Nota() {item})
    End Sub

    Sub AddRows(ByVal items As IEnumerable(Of Formula.Nota))
        Me.Source.Notas.AddRange(items)
        ' Assigns the placeholder to every row in the list, not only the new ones, so three AddRow
        ' calls make 1 + 2 + 3 = 6 assignments.
        Me.Source.Notas.ForEach(Sub(n) n.valor = valor)
    End Sub

    Sub AddSource(ByVal source As DataTable)
        ' The ToTypedList extension turns the table into Nota objects, which then go through
        ' AddRows and so receive the placeholder like any other row.
        AddRows(source.ToTypedList(Of Formula.Nota))
    End Sub

    Sub SetToReport()
        With New DecreaseFontSize(Me)
            ' "txtAbcenses" is a literal name that must match the designer control by hand, while
            ' the other three names come from the fields' Name property and follow a rename.
            .AddTextBox("txtAbcenses", 3, 1)

            ' This local Integer hides the placeholder field inside this method. It has
            ' nothing to do with blank marks.
            Dim valor = 23

            .AddTextBox(Me.TextBox92.Name, valor, 2)
            .AddTextBox(Me.TextBox122.Name, valor, 2)
            .AddTextBox(Me.TextBox68.Name, valor, 2)
        End With

        ' Binds the single Formula instance, so report expressions read its properties, including
        ' Notas and the two derived flags.
        Me.DataSource = Me.Source

    End Sub


    Partial Public Class Formula
        ''' <summary>
        ''' The constructor always overwrites this default with its idrelatorio argument, even when
        ''' that is Nothing, so "AN11" only survives for a Formula created some other way.
        ''' </summary>
        Public Property IDRelatorio As String = "AN11"
        Public Property AnoLetivo As String
        Public Property Ano As String
        Public Property Periodo As String
        Public Property Turma As String
        Public Property Escola As String
        ''' <summary>
        ''' Created together with the object, so AddRange in AddRows never meets a null list.
        ''' </summary>
        Public Property Notas As New List(Of Nota)
        Public Property ComSombreado As Boolean = False
        Public Property MostraEstatistica As Boolean = False
        Public ReadOnly Property aMaisDe6Disciplinas As Boolean
            Get
                ' Only the first row's headers are read, and an empty Notas gives False.
                ' A non-blank seventh header means more than six subjects.
                Return Me.Notas.Any AndAlso Not String.IsNullOrWhiteSpace(Me.Notas(0).Disc7doCabecalho)
            End Get
        End Property
        ''' <summary>
        ''' Same test one step further: a non-blank thirteenth header on the first row means more
        ''' than twelve subjects, and Nothing or whitespace counts as absent.
        ''' </summary>
        Public ReadOnly Property aMaisDe12Disciplinas As Boolean
            Get
                Return Me.Notas.Any AndAlso Not String.IsNullOrWhiteSpace(Me.Notas(0).Disc13doCabecalho)
            End Get
        End Property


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
        ''' Holds header names for up to eighteen subject columns. Each Nota inherits them, but only
        ''' the first row's values are read by the two flags above.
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
            ''' Backing fields start as Nothing, so every mark reads as the placeholder until a
            ''' non-blank value is set.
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

            ''' <summary>
            ''' Defaults to True per row, while the Formula property of the same name defaults to
            ''' False; the two are separate values.
            ''' </summary>
            Public Property ComSombreado As Boolean = True

            ''' <summary>
            ''' Every mark getter follows this pattern. A blank mark is replaced by the placeholder
            ''' and written back into the field, so the first read fixes the value. A later change
            ''' to valor does not alter a mark already read.
            ''' </summary>
            Public Property MAC1 As String
                Get
                    If _MAC1.NullOrWhiteSpace() Then _MAC1 = valor
                    Return _MAC1
                End Get
                Set(value As String)
                    ' Stores the value as given, so setting a blank mark makes the next read
                    ' replace it with the placeholder again.
                    _MAC1 = value
                End Set
            End Property
            Public Property CPP1 As String
                Get
                    If _CPP1.NullOrWhiteSpace() Then _CPP1 = valor
                    Return _CPP1
                End Get
                Set(value As String)
                    _CPP1 = value
                End Set
            End Property
            Public Property CT1 As String
                Get
                    If _CT1.NullOrWhiteSpace() Then _CT1 = valor
                    Return _CT1
                End Get
                Set(value As String)
                    _CT1 = value
                End Set
            End Property
            Public Property MAC2 As String
                Get
                    If _MAC2.NullOrWhiteSpace() Then _MAC2 = valor
                    Return _MAC2
                End Get
                Set(value As String)
                    _MAC2 = value
                End Set
            End Property
            Public Property CPP2 As String
                Get
                    If _CPP2.NullOrWhiteSpace() Then _CPP2 = valor
                    Return _CPP2
                End Get
                Set(value As String)
                    _CPP2 = value
                End Set
            End Property
            Public Property CT2 As String
                Get
                    If _CT2.NullOrWhiteSpace() Then _CT2 = valor
                    Return _CT2
                End Get
                Set(value As String)
                    _CT2 = value
                End Set
            End Property
            Public Property MAC3 As String
                Get
                    If _MAC3.NullOrWhiteSpace() Then _MAC3 = valor
                    Return _MAC3
                End Get
                Set(value As String)
                    _MAC3 = value
                End Set
            End Property
            Public Property CPP3 As String
                Get
                    If _CPP3.NullOrWhiteSpace() Then _CPP3 = valor
                    Return _CPP3
                End Get
                Set(value As String)
                    _CPP3 = value
                End Set
            End Property
            Public Property CT3 As String
                Get
                    If _CT3.NullOrWhiteSpace() Then _CT3 = valor
                    Return _CT3
                End Get
                Set(value As String)
                    _CT3 = value
                End Set
            End Property
            Public Property MAC4 As String
                Get
                    If _MAC4.NullOrWhiteSpace() Then _MAC4 = valor
                    Return _MAC4
                End Get
                Set(value As String)
                    _MAC4 = value
                End Set
            End Property
            Public Property CPP4 As String
                Get
                    If _CPP4.NullOrWhiteSpace() Then _CPP4 = valor
                    Return _CPP4
                End Get
                Set(value As String)
                    _CPP4 = value
                End Set
            End Property
            Public Property CT4 As String
                Get
                    If _CT4.NullOrWhiteSpace() Then _CT4 = valor
                    Return _CT4
                End Get
                Set(value As String)
                    _CT4 = value
                End Set
            End Property
            Public Property MAC5 As String
                Get
                    If _MAC5.NullOrWhiteSpace() Then _MAC5 = valor
                    Return _MAC5
                End Get
                Set(value As String)
                    _MAC5 = value
                End Set
            End Property
            Public Property CPP5 As String
                Get
                    If _CPP5.NullOrWhiteSpace() Then _CPP5 = valor
                    Return _CPP5
                End Get
                Set(value As String)
                    _CPP5 = value
                End Set
            End Property
            Public Property CT5 As String
                Get
                    If _CT5.NullOrWhiteSpace() Then _CT5 = valor
                    Return _CT5
                End Get
                Set(value As String)
                    _CT5 = value
                End Set
            End Property
            Public Property MAC6 As String
                Get
                    If _MAC6.NullOrWhiteSpace() Then _MAC6 = valor
                    Return _MAC6
                End Get
                Set(value As String)
                    _MAC6 = value
                End Set
            End Property
            Public Property CPP6 As String
                Get
                    If _CPP6.NullOrWhiteSpace() Then _CPP6 = valor
                    Return _CPP6
                End Get
                Set(value As String)
                    _CPP6 = value
                End Set
            End Property
        End Class
    End Class
End Class
End Namespace

' Builds a Telerik report of student marks by subject, with twenty MFD and eight EXA mark columns
' per row. The constructor fills a Formula object with school, class and signature settings and an
' HTML legend. Callers then add Nota rows through AddRow, AddRows or AddSource; all of them go
' through AddRows, which gives each row the report's placeholder in its valor field. SetToReport
' adjusts the font settings of three text boxes and then binds Formula as the report's DataSource,
' so it belongs after the rows are in. Each Nota getter puts the placeholder in place of a blank
' mark when the mark is read, and the Formula flags for more than five, ten or fifteen subjects
' read only the first row's headers.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Reporting
Imports Relatorios.Common
Imports MilaLia.Core
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data
Imports MilaLia.Core.Extensions.List
Imports MilaLia.Core.Extensions.StringExt

Namespace Relatorios.Alunos
Partial Public Class AN27_2025
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' This report's placeholder, which its rows and header row are given.
    ''' </summary>
    Friend valor As String

    ''' <summary>
    ''' Holds every value the report binds to. It is created once in the constructor, filled by
    ''' AddRows through its Notas list, and given to DataSource in SetToReport.
    ''' </summary>
    Private Source As Formula

    Public Sub New(idrelatorio As String, anoLetivo As String, ano As String, escola As String, turma As String, legenda As String,
                   dtNome As String, tituloDocente As String, nomeOrgaoGestao As String, escondeDiretor As Boolean, escondeDT As Boolean, _
                   valorSeVazio As String, legendaAlineas As String, legendaObservacoes As String, titulo As String, mostraAssinaturaJuri As Boolean)

        InitializeComponent()
        ' This is assigned before any row is added because the rows and SetCabecalhoDaTabela take
        ' valor, which every mark getter reads.
        valor = valorSeVazio
        SetDadosComuns(Me)
        txtTitulo.Value = titulo

        ' The object initializer runs after Formula's own constructor. So IDRelatorio,
        ' EscondeDiretor and EscondeDT from the arguments replace the "AN27A" and False defaults,
        ' while ComSombreado and MostraEstatistica keep False.
        Source = New Formula With {
            .IDRelatorio = idrelatorio,
            .Ano = ano,
            .AnoLetivo = anoLetivo,
            .Escola = escola,
            .Turma = turma,
            .TituloDocente = tituloDocente,
            .DTNome = dtNome,
            .NomeOrgaoGestao = nomeOrgaoGestao,
            .EscondeDiretor = escondeDiretor,
            .EscondeDT = escondeDT
            }

        ' Each of the three parts is left out when its argument is empty. In VB, Nothing = "" is
        ' True, so a Nothing argument is also left out and ToHtml is never called on it, while a
        ' string of spaces is kept. With only legenda "A" and legendaObservacoes "B", the result
        ' is "<b>Legenda:</b> " & "A".ToHtml() & ". <b>Obs:</b> " & "B".ToHtml(). The Obs part
        ' gets no closing period.
        Source.Legenda = If(legenda = "", "", "<b>Legenda:</b> " & legenda.ToHtml() & ". ") +
                         If(legendaAlineas = "", "", "<b>Alineas:</b> " & legendaAlineas.ToHtml() & ". ") +
                         If(legendaObservacoes = "", "", "<b>Obs:</b> " & legendaObservacoes.ToHtml())
        ' Takes the logo bitmap from the project's embedded resources and turns it into the
        ' picture box value through Utils.ImagemDeBitmap.
        LogoAngola.Value = Utils.ImagemDeBitmap(My.Resources.governo_ang)
        ' The jury signature panel is shown only when the caller passes True.
        PanelCorpoJuri.Visible = mostraAssinaturaJuri
    End Sub

    ''' <summary>
    ''' Sets the row's placeholder, then passes FillPropertiesValues the current row list and a pair
    ''' that ties the String type to valor. This method does not append item to Source.Notas. Called
    ''' before any AddRows call, it passes an empty list.
    ''' </summary>
    Public Sub SetCabecalhoDaTabela(item As Formula.Nota)
        ' Receives Source.Notas together with the String type paired with valor. It depends
        ' on the rows already added and on the placeholder set in the constructor.
        item.valor = valor
        item.FillPropertiesValues(Source.Notas, {Tuple.Create(Of Type, Object)(GetType(String), valor)})
    End Sub

    ''' <summary>
    ''' Wraps the single row in a one-element array, so a single row and a batch take the same path.
    ''' </summary>
    Public Sub AddRow(item As Formula.Nota)
        AddRows({item})
    End Sub
    ''' <summary>
    ''' Appends the rows, then gives every row in Notas, old and new, the report's current
    ''' placeholder.
    ''' </summary>
    Public Sub AddRows(items As IEnumerable(Of Formula.Nota))
        Source.Notas.AddRange(items)
        ' The loop covers the whole list, not only the new items. After adding three rows and then
        ' two, the second call sets valor on all five. Rows whose marks were already read keep the
        ' placeholder they stored, because the getters copy it into their fields. A Nothing
        ' element in items is appended first and then makes this lambda throw.
        Source.Notas.ForEach(Sub(n) n.valor = valor)
    End Sub
    Public Sub AddSource(source As DataTable)
        ' Converts the table rows to Nota objects with ToTypedList and sends them through AddRows,
        ' so they get the placeholder like rows added directly.
        Me.AddRows(source.ToTypedList(Of Formula.Nota)())
    End Sub

    Public Sub SetToReport()
        ' The first text box is named by a string, and the other two by their designer controls'
        ' Name. The numbers are passed to DecreaseFontSize as they stand.
        With New DecreaseFontSize(Me)
            .AddTextBox("txtAbcenses", 3, 1)
            .AddTextBox(TextBox92.Name, 15, 2)
            .AddTextBox(TextBox122.Name, 15, 2)
        End With

        ' Binding comes last, after the font changes. It gives the report the same Formula object
        ' whose Notas list the Add methods fill, so rows should be in place before the report
        ' renders.
        DataSource = Source
    End Sub

#Region "Classes Model "
    Partial Public Class Formula

        ''' <summary>
        ''' Defaults used when Formula is built with no initializer. The report constructor
        ''' overwrites IDRelatorio and the two Esconde flags right after this runs. Notas starts as
        ''' an empty list, so the subject-count flags return False until a row is added.
        ''' </summary>
        Public Sub New()
            IDRelatorio = "AN27A"
            Notas = New List(Of Formula.Nota)
            ComSombreado = False
            MostraEstatistica = False

            EscondeDiretor = False
            EscondeDT = False
        End Sub

        Public Property IDRelatorio As String
        Public Property AnoLetivo As String
        Public Property Ano As String
        Public Property Turma As String
        Public Property Escola As String
        ''' <summary>
        ''' Row list bound to the report. Notas(0) alone decides the three subject-count flags
        ''' below.
        ''' </summary>
        Public Property Notas As List(Of Nota)
        ''' <summary>
        ''' Starts False here, while each Nota sets its own ComSombreado to True in its constructor.
        ''' The two are separate properties.
        ''' </summary>
        Public Property ComSombreado As Boolean
        Public Property MostraEstatistica As Boolean
        ''' <summary>
        ''' True when the first row names a sixth subject header. Only Notas(0) is read, so headers
        ''' on later rows are ignored here. With no rows, this is False. A header made only of spaces
        ''' counts as absent.
        ''' </summary>
        Public ReadOnly Property aMaisDe5Disciplinas As Boolean
            Get
                Return If(Notas.Count = 0 OrElse String.IsNullOrWhiteSpace(Notas(0).Disc6doCabecalho), False, True)
            End Get
        End Property
        ''' <summary>
        ''' Applies the same rule as aMaisDe5Disciplinas to the first row's eleventh header. The
        ''' three flags are checked independently. A first row with only Disc16doCabecalho filled
        ''' gives aMaisDe15Disciplinas True while the other two stay False.
        ''' </summary>
        Public ReadOnly Property aMaisDe10Disciplinas As Boolean
            Get
                Return If(Notas.Count = 0 OrElse String.IsNullOrWhiteSpace(Notas(0).Disc11doCabecalho), False, True)
            End Get
        End Property
        ''' <summary>
        ''' Reads the first row's Disc16doCabecalho under the same rule.
        ''' </summary>
        Public ReadOnly Property aMaisDe15Disciplinas As Boolean
            Get
                Return If(Notas.Count = 0 OrElse String.IsNullOrWhiteSpace(Notas(0).Disc16doCabecalho), False, True)
            End Get
        End Property
        Public Property Legenda As String
        Public Property DTNome As String
        Public Property TituloDocente As String
        Public Property NomeOrgaoGestao As String
        Public Property EscondeDiretor As Boolean
        Public Property EscondeDT As Boolean

        ''' <summary>
        ''' Twenty header name slots. Nota inherits them, so every row carries its own copy of the
        ''' headers, yet Formula reads only the first row's sixth, eleventh and sixteenth.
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
            Public Property Disc19doCabecalho As String
            Public Property Disc20doCabecalho As String
        End Class

        Partial Public Class Nota
            Inherits Disciplina

            ''' <summary>
            ''' The placeholder of the report the row is given to, which its blank columns read.
            ''' </summary>
            Friend valor As String

            ''' <summary>
            ''' Backing fields for the twenty MFD marks. A getter may write the placeholder into its
            ''' field, so reading a mark can change this state.
            ''' </summary>
            Private _MFD1 As String
            Private _MFD2 As String
            Private _MFD3 As String
            Private _MFD4 As String
            Private _MFD5 As String
            Private _MFD6 As String
            Private _MFD7 As String
            Private _MFD8 As String
            Private _MFD9 As String
            Private _MFD10 As String
            Private _MFD11 As String
            Private _MFD12 As String
            Private _MFD13 As String
            Private _MFD14 As String
            Private _MFD15 As String
            Private _MFD16 As String
            Private _MFD17 As String
            Private _MFD18 As String
            Private _MFD19 As String
            Private _MFD20 As String
            ''' <summary>
            ''' There are only eight EXA backing fields, against twenty MFD ones.
            ''' </summary>
            Private _EXA1 As String
            Private _EXA2 As String
            Private _EXA3 As String
            Private _EXA4 As String
            Private _EXA5 As String
            Private _EXA6 As String
            Private _EXA7 As String
            Private _EXA8 As String

            ''' <summary>
            ''' Rows default to ComSombreado True. Any assignment made after construction replaces
            ''' it.
            ''' </summary>
            Public Sub New()
                ComSombreado = True
            End Sub

            Public Property ComSombreado As Boolean

            Public Property MFD1 As String
                Get
                    ' A blank field is replaced by valor on the first read, and the
                    ' placeholder is then kept in the field. Changing valor afterwards does
                    ' not alter marks that were already read. Setting a blank value makes the next
                    ' read store the placeholder again. Example: with a placeholder of "-", an
                    ' MFD1 of "" reads as "-", and so does Nothing.
                    If _MFD1.NullOrWhiteSpace() Then _MFD1 = valor
                    Return _MFD1
                End Get
                Set(value As String)
                    _MFD1 = value
                End Set
            End Property
            ''' <summary>
            ''' Works like MFD1; the same fill-on-read rule repeats unchanged through MFD20.
            ''' </summary>
            Public Property MFD2 As String
                Get
                    If _MFD2.NullOrWhiteSpace() Then _MFD2 = valor
                    Return _MFD2
                End Get
                Set(value As String)
                    _MFD2 = value
                End Set
            End Property
            Public Property MFD3 As String
                Get
                    If _MFD3.NullOrWhiteSpace() Then _MFD3 = valor
                    Return _MFD3
                End Get
                Set(value As String)
                    _MFD3 = value
                End Set
            End Property
            Public Property MFD4 As String
                Get
                    If _MFD4.NullOrWhiteSpace() Then _MFD4 = valor
                    Return _MFD4
                End Get
                Set(value As String)
                    _MFD4 = value
                End Set
            End Property
            Public Property MFD5 As String
                Get
                    If _MFD5.NullOrWhiteSpace() Then _MFD5 = valor
                    Return _MFD5
                End Get
                Set(value As String)
                    _MFD5 = value
                End Set
            End Property
            Public Property MFD6 As String
                Get
                    If _MFD6.NullOrWhiteSpace() Then _MFD6 = valor
                    Return _MFD6
                End Get
                Set(value As String)
                    _MFD6 = value
                End Set
            End Property
            Public Property MFD7 As String
                Get
                    If _MFD7.NullOrWhiteSpace() Then _MFD7 = valor
                    Return _MFD7
                End Get
                Set(value As String)
                    _MFD7 = value
                End Set
            End Property
            Public Property MFD8 As String
                Get
                    If _MFD8.NullOrWhiteSpace() Then _MFD8 = valor
                    Return _MFD8
                End Get
                Set(value As String)
                    _MFD8 = value
                End Set
            End Property
            Public Property MFD9 As String
                Get
                    If _MFD9.NullOrWhiteSpace() Then _MFD9 = valor
                    Return _MFD9
                End Get
                Set(value As String)
                    _MFD9 = value
                End Set
            End Property
            Public Property MFD10 As String
                Get
                    If _MFD10.NullOrWhiteSpace() Then _MFD10 = valor
                    Return _MFD10
                End Get
                Set(value As String)
                    _MFD10 = value
                End Set
            End Property
            Public Property MFD11 As String
                Get
                    If _MFD11.NullOrWhiteSpace() Then _MFD11 = valor
                    Return _MFD11
                End Get
                Set(value As String)
                    _MFD11 = value
                End Set
            End Property
            Public Property MFD12 As String
                Get
                    If _MFD12.NullOrWhiteSpace() Then _MFD12 = valor
                    Return _MFD12
                End Get
                Set(value As String)
                    _MFD12 = value
                End Set
            End Property
            Public Property MFD13 As String
                Get
                    If _MFD13.NullOrWhiteSpace() Then _MFD13 = valor
                    Return _MFD13
                End Get
                Set(value As String)
                    _MFD13 = value
                End Set
            End Property
            Public Property MFD14 As String
                Get
                    If _MFD14.NullOrWhiteSpace() Then _MFD14 = valor
                    Return _MFD14
                End Get
                Set(value As String)
                    _MFD14 = value
                End Set
            End Property
            Public Property MFD15 As String
                Get
                    If _MFD15.NullOrWhiteSpace() Then _MFD15 = valor
                    Return _MFD15
                End Get
                Set(value As String)
                    _MFD15 = value
                End Set
            End Property
            Public Property MFD16 As String
                Get
                    If _MFD16.NullOrWhiteSpace() Then _MFD16 = valor
                    Return _MFD16
                End Get
                Set(value As String)
                    _MFD16 = value
                End Set
            End Property
            Public Property MFD17 As String
                Get
                    If _MFD17.NullOrWhiteSpace() Then _MFD17 = valor
                    Return _MFD17
                End Get
                Set(value As String)
                    _MFD17 = value
                End Set
            End Property
            Public Property MFD18 As String
                Get
                    If _MFD18.NullOrWhiteSpace() Then _MFD18 = valor
                    Return _MFD18
                End Get
                Set(value As String)
                    _MFD18 = value
                End Set
            End Property
            Public Property MFD19 As String
                Get
                    If _MFD19.NullOrWhiteSpace() Then _MFD19 = valor
                    Return _MFD19
                End Get
                Set(value As String)
                    _MFD19 = value
                End Set
            End Property
            ''' <summary>
            ''' When valor is Nothing, as on a Nota built directly and never passed through AddRows
            ''' or SetCabecalhoDaTabela, a blank field is set to Nothing and read as Nothing.
            ''' </summary>
            Public Property MFD20 As String
                Get
                    If _MFD20.NullOrWhiteSpace() Then _MFD20 = valor
                    Return _MFD20
                End Get
                Set(value As String)
                    _MFD20 = value
                End Set
            End Property

            ''' <summary>
            ''' EXA getters follow the same rule as the MFD ones: a blank field takes the row's
            ''' valor when read and keeps it.
            ''' </summary>
            Public Property EXA1 As String
                Get
                    If _EXA1.NullOrWhiteSpace() Then _EXA1 = valor
                    Return _EXA1
                End Get
                Set(value As String)
                    _EXA1 = value
                End Set
            End Property
            Public Property EXA2 As String
                Get
                    If _EXA2.NullOrWhiteSpace() Then _EXA2 = valor
                    Return _EXA2
                End Get
                Set(value As String)
                    _EXA2 = value
                End Set
            End Property
            Public Property EXA3 As String
                Get
                    If _EXA3.NullOrWhiteSpace() Then _EXA3 = valor
                    Return _EXA3
                End Get
                Set(value As String)
                    _EXA3 = value
                End Set
            End Property
            Public Property EXA4 As String
                Get
                    If _EXA4.NullOrWhiteSpace() Then _EXA4 = valor
                    Return _EXA4
                End Get
                Set(value As String)
                    _EXA4 = value
                End Set
            End Property
            Public Property EXA5 As String
                Get
                    If _EXA5.NullOrWhiteSpace() Then _EXA5 = valor
                    Return _EXA5
                End Get
                Set(value As String)
                    _EXA5 = value
                End Set
            End Property
            Public Property EXA6 As String
                Get
                    If _EXA6.NullOrWhiteSpace() Then _EXA6 = valor
                    Return _EXA6
                End Get
                Set(value As String)
                    _EXA6 = value
                End Set
            End Property
            Public Property EXA7 As String
                Get
                    If _EXA7.NullOrWhiteSpace() Then _EXA7 = valor
                    Return _EXA7
                End Get
                Set(value As String)
                    _EXA7 = value
                End Set
            End Property
            ''' <summary>
            ''' EXA8 is the last exam column. Like the others, its setter stores the value
            ''' unchecked, and only the getter puts the placeholder in place of a blank.
            ''' </summary>
            Public Property EXA8 As String
                Get
                    If _EXA8.NullOrWhiteSpace() Then _EXA8 = valor
                    Return _EXA8
                End Get
                Set(value As String)
                    _EXA8 = value
                End Set
            End Property
        End Class
    End Class

#End Region

End Class
End Namespace

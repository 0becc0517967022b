' Configures a Telerik report of per-student marks. The constructor fills a Formula object with
' header values, an HTML legend and two hide flags, and stores the report's placeholder in valor.
' Rows of type Formula.Nota are appended through AddRow, AddRows or AddSource, and each path ends
' in AddRows, which copies valor into every row in Notas. Each MFD and EXA getter writes that
' placeholder into a blank field on its first read. Formula derives its aMaisDe flags from the
' first row's header slots. SetToReport registers text boxes for font reduction and binds the
' Formula as the data source.
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos
Partial Public Class AN27_2021
    Inherits Telerik.Reporting.Report


        ''' <summary>
        ''' Runs in this order: designer controls, placeholder, shared settings, title, Formula,
        ''' legend, logo, jury panel. The idrelatorio argument overrides the AN27A default of
        ''' Formula.IDRelatorio.
        ''' </summary>
        Public Sub New(idrelatorio As String,
                 anoLetivo As String,
                 ano As String,
                 escola As String,
                 turma As String,
                 legenda As String,
                 dtNome As String,
                 tituloDocente As String,
                 nomeOrgaoGestao As String,
                 escondeDiretor As Boolean,
                 escondeDT As Boolean,
                 valorSeVazio As String,
                 legendaAlineas As String,
                 legendaObservacoes As String,
                 titulo As String,
                 mostraAssinaturaJuri As Boolean)

            InitializeComponent()
        ' The rows take valor when added, and their getters read it when a blank mark is first
        ' read. Assign it here, before any row is added.
        valor = valorSeVazio
            ' Runs after InitializeComponent, so the designer-created items already exist when Me
            ' is passed.
            Utils.SetDadosComuns(Me)
            txtTitulo.Value = titulo

        ' Creates a new Formula whose Notas starts as an empty list from its initializer. Only the
        ' header fields and the two hide flags are set here.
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

        ' Each of the three parts is added only when its argument is non-empty, and each text goes
        ' through Utils.ToHtml. For example, legenda "A", legendaAlineas "" and legendaObservacoes
        ' "x" give "<b>Legenda:</b> A. " followed by "<b>Obs:</b> " and the converted "x". When
        ' all three are empty, Legenda is the empty string.
        Source.Legenda = If(legenda = "", "", "<b>Legenda:</b> " & Utils.ToHtml(legenda) & ". ") &
            If(legendaAlineas = "", "", "<b>Alineas:</b> " & Utils.ToHtml(legendaAlineas) & ". ") &
                If(legendaObservacoes = "", "", "<b>Obs:</b> " & Utils.ToHtml(legendaObservacoes))

        ' The embedded governo_ang bitmap resource is converted by Utils.ImagemDeBitmap before it
        ' is assigned to the logo item.
        LogoAngola.Value = Utils.ImagemDeBitmap(My.Resources.governo_ang)
        ' The jury signature panel is shown only when mostraAssinaturaJuri is True.
        PanelCorpoJuri.Visible = mostraAssinaturaJuri
    End Sub

    ''' <summary>
    ''' Only the rows already in Source.Notas at the time of this call are passed. The tuple pairs
    ''' the String type with this report's valor.
    ''' </summary>
    Public Sub SetCabecalhoDaTabela(item As Formula.Nota)
            ' The item takes this report's placeholder before the call. If any of its mark getters
            ' are read during FillPropertiesValues, blanks are then filled with this report's
            ' valor rather than Nothing.
            item.valor = valor
            Utils.FillPropertiesValues(item, Source.Notas, Tuple.Create(Of Type, Object)(GetType(String), valor))
        End Sub

        Public Sub AddRow(item As Formula.Nota)
            ' A single row goes through the same path as a batch, so it also receives valor.
            AddRows(New Formula.Nota() {item})
        End Sub

        Public Sub AddRows(items As IEnumerable(Of Formula.Nota))
            ' Rows are appended after any rows already present. A Nothing argument makes AddRange
            ' throw ArgumentNullException.
            Source.Notas.AddRange(items)
            ' Sets valor on every row in Notas, not only on the new ones. A row whose blank marks
            ' were already read keeps the placeholder it wrote then. A Nothing element in items
            ' makes this lambda throw.
            Source.Notas.ForEach(Sub(n) n.valor = valor)
        End Sub

        Public Sub AddSource(source As DataTable)
            ' ToTypedList converts the table into Nota objects. Sending them through AddRows gives
            ' each one valor, like rows added directly.
            AddRows(source.ToTypedList(Of Formula.Nota)())
        End Sub

        Public Sub SetToReport()

            ' Each AddTextBox call names a report item and passes two numbers whose meaning is
            ' defined by DecreaseFontSize.
            Dim decreaseFontSize = New DecreaseFontSize(Me)

            ' This item is named by a string literal, unlike the other two, which use their
            ' control's Name. Renaming that control is therefore not caught at compile time.
            decreaseFontSize.AddTextBox("txtAbcenses", 3, 1)
            decreaseFontSize.AddTextBox(TextBox92.Name, 15, 2)
            decreaseFontSize.AddTextBox(TextBox122.Name, 15, 2)

            ' Binds the whole Formula object as the data source: header fields, Legenda, flags and
            ' Notas.
            DataSource = Source
        End Sub

    Partial Public Class Formula
        ''' <summary>
        ''' The constructor always overwrites this default with its idrelatorio argument.
        ''' </summary>
        Public Property IDRelatorio As String = "AN27A"

        Public Property AnoLetivo As String
        Public Property Ano As String
        Public Property Turma As String
        Public Property Escola As String

    ''' <summary>
    ''' Starts as an empty list, so the aMaisDe checks and AddRows never meet a Nothing list unless
    ''' a caller replaces it.
    ''' </summary>
    Public Property Notas As New List(Of Nota)

    ''' <summary>
    ''' This flag defaults to False on Formula, while each Nota has its own ComSombreado defaulting
    ''' to True.
    ''' </summary>
    Public Property ComSombreado As Boolean = False

    ''' <summary>
    ''' No code in this class sets this flag, so it stays False unless a caller changes it.
    ''' </summary>
    Public Property MostraEstatistica As Boolean = False

    ''' <summary>
    ''' Reads only the first row's header, so header slots on later rows are ignored. A
    ''' whitespace-only header counts as absent. With an empty Notas list, this is False.
    ''' </summary>
    Public ReadOnly Property aMaisDe5Disciplinas As Boolean
        Get
            Return Notas.Any AndAlso Not String.IsNullOrWhiteSpace(Notas(0).Disc6doCabecalho)
        End Get
    End Property


    ''' <summary>
    ''' Follows the same rule as aMaisDe5Disciplinas, using the eleventh header slot. For example, a
    ''' first row with Disc6doCabecalho "Fis" and a blank Disc11doCabecalho gives
    ''' aMaisDe5Disciplinas True and this property False.
    ''' </summary>
    Public ReadOnly Property aMaisDe10Disciplinas As Boolean
        Get
            Return Notas.Any AndAlso Not String.IsNullOrWhiteSpace(Notas(0).Disc11doCabecalho)
        End Get
    End Property

    ''' <summary>
    ''' The three flags are checked independently. A first row with Disc16doCabecalho filled but
    ''' Disc6doCabecalho blank gives True here and False for aMaisDe5Disciplinas.
    ''' </summary>
    Public ReadOnly Property aMaisDe15Disciplinas As Boolean
        Get
            Return Notas.Any AndAlso Not String.IsNullOrWhiteSpace(Notas(0).Disc16doCabecalho)
        End Get
    End Property


    ''' <summary>
    ''' Holds HTML markup built by the constructor, or the empty string when no legend parts were
    ''' given.
    ''' </summary>
    Public Property Legenda As String

        ''' <summary>
        ''' Copied from the constructor's dtNome argument.
        ''' </summary>
        Public Property DTNome As String

        Public Property TituloDocente As String

        Public Property NomeOrgaoGestao As String

        ''' <summary>
        ''' This flag and EscondeDT are copied from the constructor's arguments, with False as the
        ''' default.
        ''' </summary>
        Public Property EscondeDiretor As Boolean = False

        Public Property EscondeDT As Boolean = False

        ''' <summary>
        ''' Holds twenty header text slots. Because each Nota inherits them, every row carries its
        ''' own copy, but only the first row's slots 6, 11 and 16 are read by the aMaisDe flags.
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
            Inherits AN27_2021.Formula.Disciplina

            ''' <summary>
            ''' The placeholder of the report the row is given to, which its blank columns read.
            ''' </summary>
            Friend valor As String

            ''' <summary>
            ''' Each row defaults to True, independently of Formula.ComSombreado.
            ''' </summary>
            Public Property ComSombreado As Boolean = True

        Private _MFD1 As String
        Public Property MFD1 As String
            Get
                ' The placeholder is written into the field, not just returned. After the first
                ' read, the blank is gone and a later change to valor no longer affects this
                ' row. Any reflection-based read of this property has the same effect.
                If _MFD1.NullOrWhiteSpace() Then
                    _MFD1 = valor
                End If

                Return _MFD1
            End Get
            Set(value As String)
                ' Stores the value as given, including whitespace. Blank values are replaced only
                ' later, by the getter.
                _MFD1 = value
            End Set
        End Property
        Private _MFD2 As String
        Public Property MFD2 As String
            Get
                ' If valor is still Nothing when a blank field is read, the field stays blank and
                ' the getter returns Nothing. A later read, after AddRows has set valor, then
                ' fills it. For example, an unset MFD2 read before AddRows returns Nothing, and
                ' after AddRows with valor "-" it returns "-" and keeps it.
                If _MFD2.NullOrWhiteSpace() Then
                    _MFD2 = valor
                End If

                Return _MFD2
            End Get
            Set(value As String)
                _MFD2 = value
            End Set
        End Property
        Private _MFD3 As String
        Public Property MFD3 As String
            Get
                If _MFD3.NullOrWhiteSpace() Then
                    _MFD3 = valor
                End If

                Return _MFD3
            End Get
            Set(value As String)
                _MFD3 = value
            End Set
        End Property
        Private _MFD4 As String
        Public Property MFD4 As String
            Get
                If _MFD4.NullOrWhiteSpace() Then
                    _MFD4 = valor
                End If

                Return _MFD4
            End Get
            Set(value As String)
                _MFD4 = value
            End Set
        End Property
        Private _MFD5 As String
        Public Property MFD5 As String
            Get
                If _MFD5.NullOrWhiteSpace() Then
                    _MFD5 = valor
                End If

                Return _MFD5
            End Get
            Set(value As String)
                _MFD5 = value
            End Set
        End Property
        Private _MFD6 As String
        Public Property MFD6 As String
            Get
                If _MFD6.NullOrWhiteSpace() Then
                    _MFD6 = valor
                End If

                Return _MFD6
            End Get
            Set(value As String)
                _MFD6 = value
            End Set
        End Property
        Private _MFD7 As String
        Public Property MFD7 As String
            Get
                If _MFD7.NullOrWhiteSpace() Then
                    _MFD7 = valor
                End If

                Return _MFD7
            End Get
            Set(value As String)
                _MFD7 = value
            End Set
        End Property
        Private _MFD8 As String
        Public Property MFD8 As String
            Get
                If _MFD8.NullOrWhiteSpace() Then
                    _MFD8 = valor
                End If

                Return _MFD8
            End Get
            Set(value As String)
                _MFD8 = value
            End Set
        End Property
        Private _MFD9 As String
        Public Property MFD9 As String
            Get
                If _MFD9.NullOrWhiteSpace() Then
                    _MFD9 = valor
                End If

                Return _MFD9
            End Get
            Set(value As String)
                _MFD9 = value
            End Set
        End Property
        Private _MFD10 As String
        Public Property MFD10 As String
            Get
                If _MFD10.NullOrWhiteSpace() Then
                    _MFD10 = valor
                End If

                Return _MFD10
            End Get
            Set(value As String)
                _MFD10 = value
            End Set
        End Property
        Private _MFD11 As String
        Public Property MFD11 As String
            Get
                If _MFD11.NullOrWhiteSpace() Then
                    _MFD11 = valor
                End If

                Return _MFD11
            End Get
            Set(value As String)
                _MFD11 = value
            End Set
        End Property
        Private _MFD12 As String
        Public Property MFD12 As String
            Get
                If _MFD12.NullOrWhiteSpace() Then
                    _MFD12 = valor
                End If

                Return _MFD12
            End Get
            Set(value As String)
                _MFD12 = value
            End Set
        End Property
        Private _MFD13 As String
        Public Property MFD13 As String
            Get
                If _MFD13.NullOrWhiteSpace() Then
                    _MFD13 = valor
                End If

                Return _MFD13
            End Get
            Set(value As String)
                _MFD13 = value
            End Set
        End Property
        Private _MFD14 As String
        Public Property MFD14 As String
            Get
                If _MFD14.NullOrWhiteSpace() Then
                    _MFD14 = valor
                End If

                Return _MFD14
            End Get
            Set(value As String)
                _MFD14 = value
            End Set
        End Property
        Private _MFD15 As String
        Public Property MFD15 As String
            Get
                If _MFD15.NullOrWhiteSpace() Then
                    _MFD15 = valor
                End If

                Return _MFD15
            End Get
            Set(value As String)
                _MFD15 = value
            End Set
        End Property
        Private _MFD16 As String
        Public Property MFD16 As String
            Get
                If _MFD16.NullOrWhiteSpace() Then
                    _MFD16 = valor
                End If

                Return _MFD16
            End Get
            Set(value As String)
                _MFD16 = value
            End Set
        End Property
        Private _MFD17 As String
        Public Property MFD17 As String
            Get
                If _MFD17.NullOrWhiteSpace() Then
                    _MFD17 = valor
                End If

                Return _MFD17
            End Get
            Set(value As String)
                _MFD17 = value
            End Set
        End Property
        Private _MFD18 As String
        Public Property MFD18 As String
            Get
                If _MFD18.NullOrWhiteSpace() Then
                    _MFD18 = valor
                End If

                Return _MFD18
            End Get
            Set(value As String)
                _MFD18 = value
            End Set
        End Property
        Private _MFD19 As String
        Public Property MFD19 As String
            Get
                If _MFD19.NullOrWhiteSpace() Then
                    _MFD19 = valor
                End If

                Return _MFD19
            End Get
            Set(value As String)
                _MFD19 = value
            End Set
        End Property
        ''' <summary>
        ''' MFD20 is the last of the twenty MFD columns, which all follow the pattern of MFD1.
        ''' </summary>
        Private _MFD20 As String
        Public Property MFD20 As String
            Get
                If _MFD20.NullOrWhiteSpace() Then
                    _MFD20 = valor
                End If

                Return _MFD20
            End Get
            Set(value As String)
                _MFD20 = value
            End Set
        End Property
        ''' <summary>
        ''' Eight exam columns follow, EXA1 to EXA8, each with the same backing-field pattern as the
        ''' MFD columns.
        ''' </summary>
        Private _EXA1 As String
        Public Property EXA1 As String
            Get
                ' Exam marks follow the same rule: a blank field is replaced by valor on
                ' first read and keeps that value afterwards.
                If _EXA1.NullOrWhiteSpace() Then
                    _EXA1 = valor
                End If

                Return _EXA1
            End Get
            Set(value As String)
                _EXA1 = value
            End Set
        End Property
        Private _EXA2 As String
        Public Property EXA2 As String
            Get
                If _EXA2.NullOrWhiteSpace() Then
                    _EXA2 = valor
                End If

                Return _EXA2
            End Get
            Set(value As String)
                _EXA2 = value
            End Set
        End Property
        Private _EXA3 As String
        Public Property EXA3 As String
            Get
                If _EXA3.NullOrWhiteSpace() Then
                    _EXA3 = valor
                End If

                Return _EXA3
            End Get
            Set(value As String)
                _EXA3 = value
            End Set
        End Property
        Private _EXA4 As String
        Public Property EXA4 As String
            Get
                If _EXA4.NullOrWhiteSpace() Then
                    _EXA4 = valor
                End If

                Return _EXA4
            End Get
            Set(value As String)
                _EXA4 = value
            End Set
        End Property
        Private _EXA5 As String
        Public Property EXA5 As String
            Get
                If _EXA5.NullOrWhiteSpace() Then
                    _EXA5 = valor
                End If

                Return _EXA5
            End Get
            Set(value As String)
                _EXA5 = value
            End Set
        End Property
        Private _EXA6 As String
        Public Property EXA6 As String
            Get
                If _EXA6.NullOrWhiteSpace() Then
                    _EXA6 = valor
                End If

                Return _EXA6
            End Get
            Set(value As String)
                _EXA6 = value
            End Set
        End Property
        Private _EXA7 As String
        Public Property EXA7 As String
            Get
                If _EXA7.NullOrWhiteSpace() Then
                    _EXA7 = valor
                End If

                Return _EXA7
            End Get
            Set(value As String)
                _EXA7 = value
            End Set
        End Property
        ''' <summary>
        ''' EXA8 ends the exam columns and follows the same fill-on-first-read rule as EXA1.
        ''' </summary>
        Private _EXA8 As String
        Public Property EXA8 As String
            Get
                If _EXA8.NullOrWhiteSpace() Then
                    _EXA8 = valor
                End If

                Return _EXA8
            End Get
            Set(value As String)
                _EXA8 = value
            End Set
        End Property

        End Class

    End Class


    End Class
End Namespace

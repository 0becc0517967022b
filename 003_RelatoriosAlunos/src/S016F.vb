' Builds a student report. The constructor fills the header text boxes from a Construtor and keeps
' the Configuracao. Each AddSource call then wraps every Formula row, together with that same
' configuration, in a Source and binds the growing list as the report's data. The
' global-assessment subreport gets its rows separately through AddSourceToAvaliacaoGlobal, and the
' configuration decides whether it is shown. Create the report through the constructor before
' calling AddSource, so that ReportConfigs is set for every wrapped row.
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos
Partial Public Class S016F

    ''' <summary>
    ''' Pairs one data row with the report configuration, so each bound row carries both. All Source
    ''' objects made by one report share the same Configuracao instance.
    ''' </summary>
    Public Class Source
        Public Property Data As Formula
        Public Property Conf As Configuracao
    End Class

    ''' <summary>
    ''' Display options for the report. In this file only MostraAvaliacaoGlobal is read directly.
    ''' The other options reach the report layout through Source.Conf.
    ''' </summary>
    Public Class Configuracao

        Public Property MostraTransita As Boolean = True
        Public Property Intercalar As Boolean = False
        Public Property MostraNotaDominio As Boolean = False
        Public Property MostraAvaliacaoGlobal As Boolean = True
        Public Property ValorSePDAFaltasZero As String = "-"
    End Class

    Public Class Construtor
        Public Property CicloEnsino As String
        Public Property AnoLetivo As String
        Public Property Periodo As String
        Public Property Ano As String
        Public Property Turma As String
        Public Property MedidasApoio As String
        Public Property ApreciacaoGlobal As String
        Public Property Alineas As String
        Public Property IDRelatorio As String
        Public Property NomeAluno As String
        Public Property Transita As String
        Public Property TituloDocente As String
        Public Property Momento As String
    End Class

    ''' <summary>
    ''' Several string properties here use a backing field that falls back to "Standard". Dominio
    ''' starts as "Standard" but has no such getter, so assigning Nothing to it keeps Nothing.
    ''' </summary>
    Public Class Formula
        Private _Nota3P As String = "Standard"
        Public Property Nota3P As String
            Get
                ' The getter writes the fallback back into the field. If Nota3P is set to "  ",
                ' every later read returns "Standard".
                If _Nota3P.NullOrWhiteSpace Then _Nota3P = "Standard"

                Return _Nota3P
            End Get
            Set(ByVal value As String)
                _Nota3P = value
            End Set
        End Property

        Public Property CIF As Integer

        Private _SIT As String = "Standard"
        Public Property SIT As String
            Get
                If _SIT.NullOrWhiteSpace Then _SIT = "Standard"

                Return _SIT
            End Get
            Set(ByVal value As String)
                _SIT = value
            End Set
        End Property

        Public Property APrevistas As Integer
        Public Property ADadas As Integer
        Public Property AAssistidas As Integer
        Public Property FJustificadas As Integer
        Public Property FInjustificadas As Integer
        Public Property Total As Integer

        Public Property Dominio As String = "Standard"
        Private _Parametro As String = "Standard"
        Public Property Parametro As String
            Get
                If _Parametro.NullOrWhiteSpace Then _Parametro = "Standard"

                Return _Parametro
            End Get
            Set(ByVal value As String)
                _Parametro = value
            End Set
        End Property

        Private _Classificacao As String = "Standard"
        Public Property Classificacao As String
            Get
                If _Classificacao.NullOrWhiteSpace Then _Classificacao = "Standard"

                Return _Classificacao
            End Get
            Set(ByVal value As String)
                _Classificacao = value
            End Set
        End Property

        Public Property Disc1 As String
        Public Property ClassificacaoDominio As String

        Private _SD1 As String = "Standard"
        Public Property SD1 As String
            Get
                If _SD1.NullOrWhiteSpace Then _SD1 = "Standard"

                Return _SD1
            End Get
            Set(ByVal value As String)
                _SD1 = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Assigned once in the constructor. It is then attached to every Source created in AddSource.
    ''' </summary>
    Private ReadOnly ReportConfigs As Configuracao
    ''' <summary>
    ''' Keeps rows across calls and is never cleared. Two AddSource calls therefore append to the
    ''' same list.
    ''' </summary>
    Private MySource As New List(Of Source)

    Public Sub New(ByVal dados As Construtor, ByVal conf As Configuracao)
        MyBase.New()
        Me.InitializeComponent()

        Utils.SetDadosComuns(Me)

        ' The teacher title is followed by a blank line for a signature.
        Me.txtDocente.Value = String.Concat(dados.TituloDocente, ": _____________________________")
        Me.txtAno.Value = dados.Ano
        Me.txtAnoLetivo.Value = String.Concat(dados.AnoLetivo, " - ", dados.Periodo)
        Me.txtNomeAluno.Value = dados.NomeAluno
        Me.txtMedidasApoio.Value = dados.MedidasApoio
        Me.txtApreciacaoGlobal.Value = dados.ApreciacaoGlobal
        Me.txtAlineas.Value = dados.Alineas
        Me.txtIDRelatorio.Value = dados.IDRelatorio
        Me.txtCicloEnsino.Value = dados.CicloEnsino
        ' Replaces the earlier txtAno value by joining year and class, for example Ano "7" and
        ' Turma "B" give "7 - B".
        Me.txtAno.Value = "{0} - {1}".FormatWith(dados.Ano, dados.Turma)
        ' Each text box and its companion box are hidden when the matching text is Nothing or
        ' empty.
        Me.txtMedidasApoio.Visible = Not dados.MedidasApoio.NullOrEmpty
        Me.TextBox110.Visible = Not dados.MedidasApoio.NullOrEmpty
        Me.txtApreciacaoGlobal.Visible = Not dados.ApreciacaoGlobal.NullOrEmpty
        Me.TextBox113.Visible = Not dados.ApreciacaoGlobal.NullOrEmpty
        Me.txtTransita.Value = dados.Transita
        Me.txtMomento.Value = dados.Momento
        Me.SubReportAvaliacaoGlobal.Visible = conf.MostraAvaliacaoGlobal

        ReportConfigs = conf

    End Sub

    Public Sub AddSource(items As IEnumerable(Of Formula))
        For Each item In items
            MySource.Add(New Source() With {.Conf = Me.ReportConfigs, .Data = item})
        Next

        ' Reassigns the same list each time, so the report binds every row added so far.
        Me.DataSource = MySource

    End Sub

    Public Sub AddSource(source As DataTable)
        ' Converts the table into a typed Formula list and then passes it to the enumerable
        ' overload.
        Me.AddSource(source.ToTypedList(Of Formula)())

    End Sub

    Public Sub AddSourceToAvaliacaoGlobal(ByVal source As IEnumerable(Of ParametroAvaliacao.Formula))
        ' Passes the rows to the subreport's own AddSource. These rows are not wrapped with the
        ' configuration.
        ParametroAvaliacao1.AddSource(source)
    End Sub

    Public Sub AddSourceToAvaliacaoGlobal(ByVal source As DataTable)
        ParametroAvaliacao1.AddSource(source)
    End Sub

End Class
End Namespace

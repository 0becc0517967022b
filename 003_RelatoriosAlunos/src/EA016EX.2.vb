' Builds a Telerik student report: the constructor fills the header text boxes from a Construtor,
' hides empty sections and keeps the Configuracao. AddSource then wraps each Formula row together
' with that configuration and binds the rows as the report's DataSource. Rows for the
' global-assessment part go directly to the ParametroAvaliacao1 report. Formula's text getters
' turn blank values into "Standard", and Grau turns them into "--", so the bound fields always
' have something to show.
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos

Partial Public Class EA016EX
    Inherits Telerik.Reporting.Report

    Private ReadOnly ReportConfigs As Configuracao
    ''' <summary>
    ''' Holds the rows across calls. AddSource appends without clearing, so calling it twice binds
    ''' the rows from both calls.
    ''' </summary>
    Private MySource As New List(Of Source)

    ''' <summary>
    ''' Pairs each data row with the report configuration, so that a binding on one row can read
    ''' both Data and Conf.
    ''' </summary>
    Public Class Source
        Public Property Data As Formula
        Public Property Conf As Configuracao
    End Class

    ''' <summary>
    ''' The defaults apply when the caller sets nothing, for example the global-assessment subreport
    ''' is shown and the domain columns are hidden.
    ''' </summary>
    Public Class Configuracao
        Public Property MostraTransita As Boolean = True
        Public Property Intercalar As Boolean = False
        Public Property MostraNotaDominio As Boolean = False
        Public Property MostraDominio As Boolean = False
        Public Property MostraAvaliacaoGlobal As Boolean = True
        Public Property ValorSePDAFaltasZero As String = "-"
    End Class

    Public Sub New(dados As Construtor, conf As Configuracao)
        InitializeComponent()
        Utils.SetDadosComuns(Me)

        txtAno.Value = dados.Ano
        txtAnoLetivo.Value = dados.AnoLetivo
        txtPeriodo.Value = dados.Periodo
        txtNomeAluno.Value = dados.NomeAluno
        txtMedidasApoio.Value = dados.MedidasApoio
        txtApreciacaoGlobal.Value = dados.ApreciacaoGlobal
        txtAlineas.Value = dados.Alineas
        txtIDRelatorio.Value = dados.IDRelatorio
        txtCicloEnsino.Value = dados.CicloEnsino
        ' Overwrites the value set above with the year and class together. For example, Ano "7"
        ' and Turma "B" give "7 - B".
        txtAno.Value = "{0} - {1}".FormatWith(dados.Ano, dados.Turma)

        ' Each value box and its paired label, TextBox110 or TextBox113, are hidden together, so
        ' no heading is left without text beneath it.
        txtMedidasApoio.Visible = Not dados.MedidasApoio.NullOrEmpty
        TextBox110.Visible = Not dados.MedidasApoio.NullOrEmpty
        txtApreciacaoGlobal.Visible = Not dados.ApreciacaoGlobal.NullOrEmpty
        TextBox113.Visible = Not dados.ApreciacaoGlobal.NullOrEmpty

        txtTransita.Value = dados.Transita

        ' This only hides the subreport. Data can still be passed to it through
        ' AddSourceToAvaliacaoGlobal.
        Me.SubReportAvaliacaoGlobal.Visible = conf.MostraAvaliacaoGlobal

        ' AddSource reads this field. Because it is ReadOnly, every row later shares this one
        ' Configuracao instance.
        ReportConfigs = conf
    End Sub

    ''' <summary>
    ''' Every row gets a reference to the same configuration object, not a copy. The whole
    ''' accumulated list is then reassigned as the DataSource.
    ''' </summary>
    Public Sub AddSource(items As IEnumerable(Of Formula))
        For Each e As Formula In items
            MySource.Add(New Source With {
                .Conf = ReportConfigs,
                .Data = e
            })
        Next
        DataSource = MySource
    End Sub

    Public Sub AddSource(source As DataTable)
        ' Converts the table into Formula objects and then follows the same wrapping path as the
        ' list overload.
        AddSource(source.ToTypedList(Of Formula)())
    End Sub

    ''' <summary>
    ''' Both overloads forward the data unchanged, so whatever ParametroAvaliacao1.AddSource does
    ''' with it decides how the subreport is filled.
    ''' </summary>
    Public Sub AddSourceToAvaliacaoGlobal(source As IEnumerable(Of ParametroAvaliacao.Formula))
        ParametroAvaliacao1.AddSource(source)
    End Sub

    Public Sub AddSourceToAvaliacaoGlobal(source As DataTable)
        ParametroAvaliacao1.AddSource(source)
    End Sub

    ''' <summary>
    ''' Its values are copied into the text boxes once, in the constructor. Changing this object
    ''' afterwards does not update the report.
    ''' </summary>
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
    End Class

    ''' <summary>
    ''' The guarded string properties never return a blank value. Dominio has a default but no
    ''' guard, so it can be set blank, and Disc1 and ClassificacaoDominio start as Nothing.
    ''' </summary>
    Public Class Formula
        Private _Nota3P As String = "Standard"
        Public Property Nota3P As String
            Get
                ' The substitution is written back into the field. After the first read, the
                ' stored value is "Standard" instead of the blank.
                If _Nota3P.NullOrWhiteSpace Then
                    _Nota3P = "Standard"
                End If
                Return _Nota3P
            End Get
            Set(value As String)
                _Nota3P = value
            End Set
        End Property

        Public Property CIF As Integer

        Private _CFD As String = "Standard"
        Public Property CFD As String
            Get
                If _CFD.NullOrWhiteSpace Then
                    _CFD = "Standard"
                End If
                Return _CFD
            End Get
            Set(value As String)
                _CFD = value
            End Set
        End Property

        Private _Ex As String = "Standard"
        Public Property Ex As String
            Get
                If _Ex.NullOrWhiteSpace Then
                    _Ex = "Standard"
                End If
                Return _Ex
            End Get
            Set(value As String)
                _Ex = value
            End Set
        End Property

        Private _SIT As String = "Standard"
        Public Property SIT As String
            Get
                If _SIT.NullOrWhiteSpace Then
                    _SIT = "Standard"
                End If
                Return _SIT
            End Get
            Set(value As String)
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
                If _Parametro.NullOrWhiteSpace Then
                    _Parametro = "Standard"
                End If
                Return _Parametro
            End Get
            Set(value As String)
                _Parametro = value
            End Set
        End Property

        Private _Classificacao As String = "Standard"
        Public Property Classificacao As String
            Get
                If _Classificacao.NullOrWhiteSpace Then
                    _Classificacao = "Standard"
                End If
                Return _Classificacao
            End Get
            Set(value As String)
                _Classificacao = value
            End Set
        End Property

        Public Property Disc1 As String
        Public Property ClassificacaoDominio As String

        Private _SD1 As String = "Standard"
        Public Property SD1 As String
            Get
                If _SD1.NullOrWhiteSpace Then
                    _SD1 = "Standard"
                End If
                Return _SD1
            End Get
            Set(value As String)
                _SD1 = value
            End Set
        End Property

        Private _Grau As String
        Public Property Grau As String
            Get
                ' Nothing, whitespace or exactly "0" become "--", while a value such as "0.0"
                ' passes through unchanged. Or evaluates both sides, and in VB comparing Nothing
                ' with "0" gives False rather than an error.
                If String.IsNullOrWhiteSpace(_Grau) Or _Grau = "0" Then
                    _Grau = "--"
                End If
                Return _Grau
            End Get
            Set(value As String)
                _Grau = value
            End Set
        End Property
    End Class
End Class

End Namespace

' Builds a per-student Telerik report with grades and attendance rows. The constructor runs
' InitializeComponent, fills the header text boxes from a Construtor object, and sets which footer
' sections show. It then stores the Configuracao in ReportConfigs. AddSource pairs each Formula
' row with that configuration and binds the growing list as the DataSource.
' AddSourceToAvaliacaoGlobal passes rows to the ParametroAvaliacao1 subreport and can hide that
' footer when no rows are given.
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos
Partial Public Class S016EX
    Inherits Telerik.Reporting.Report

    Private WithEvents txtTransita As Telerik.Reporting.TextBox
    Private WithEvents txtApreciacaoGlobal As Telerik.Reporting.TextBox
    Private WithEvents Shape1 As Telerik.Reporting.Shape
    Private WithEvents Shape2 As Telerik.Reporting.Shape
    Private WithEvents TextBox164 As Telerik.Reporting.TextBox
    Private WithEvents txtImpressos As Telerik.Reporting.TextBox

    Sub New(dados As Construtor, conf As Configuracao)
        Me.InitializeComponent()

        ' Called right after InitializeComponent, so the controls already exist before the
        ' per-student values below are set.
        Call Utils.SetDadosComuns(Me)

        Me.txtAno.Value = dados.Ano
        Me.txtAnoLetivo.Value = dados.AnoLetivo
        Me.txtPeriodo.Value = dados.Periodo

        Me.txtNomeAluno.Value = dados.NomeAluno

        Me.txtMedidasApoio.Value = dados.MedidasApoio
        Me.txtApreciacaoGlobal.Value = dados.ApreciacaoGlobal
        Me.txtAlineas.Value = dados.Alineas
        Me.txtIDRelatorio.Value = dados.IDRelatorio
        Me.txtCicloEnsino.Value = dados.CicloEnsino
        ' This overrides the plain Ano value set earlier, so the box ends up showing year and
        ' class together: Ano "9" with Turma "B" gives "9 - B".
        Me.txtAno.Value = "{0} - {1}".FormatWith(dados.Ano, dados.Turma)
        Me.txtMomento.Value = dados.Momento
        Me.txtTransita.Value = dados.Transita
        ' The moment text from MomentoParaLegenda comes first, followed by fixed explanations of
        ' the CIF, CFD, EX and SIT column headings.
        Me.htmlTxtLegenda.Value = "<b>Legenda:</b> " & dados.MomentoParaLegenda & "; CIF » Classificação interna final; CFD » Classificação final da disciplina; EX » Classificação de exame; SIT » Situação;"

        ' The support-measures footer and the global-appreciation footer show only when their text
        ' is non-empty. The global-evaluation footer follows the configuration at first, and
        ' AddSourceToAvaliacaoGlobal can still hide it later.
        Me.groupFooterSection.Visible = Not (dados.MedidasApoio.NullOrEmpty())
        Me.groupFooterSection3.Visible = Not (dados.ApreciacaoGlobal.NullOrEmpty())
        Me.groupFooterSection2.Visible = conf.MostraAvaliacaoGlobal


        ' AddSource reads ReportConfigs, so every Source built afterwards points to this same
        ' Configuracao instance.
        Me.ReportConfigs = conf

    End Sub

    ''' <summary>
    ''' Rows build up across calls and are never cleared, so calling AddSource twice adds the second
    ''' batch after the first.
    ''' </summary>
    Private MySource As New List(Of S016EX.Source)

    Public Sub AddSource(items As IEnumerable(Of S016EX.Formula))
        For Each item In items
            Me.MySource.Add(New Source With {.Conf = Me.ReportConfigs, .Data = item})
        Next
        ' The same list is assigned again on each call, so the bound data always holds every batch
        ' added so far.
        Me.DataSource = Me.MySource
    End Sub

    Public Sub AddSource(source As DataTable)
        ' Turns the table rows into Formula items with ToTypedList and then uses the sequence
        ' overload.
        Me.AddSource(source.ToTypedList(Of S016EX.Formula)())
    End Sub


    'Avaliação Global
    Public Sub AddSourceToAvaliacaoGlobal(source As IEnumerable(Of ParametroAvaliacao.Formula))

        'Recruta a sub
        Me.ParametroAvaliacao1.AddSource(source)

        ' Runs Any over the sequence after the subreport has received it. An empty source hides
        ' the section, but a non-empty one never turns on a section the configuration turned off.
        If Not source.Any() Then
            Me.groupFooterSection2.Visible = False
        End If
    End Sub

    Public Sub AddSourceToAvaliacaoGlobal(source As DataTable)

        'Recruta a sub
        Me.ParametroAvaliacao1.AddSource(source)

        ' Same rule as the sequence overload: zero rows hides the global-evaluation footer.
        If source.Rows.Count = 0 Then
            Me.groupFooterSection2.Visible = False
        End If
    End Sub



    ''' <summary>
    ''' One bound row: the grade data plus the report-wide configuration it was added with.
    ''' </summary>
    Class Source
        Public Property Data As Formula
        Public Property Conf As Configuracao
    End Class

    ''' <summary>
    ''' Defaults apply when the caller sets nothing. In this code only MostraAvaliacaoGlobal is
    ''' read, in the constructor.
    ''' </summary>
    Class Configuracao
        Public Property MostraTransita As Boolean = True
        Public Property Intercalar As Boolean = False
        Public Property MostraNotaDominio As Boolean = False
        Public Property MostraDominio As Boolean = False
        Public Property MostraAvaliacaoGlobal As Boolean = True
        Public Property ValorSePDAFaltasZero As String = "-"
    End Class

    Class Construtor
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
        Public Property MomentoParaLegenda As String
    End Class

    ''' <summary>
    ''' One subject row. CIF, the attendance counts and the order fields are integers that default
    ''' to 0.
    ''' </summary>
    Class Formula
        Public Property Nota3P As String
            Get
                ' Each guarded text property works the same way here: a null or whitespace value
                ' is replaced by "Standard" on read and written back to the field. Setting CFD to
                ' "  " and then reading it gives "Standard". Dominio, Disc1 and Classif_Dominio
                ' have no such fallback.
                If Me._Nota3P.NullOrWhiteSpace Then
                    Me._Nota3P = "Standard"
                End If
                Return Me._Nota3P
            End Get
            Set(ByVal value As String)
                _Nota3P = value
            End Set
        End Property
        Private _Nota3P As String = "Standard"
        Public Property CIF As Integer
        Public Property CFD As String
            Get
                If Me._CFD.NullOrWhiteSpace Then
                    Me._CFD = "Standard"
                End If
                Return Me._CFD
            End Get
            Set(ByVal value As String)
                _CFD = value
            End Set
        End Property
        Private _CFD As String = "Standard"
        Public Property Ex As String
            Get
                If Me._Ex.NullOrWhiteSpace Then
                    Me._Ex = "Standard"
                End If
                Return Me._Ex
            End Get
            Set(ByVal value As String)
                _Ex = value
            End Set
        End Property
        Private _Ex As String = "Standard"

        Public Property SIT As String
            Get
                If Me._SIT.NullOrWhiteSpace Then
                    Me._SIT = "Standard"
                End If
                Return Me._SIT
            End Get
            Set(ByVal value As String)
                _SIT = value
            End Set
        End Property
        Private _SIT As String = "Standard"

        Public Property APrevistas As Integer
        Public Property ADadas As Integer
        Public Property AAssistidas As Integer
        Public Property FJustificadas As Integer
        Public Property FInjustificadas As Integer
        Public Property Total As Integer
        Public Property Dominio As String
        Public Property Parametro As String
            Get
                If Me._Parametro.NullOrWhiteSpace Then
                    Me._Parametro = "Standard"
                End If
                Return Me._Parametro
            End Get
            Set(ByVal value As String)
                _Parametro = value
            End Set
        End Property
        Private _Parametro As String = "Standard"
        Public Property Classificacao As String
            Get
                If Me._Classificacao.NullOrWhiteSpace Then
                    Me._Classificacao = "Standard"
                End If
                Return Me._Classificacao
            End Get
            Set(ByVal value As String)
                _Classificacao = value
            End Set
        End Property
        Private _Classificacao As String = "Standard"
        Public Property Disc1 As String
        Public Property Classif_Dominio As String
        Public Property SD1 As String
            Get
                If Me._SD1.NullOrWhiteSpace Then
                    Me._SD1 = "Standard"
                End If
                Return Me._SD1
            End Get
            Set(ByVal value As String)
                _SD1 = value
            End Set
        End Property
        Private _SD1 As String = "Standard"
        Public Property Ordem_Dominio As Integer
        Public Property Ordem_Parametro As Integer
    End Class
End Class
End Namespace

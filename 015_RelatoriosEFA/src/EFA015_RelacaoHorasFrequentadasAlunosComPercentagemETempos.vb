' Builds a Telerik attendance report from three inputs: the constructor copies course and school
' header values into text boxes, SetCabecalhoDaTabela fills up to ten discipline column headings,
' and AddSource binds the rows. The rows and a show-second-table flag live together on one Source
' object, which becomes the report's DataSource. That Source is created in the constructor, so
' SetCabecalhoDaTabela and AddSource both write to the same instance and may be called in either
' order after construction.
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data
Imports MilaLia.Reporting.Helper

Partial Public Class EFA015_RelacaoHorasFrequentadasAlunosComPercentagemETempos
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Report text boxes declared WithEvents so event handlers can attach to them through Handles
    ''' clauses.
    ''' </summary>
    Friend WithEvents TextBox37 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox74 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox77 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox86 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox89 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox100 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox80 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox40 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox45 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox50 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox42 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox83 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox101 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox102 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox38 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox92 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox60 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox69 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox61 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox72 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox62 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox75 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox63 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox78 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox64 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox59 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox70 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox79 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox84 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox88 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox93 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox103 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox106 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox109 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox112 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox115 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox118 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox121 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox122 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox76 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox82 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox87 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox91 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox99 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox105 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox108 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox111 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox114 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox117 As Telerik.Reporting.TextBox

    Public Sub New(dados As Relatorios.EFA.EFA015_RelacaoHorasFrequentadasAlunosComPercentagemETempos.Construtor)
        MyBase.New()

        ' Created before anything else so that SetCabecalhoDaTabela and AddSource always have an
        ' instance to write into; without it both would fail with a null reference.
        Me.MySource = New Source

        ' Esta chamada ao Designer é requerida pelo Telerik Reporting Designer.
        InitializeComponent()

        ' Called after InitializeComponent, so it receives the report with its layout already
        ' built.
        Utils.SetDadosComuns(Me)

        ' Header values are copied once here and stay fixed; binding rows later through AddSource
        ' does not change them.
        Me.txtAnoFim.Value = dados.DataFim
        Me.txtAnoInicio.Value = dados.DataInicio
        Me.txtTurma.Value = dados.NomeTurma
        Me.txtCurso.Value = dados.Curso
        Me.txtNomeMod.Value = dados.NomeMod
        Me.txtEscolaLicenciada.Value = dados.EscolaLicenciada
        Me.txtEmpresa.Value = dados.Empresa
        Me.txtNomeEscola.Value = dados.Escola


    End Sub

    ''' <summary>
    ''' Copies all ten names into the column heading boxes as given, so a Nothing or empty name
    ''' simply leaves that heading blank.
    ''' </summary>
    Public Sub SetCabecalhoDaTabela(disciplina As NomeDisciplina)
        Me.txtDisc1.Value = disciplina.Disc1
        Me.txtDisc2.Value = disciplina.Disc2
        Me.txtDisc3.Value = disciplina.Disc3
        Me.txtDisc4.Value = disciplina.Disc4
        Me.txtDisc5.Value = disciplina.Disc5
        Me.txtDisc6.Value = disciplina.Disc6
        Me.txtDisc7.Value = disciplina.Disc7
        Me.txtDisc8.Value = disciplina.Disc8
        Me.txtDisc9.Value = disciplina.Disc9
        Me.txtDisc10.Value = disciplina.Disc10

        ' The flag depends only on Disc6. With Disc1 to Disc5 filled and Disc6 set to "  ", it is
        ' False; with Disc6 holding a name, it is True. If Disc6 is blank but Disc7 holds a name,
        ' it is still False.
        Me.MySource.MostraSegundaTabela = Not disciplina.Disc6.NullOrWhiteSpace

    End Sub

    ''' <summary>
    ''' ToList runs any deferred query once, at this point. Assigning the wrapper rather than the
    ''' bare list lets the report reach both the rows and MostraSegundaTabela. A Nothing argument
    ''' makes ToList throw ArgumentNullException.
    ''' </summary>
    Public Sub AddSource(items As IEnumerable(Of Formula))

        Me.MySource.DataSource = items.ToList()
        Me.DataSource = Me.MySource

    End Sub

    ''' <summary>
    ''' Converts the table's rows to Formula objects and hands them to the list overload, so both
    ''' overloads end up binding the same Source wrapper.
    ''' </summary>
    Public Sub AddSource(source As DataTable)

        Me.AddSource(source.ToTypedList(Of Formula)())

    End Sub

    ''' <summary>
    ''' Set only in the constructor and shared by the methods above; replacing it after AddSource
    ''' would leave the report bound to the old instance.
    ''' </summary>
    Friend Property MySource As Source

    ''' <summary>
    ''' The object bound as the report's DataSource. It carries the rows together with the flag that
    ''' decides whether the second table is shown.
    ''' </summary>
    Public Class Source
        Public Property DataSource As List(Of Relatorios.EFA.EFA015_RelacaoHorasFrequentadasAlunosComPercentagemETempos.Formula)
        Public Property MostraSegundaTabela As Boolean

    End Class
    ''' <summary>
    ''' Holds the ten column headings. Disc6 also decides whether the second table appears.
    ''' </summary>
    Public Class NomeDisciplina
        Public Property Disc1 As String
        Public Property Disc2 As String
        Public Property Disc3 As String
        Public Property Disc4 As String
        Public Property Disc5 As String
        Public Property Disc6 As String
        Public Property Disc7 As String
        Public Property Disc8 As String
        Public Property Disc9 As String
        Public Property Disc10 As String

    End Class
End Class

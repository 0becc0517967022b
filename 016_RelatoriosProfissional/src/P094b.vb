' Fills a grade report from a course header, a configuration object and rows of module and final
' grades. The constructor fills the header text boxes and stores the configuration. AddSource
' wraps each row together with that configuration, binds the plain rows to Table1 and binds the
' wrapped list to the report itself. SetCabecalhoModulo copies nine module headings into their
' text boxes.
Imports MilaLia.Core.Extensions.StringExt
Imports MilaLia.Core.Extensions.Data

Partial Public Class P094b

    Private ReadOnly ReportConfigs As Configuracao
    ''' <summary>
    ''' This list only grows and is never cleared, so a second AddSource call leaves the report
    ''' bound to rows from both calls, while Table1 gets only the latest batch.
    ''' </summary>
    Private MySource As New List(Of Source)

    Sub New(ByVal dados As Construtor, conf As Configuracao)

        InitializeComponent()
        Utils.SetDadosComuns(Me)
        ' Joins course name and years with " - ", so "Info" and "A" give "Info - A".
        txtNomeCursoAnoInicioFim.Value = "{0} - {1}".FormatWith(dados.NomeCurso, dados.AnoInicioFim)
        txtCargoDireccao.Value = dados.CargoDireccao
        txtNomeMod.Value = dados.NomeMod
        ' Must be set before AddSource, which copies this reference into every Source it builds.
        ReportConfigs = conf
    End Sub

    Sub AddSource(items As IEnumerable(Of Formula))
        For Each item As Formula In items
            MySource.Add(New Source With {.Conf = Me.ReportConfigs, .Data = item})
        Next

        Table1.DataSource = items.ToList
        Me.DataSource = MySource
    End Sub

    Sub AddSource(source As DataTable)
        ' Converts the table's rows to Formula objects and reuses the list overload.
        AddSource(source.ToTypedList(Of Formula))
    End Sub

    Sub SetCabecalhoModulo(dados As Modulo)
        txtM1.Value = dados.M1
        txtM2.Value = dados.M2
        txtM3.Value = dados.M3
        txtM4.Value = dados.M4
        txtM5.Value = dados.M5
        txtM6.Value = dados.M6
        txtM7.Value = dados.M7
        txtM8.Value = dados.M8
        txtM9.Value = dados.M9
    End Sub

#Region "Classes"

    ''' <summary>
    ''' Pairs one grade row with the shared configuration, so each bound item carries both.
    ''' </summary>
    Public Class Source
        Public Property Data As Formula
        Public Property Conf As Configuracao
    End Class
    Public Class Configuracao

        Public Property MostraLicenciamento As Boolean
    End Class
    Public Class Modulo
        Public Property M1 As String
        Public Property M2 As String
        Public Property M3 As String
        Public Property M4 As String
        Public Property M5 As String
        Public Property M6 As String
        Public Property M7 As String
        Public Property M8 As String
        Public Property M9 As String
    End Class
    Public Class Construtor
        Public Property NomeCurso As String
        Public Property AnoInicioFim As String
        Public Property NomeTurma As String
        Public Property Aluno As String
        Public Property NomeMod As String
        Public Property CargoDireccao As String
    End Class
    Public Class Formula
        Public Property NumProcesso As Integer
        Public Property Nome As String
        Public Property CF_1ano As Double
        Public Property CF_2ano As Double
        Public Property CF_3ano As Double
        Public Property Modulo1 As Double
        Public Property Modulo2 As Double
        Public Property Modulo3 As Double
        Public Property Modulo4 As Double
        Public Property Modulo5 As Double
        Public Property Modulo6 As Double
        Public Property Modulo7 As Double
        Public Property Modulo8 As Double
        Public Property Modulo9 As Double
        Public Property CF As String
    End Class


#End Region

End Class

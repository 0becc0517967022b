' Builds a report of daily exam sessions for a recovery period. The constructor fills the header
' text boxes from a Construtor and keeps the Configuracao. AddSource then pairs each Formula row
' with that configuration and binds the accumulated list as the report's data.
Imports MilaLia.Core.Extensions.Data
Imports MilaLia.Core.Extensions

Partial Public Class P083
    Inherits Telerik.Reporting.Report

#Region "Declarations"
    ReadOnly ReportConfigs As Configuracao
    ''' <summary>
    ''' The list is never cleared, so repeated AddSource calls append to rows from earlier calls.
    ''' </summary>
    Private MySource As New List(Of Source)
    Public Class Construtor

        Public Property NomeMod As String
        Public Property AnoLetivo As String
        Public Property Data As String
        Public Property NumEpocaRecuperacao As String


    End Class
    Public Class Configuracao
        Public Property MostraLicenciamento As Boolean
    End Class

    Public Class Formula
        Public Property Disciplina As String
        Public Property Modulo As String
        Public Property Hora As String
        Public Property Sala As String
        Public Property NumAlunos As Integer
    End Class

    ''' <summary>
    ''' Each row carries the same configuration, so report items can read Conf per row.
    ''' </summary>
    Public Class Source
        Public Property Data As Formula
        Public Property Conf As Configuracao
    End Class
#End Region
#Region "Constructor"
    Public Sub New(ByVal dados As Construtor, ByVal conf As Configuracao)
        MyBase.New()
        Me.InitializeComponent()
        Utils.SetDadosComuns(Me)
        ReportConfigs = conf
        ' The same title text is also written to txtTituloBoletim below.
        Me.txtTitulo.Value = "Calendário de Provas (Diário) (Época de Recuperação) -  {0}".FormatWith(dados.NumEpocaRecuperacao)
        Me.txtAnoLectivo.Value = dados.AnoLetivo
        Me.txtAnoLetivo.Value = dados.AnoLetivo
        txtTituloBoletim.Value = "Calendário de Provas (Diário) (Época de Recuperação) -  {0}".FormatWith(dados.NumEpocaRecuperacao)
        txtNomeMod.Value = dados.NomeMod
        txtData.Value = dados.Data
        txtDate.Value = dados.Data
    End Sub
#End Region
    Public Sub AddSource(ByVal items As IEnumerable(Of Formula))
        For Each item In items
            MySource.Add(New Source With {.Conf = ReportConfigs, .Data = item})
        Next
        ' The same list is rebound after each batch.
        Me.DataSource = MySource

    End Sub

    Public Sub AddSource(ByVal source As DataTable)
        ' The table is converted to Formula objects, then passed to the typed overload.
        AddSource(source.ToTypedList(Of Formula))
    End Sub
End Class

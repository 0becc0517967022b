' Builds a Telerik report whose header text boxes are filled once from a Construtor at
' construction, and whose detail rows come from Formula items paired with the report's
' Configuracao. Each AddSource call appends to the accumulated list and rebinds it, so repeated
' calls add rows rather than replace them.
Imports System.Collections.Generic
Imports MilaLia.Core.Extensions.Data
Imports MilaLia.Core.Extensions.StringExt

Public Partial Class P093
    Inherits Telerik.Reporting.Report
    Private ReadOnly ReportConfigs As Configuracao
    Private MySource As List(Of Source) = New List(Of Source)()

    Public Class Construtor
        Public Property NomeCurso As String
        Public Property AnoInicioFim As String
        Public Property NomeMod As String
        Public Property AnoLetivo As String
        Public Property NomeTurma As String
        Public Property DataDeXaY As String
    End Class
    Public Class Formula
        Public Property Nome As String
        Public Property Horas As String
        Public Property Dias As String
    End Class

    Public Class Source
        Public Property Data As Formula
        Public Property Conf As Configuracao
    End Class
    Public Class Configuracao
        Public Property MostraLicenciamento As Boolean
    End Class
    Public Sub New(dados As Construtor, conf as Configuracao)
        InitializeComponent()
        Utils.SetDadosComuns(Me)

        txtAnoLetivo.Value = dados.AnoLetivo
        ' Joins course name and period with a dash, e.g. "Info" and "A-B" give "Info - A-B".
        txtNomeCursoAnoInicioFim.Value = "{0} - {1}".FormatWith(dados.NomeCurso, dados.AnoInicioFim)
        txtDataDeXaY.Value = dados.DataDeXaY
        txtNomeMod.Value = dados.NomeMod
        txtNomeTurma.Value = dados.NomeTurma
        ReportConfigs = conf
    End Sub

    Public Sub AddSource(ByVal items As IEnumerable(Of Formula))
        For Each it As Formula In items
            ' Every row gets the same Configuracao passed to the constructor, so row bindings can
            ' read MostraLicenciamento next to their own data.
            MySource.Add(new Source() With {
                .Conf = ReportConfigs,
                .Data = it
            })
        Next
        Me.DataSource=MySource
    End Sub

    Public Sub AddSource(source As DataTable)
        ' Converts the table to Formula items, then appends through the same path.
        AddSource(source.ToTypedList(Of Formula)())
    End Sub
End Class

' Telerik report that fills its header text boxes from a Construtor and keeps a Configuracao; the
' AddSource overloads pair each Formula row with that configuration and bind the result as
' DataSource.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core.Extensions.Data

Partial Public Class P086
    Inherits Telerik.Reporting.Report
    Public Sub New(ByVal dados As Construtor, ByVal conf As Configuracao)
        ' O metodo InitializeComponent() é necessário para Windows Forms Designer
        InitializeComponent()

        ' Inserir qualquer código de construção adicional depois de InitializeComponent().
        Call Utils.SetDadosComuns(Me)
        Me.txtAnoLectivo.Value = dados.AnoLetivo
        ' Both year text boxes receive the same value.
        Me.txtAnoLetivo.Value = dados.AnoLetivo
        Me.txtNomeMod.Value = dados.NomeMod

        ' AddSource copies this into every row, so rows can reach the licensing flag.
        ReportConfigs = conf
    End Sub

    Private ReadOnly ReportConfigs As Configuracao

    ''' <summary>
    ''' Calls never clear this list, so each AddSource call appends to the rows already bound.
    ''' </summary>
    Private MySource As New List(Of Source)

    Sub AddSource(ByVal items As IEnumerable(Of Formula))
        For Each i As Formula In items
            MySource.Add(New Source With {.Conf = ReportConfigs, .Data = i})
        Next
        DataSource = MySource
    End Sub

    Sub AddSource(ByVal source As DataTable)
        ' Converts the table rows to Formula objects, then reuses the list overload.
        AddSource(source.ToTypedList(Of Formula))
    End Sub

    Public Class Configuracao
        Public Property MostraLicenciamento As Boolean
    End Class

    Public Class Construtor
        Public Property NomeMod As String
        Public Property AnoLetivo As String
    End Class

    Public Class Source
        Public Property Data As Formula
        Public Property Conf As Configuracao
    End Class

    Public Class Formula
        Public Property DiretorTurma As String
        Public Property Turma As String
    End Class
End Class

' Builds a Telerik report whose header text comes from a Construtor passed to the constructor.
' Either AddSource overload binds Formula rows as the report's data source.
Imports MilaLia.Core.Extensions.Data

Partial Public Class P55
    Inherits Telerik.Reporting.Report

    Public Sub New(dados As Construtor)
        InitializeComponent()

        Utils.SetDadosComuns(Me)

        txtAnoLetivo.Value = dados.AnoLetivo
        txtNomeMod.Value = dados.NomeMod
        txtNomeTurma.Value = dados.Turma
    End Sub

    Public Class Formula
        Public Property Nome As String
        Public Property Empresa As String
        Public Property Monitor As String
        Public Property Prof_Orientador As String
    End Class

    Public Class Construtor
        Public Property AnoLetivo As String
        Public Property Turma As String
        Public Property NomeMod As String
    End Class

    Public Overloads Sub AddSource(items As IEnumerable(Of Formula))
        Me.DataSource = items
    End Sub

    Public Overloads Sub AddSource(source As DataTable)
        ' The table is converted to a list of Formula, so both overloads end in the same binding
        ' call.
        Me.AddSource(source.ToTypedList(Of Formula)())
    End Sub

End Class

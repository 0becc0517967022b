' Builds a Telerik report whose header shows the fixed Info values and whose rows are bound to the
' supplied EB200.Formula list.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos
Partial Public Class EB201

    Public Class Info
        Public Property AnoLetivo As String
        Public Property IdRelatorio As String
    End Class

    Public Sub New(ByVal dadosFixos As Info, ByVal dados As List(Of EB200.Formula))
        ' This call is required by the designer.
        InitializeComponent()

        Utils.SetDadosComuns(Me)
        Me.txtIDRelatorio.Value = dadosFixos.IdRelatorio
        Me.txtAnoLetivo.Value = dadosFixos.AnoLetivo
        ' The list is bound as data, while the two header text boxes are set directly.
        Me.DataSource = dados

    End Sub

End Class
End Namespace

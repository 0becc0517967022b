Namespace Relatorios.Alunos.EB188_AgendaEscola_3
Partial Public Class Relatorio

    'Utilizado no desktop para passar a lista a ser apresentada.
    Public Sub SetToReport(ByVal item As List(Of Formula))
        Me.DataSource = item
    End Sub


    Public Sub New(ByVal usaAO As Boolean)
        Me.InitializeComponent()

        Call Utils.SetDadosComuns(Me)

        ' Set after InitializeComponent, which leaves the heading empty; usaAO picks the new
        ' spelling.
        If usaAO Then
            txtAtividade.Value = "ATIVIDADE"
        Else
            txtAtividade.Value = "ACTIVIDADE"
        End If
    End Sub

End Class
End Namespace

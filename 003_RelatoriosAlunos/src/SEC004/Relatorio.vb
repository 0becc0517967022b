' Report whose data source is the single Formula item passed to SetToReport.
Namespace Relatorios.Alunos.SEC004
Partial Public Class Relatorio

    Public Sub New()
        InitializeComponent()

        SetDadosComuns(Me)
    End Sub


    Public Sub SetToReport(ByVal item As Formula)
        Me.DataSource = item
    End Sub

End Class
End Namespace

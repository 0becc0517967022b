Imports MilaLia.Core.DataCode
Imports Telerik.Reporting.Drawing
Namespace Relatorios.Alunos.S21
Partial Public Class Relatorio
    Sub New()

        MyBase.New()

        'Esta chamada é exigida pelo Windows Form Designer.
        InitializeComponent()

        'Adicione quaisquer outras inicializações após a chamada de InitializeComponent().
        Call Utils.SetDadosComuns(Me)

    End Sub
    Public Sub SetToReport(ByVal item As Formula)
        With item
            Me.TextBox5.Value = .Escola
            Me.TextBox7.Value = .Curso
            Me.TextBox10.Value = .Discplina
            ' Year above class, on two lines.
            Me.TextBox6.Value = .AnoLetivo + vbCrLf + .Turma
            Me.TextBox58.Value = .IDRelatorio

        End With
        ' Replaces the design-time source; the table's rows come from this item's Notas.
        Me.DataSource = item
    End Sub
End Class
End Namespace

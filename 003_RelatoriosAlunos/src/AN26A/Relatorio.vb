' Fills a Telerik report describing a student across four school years from one Formula object.
' The constructor builds the designer layout and applies shared settings; SetToReport must then
' run before rendering, writing the header text boxes and binding the report and its table.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing


Namespace Relatorios.Alunos.AN26A
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Public Sub New()
        MyBase.New()

        'Required for telerik Reporting designer support
        InitializeComponent()
        Utils.SetDadosComuns(Me)
    End Sub

    Public Sub SetToReport(ByVal item As Formula)
        ' The prefix is written back into the item, so passing the same object twice doubles it;
        ' blank legends stay unprefixed.
        If Not String.IsNullOrWhiteSpace(item.Legenda) Then
            item.Legenda = "Legenda: " & item.Legenda
        End If

        txtCabAnoLetivo1.Value = String.Format("ANO LECTIVO {0}", item.AnoLectivo1)
        txtCabAnoLetivo2.Value = String.Format("ANO LECTIVO {0}", item.AnoLectivo2)
        txtCabAnoLetivo3.Value = String.Format("ANO LECTIVO {0}", item.AnoLectivo3)
        txtCabAnoLetivo4.Value = String.Format("ANO LECTIVO {0}", item.AnoLectivo4)

        ' For example, "7", "A" and 12 give "7, Turma A, N.º 12".
        txtAnoCurricular1.Value = String.Format("{0}, Turma {1}, N.º {2}", item.AnoCurricular1, item.Turma1, item.NumeroTurma1)
        txtAnoCurricular2.Value = String.Format("{0}, Turma {1}, N.º {2}", item.AnoCurricular2, item.Turma2, item.NumeroTurma2)
        txtAnoCurricular3.Value = String.Format("{0}, Turma {1}, N.º {2}", item.AnoCurricular3, item.Turma3, item.NumeroTurma3)
        txtAnoCurricular4.Value = String.Format("{0}, Turma {1}, N.º {2}", item.AnoCurricular4, item.Turma4, item.NumeroTurma4)

        txtSituacao1.Value = item.Situacao1
        txtSituacao2.Value = item.Situacao2
        txtSituacao3.Value = item.Situacao3
        txtSituacao4.Value = item.Situacao4

        DataSource = item
        ' The table is bound to the evaluations collection, not to the report's item.
        Table1.DataSource = item.Avaliacoes
    End Sub

End Class
End Namespace

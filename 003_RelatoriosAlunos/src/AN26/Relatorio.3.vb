' Fills a student report spanning three school years from one Formula object. The constructor
' builds the designer layout, then applies shared settings through Utils.SetDadosComuns.
' SetToReport then writes the header text boxes and binds the data.
Namespace Relatorios.Alunos.AN26
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Private WithEvents pbLogoCentral As Telerik.Reporting.PictureBox

    Public Sub New()
        MyBase.New()

        'This call is required by the designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        Utils.SetDadosComuns(Me)
    End Sub


    Public Sub SetToReport(item As Formula)

        ' This changes the caller's item, so passing the same item twice doubles the prefix. Blank
        ' or null legends stay unchanged.
        If Not String.IsNullOrWhiteSpace(item.Legenda) Then item.Legenda = "Legenda: " & item.Legenda

        txtCabAnoLetivo1.Value = String.Format("ANO LECTIVO {0}", item.AnoLectivo1)
        txtCabAnoLetivo2.Value = String.Format("ANO LECTIVO {0}", item.AnoLectivo2)
        txtCabAnoLetivo3.Value = String.Format("ANO LECTIVO {0}", item.AnoLectivo3)

        ' For example, values 7, B and 12 give "7, Turma B, N.º 12".
        txtAnoCurricular1.Value = String.Format("{0}, Turma {1}, N.º {2}", item.AnoCurricular1, item.Turma1, item.NumeroTurma1)
        txtAnoCurricular2.Value = String.Format("{0}, Turma {1}, N.º {2}", item.AnoCurricular2, item.Turma2, item.NumeroTurma2)
        txtAnoCurricular3.Value = String.Format("{0}, Turma {1}, N.º {2}", item.AnoCurricular3, item.Turma3, item.NumeroTurma3)

        txtSituacao1.Value = item.Situacao1
        txtSituacao2.Value = item.Situacao2
        txtSituacao3.Value = item.Situacao3

        DataSource = item
        ' The report binds to the single item, while the table's rows come from its Avaliacoes
        ' collection.
        Table1.DataSource = item.Avaliacoes
    End Sub

End Class
End Namespace

' Creates the report's data source and components, applies shared settings, then fills the header
' text boxes from the year, date range, class and report identifier passed in.
Imports MilaLia.Core.Extensions

Namespace Relatorios.Alunos.EB203_FaltasPorMotivo
Partial Public Class Relatorio_Alunos
    Inherits Telerik.Reporting.Report


    Public Sub New(ByVal preencheConstrutor As Construtor)
        MyBase.New()
        Me.MySource = New Source()
        Me.InitializeComponent()

        Call Utils.SetDadosComuns(Me)

        ' Fills the placeholders in order, so values "A", "B" and "C" give "A (de B a C)".
        txtAnoLectivoEDatas.Value = "{0} (de {1} a {2})".FormatWith(preencheConstrutor.AnoLectivo, preencheConstrutor.DataInicio, preencheConstrutor.DataTermo)
        txtTurma.Value = preencheConstrutor.Turma

        txtIDRelatorio.Value = preencheConstrutor.IDRelatorio
    End Sub


End Class
End Namespace

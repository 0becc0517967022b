Namespace Relatorios.Alunos
Partial Public Class AE007
    Inherits Telerik.Reporting.Report
    Friend WithEvents SubDisciplinaFrequenciaFacultativa1 As Relatorios.Alunos.SubEducacaoMoralReligiosa
    Friend WithEvents TextBox111 As Telerik.Reporting.TextBox
    Friend WithEvents txt_Impressao As Telerik.Reporting.TextBox
    Friend WithEvents Table1 As Telerik.Reporting.Table
    Friend WithEvents TextBox39 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox40 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox42 As Telerik.Reporting.TextBox
End Class
End Namespace

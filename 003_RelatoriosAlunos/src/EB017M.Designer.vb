Namespace Relatorios.Alunos
Partial Class EB017M

    Inherits Telerik.Reporting.Report
    Friend WithEvents CheckBox1 As Telerik.Reporting.CheckBox
    Friend WithEvents CheckBox2 As Telerik.Reporting.CheckBox
    Friend WithEvents CheckBox3 As Telerik.Reporting.CheckBox
    Friend WithEvents CheckBox4 As Telerik.Reporting.CheckBox
    Friend WithEvents txt_Impressao As Telerik.Reporting.TextBox
    Friend WithEvents txtData As Telerik.Reporting.TextBox
    Friend WithEvents groupHeaderSection9 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection8 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents SubReportQuestionario As Telerik.Reporting.SubReport
    Friend WithEvents PB_Fotografia As Telerik.Reporting.PictureBox
    Friend WithEvents subEnsinoArticulado As Telerik.Reporting.SubReport
    Friend WithEvents subReportDisciplinaFacultativa As Telerik.Reporting.SubReport
    Friend WithEvents subReportMudancaEscola As Telerik.Reporting.SubReport
    Friend WithEvents groupHeaderSection10 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection9 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents groupHeaderSection11 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection10 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents SubBoletimVacinas As Telerik.Reporting.SubReport
End Class
End Namespace

Namespace Relatorios.Alunos
Partial Class EB017
    Inherits Telerik.Reporting.Report
    Friend WithEvents txt_Impressao As Telerik.Reporting.TextBox
    Friend WithEvents txtData As Telerik.Reporting.TextBox
    Friend WithEvents subReportDisciplinaFacultativa As Telerik.Reporting.SubReport
    Friend WithEvents groupHeaderSection9 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection8 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents subReportMudancaEscola As Telerik.Reporting.SubReport
    Friend WithEvents groupHeaderSection10 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection9 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents groupHeaderSection11 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection10 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents subEnsinoArticulado As Telerik.Reporting.SubReport
    Friend WithEvents subBoletimVacinas As Telerik.Reporting.SubReport
    Friend WithEvents Table1 As Telerik.Reporting.Table
    Friend WithEvents Panel1 As Telerik.Reporting.Panel
    Friend WithEvents Table2 As Telerik.Reporting.Table
    Friend WithEvents Panel6 As Telerik.Reporting.Panel
    Friend WithEvents CheckBox4 As Telerik.Reporting.CheckBox
    Friend WithEvents CheckBox3 As Telerik.Reporting.CheckBox
    Friend WithEvents CheckBox2 As Telerik.Reporting.CheckBox
    Friend WithEvents CheckBox1 As Telerik.Reporting.CheckBox
    Friend WithEvents Table3 As Telerik.Reporting.Table
    Friend WithEvents Panel7 As Telerik.Reporting.Panel
    Friend WithEvents Table4 As Telerik.Reporting.Table
End Class
End Namespace

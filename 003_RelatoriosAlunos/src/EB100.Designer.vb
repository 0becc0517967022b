Namespace Relatorios.Alunos
Partial Public Class EB100
    Inherits Telerik.Reporting.Report
    Friend WithEvents groupHeaderSection2 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents subReportDisciplinaFacultativa As Telerik.Reporting.SubReport
    Friend WithEvents groupHeaderSection3 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection4 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents subAutorizacaoSaidaEscola As Telerik.Reporting.SubReport
    Friend WithEvents groupHeaderSection4 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection5 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents groupHeaderSection5 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection6 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents groupHeaderSection6 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection7 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents groupHeaderSection7 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupToWhitePage As Telerik.Reporting.GroupFooterSection
    Friend WithEvents groupHeaderSection8 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection8 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents subReportMudancaEscola As Telerik.Reporting.SubReport
    Friend WithEvents groupFooterSection9 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents groupHeaderSection9 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupHeaderSection10 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection10 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents groupHeaderSection11 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection11 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents subBoletimVacinas As Telerik.Reporting.SubReport
    Friend WithEvents subEnsinoArticulado As Telerik.Reporting.SubReport
End Class
End Namespace

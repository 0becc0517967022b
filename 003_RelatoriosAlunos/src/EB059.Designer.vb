Namespace Relatorios.Alunos
Partial Class EB059
    Inherits Relatorios.Alunos.EB013Worker

    Friend WithEvents SubReport1 As Telerik.Reporting.SubReport
    Friend WithEvents SubReport2 As Telerik.Reporting.SubReport
    Friend WithEvents SubReport4 As Telerik.Reporting.SubReport
    Friend WithEvents SubReport3 As Telerik.Reporting.SubReport
    Friend WithEvents SemSombreadoMais10 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents ComSombreadoMais10 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection1 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents SemSombreadoMais20 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents SubReport5 As Telerik.Reporting.SubReport
    Friend WithEvents groupFooterSection2 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents ComSombreadoMais20 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents SubReport6 As Telerik.Reporting.SubReport
    Friend WithEvents groupFooterSection3 As Telerik.Reporting.GroupFooterSection
End Class
End Namespace

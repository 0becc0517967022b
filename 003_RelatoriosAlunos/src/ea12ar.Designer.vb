Namespace Relatorios.Alunos
Partial Class EA12AR
    Inherits Telerik.Reporting.Report

    Friend WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents groupHeaderSection1 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection1 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents groupHeaderSection2 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupHeaderSection3 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents Panel2 As Telerik.Reporting.Panel
    Friend WithEvents Panel4 As Telerik.Reporting.Panel
    Friend WithEvents SubAutorizacaoSaidaDaEscola1 As Global.Relatorios.Alunos.SubAutorizacaoSaidaDaEscola
End Class
End Namespace

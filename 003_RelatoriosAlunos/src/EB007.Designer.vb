Namespace Relatorios.Alunos
Partial Class EB007
    Inherits Telerik.Reporting.Report

  Friend WithEvents txtData As Telerik.Reporting.TextBox
    Friend WithEvents txt_Impressao As Telerik.Reporting.TextBox
    Friend WithEvents chkMudarEscola_Nao As Telerik.Reporting.CheckBox
    Friend WithEvents chkMudarEscola_Sim As Telerik.Reporting.CheckBox
    Friend WithEvents subReportDisciplinaFacultativa As Telerik.Reporting.SubReport
    Friend WithEvents groupHeaderSection5 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection5 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents groupHeaderSection6 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection6 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents subAutorizacaoSaidaEscola As Telerik.Reporting.SubReport
    Friend WithEvents groupHeaderSection7 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection7 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents groupHeaderSection8 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection8 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents subBoletimVacinas As Telerik.Reporting.SubReport
    Friend WithEvents GroupOutrosDados As Telerik.Reporting.GroupFooterSection
    Friend WithEvents groupHeaderSection9 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection3 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents HtmlTextBox4 As Telerik.Reporting.HtmlTextBox
End Class
End Namespace

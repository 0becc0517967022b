Namespace Relatorios.Alunos
Partial Class EBBM00_Tabelas
    Inherits Telerik.Reporting.Report

    Private WithEvents detail As Telerik.Reporting.DetailSection
    Private WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Private WithEvents TextBox35 As Telerik.Reporting.TextBox
    Private WithEvents TextBox52 As Telerik.Reporting.TextBox
    Private WithEvents TextBox7 As Telerik.Reporting.TextBox
    Private WithEvents TextBox34 As Telerik.Reporting.TextBox
    Private WithEvents TextBox33 As Telerik.Reporting.TextBox
    Private WithEvents TextBox123 As Telerik.Reporting.TextBox
    Private WithEvents TextBox131 As Telerik.Reporting.TextBox
    Private WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Private WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection
    Private WithEvents groupHeaderSection1 As Telerik.Reporting.GroupHeaderSection
    Private WithEvents groupFooterSection1 As Telerik.Reporting.GroupFooterSection
    Private WithEvents grpAEC As Telerik.Reporting.GroupHeaderSection
    Private WithEvents grpSaidaEscola As Telerik.Reporting.GroupHeaderSection
    Private WithEvents groupFooterSection4 As Telerik.Reporting.GroupFooterSection
    Private WithEvents txtMoradaEscola As Telerik.Reporting.TextBox
    Private WithEvents txtIDRelatorio As Telerik.Reporting.TextBox
    Private WithEvents txtEmailEscola As Telerik.Reporting.TextBox
    Private WithEvents txtFaxEscola As Telerik.Reporting.TextBox
    Private WithEvents txtTelfEscola As Telerik.Reporting.TextBox
    Private WithEvents grpAutorizacaoSaidaExtra As Telerik.Reporting.GroupHeaderSection
    Private WithEvents groupFooterSection5 As Telerik.Reporting.GroupFooterSection
    Private WithEvents txtFrequentou As Telerik.Reporting.HtmlTextBox
    Private WithEvents groupToWhitePage As Telerik.Reporting.GroupFooterSection
    Private WithEvents groupFooterSection3 As Telerik.Reporting.GroupFooterSection
    Private WithEvents groupFooterSection2 As Telerik.Reporting.GroupFooterSection
    Private WithEvents grpTransferencia As Telerik.Reporting.GroupHeaderSection
    Private WithEvents groupHeaderSection2 As Telerik.Reporting.GroupHeaderSection
    Private WithEvents TextBox46 As Telerik.Reporting.TextBox
    Private WithEvents TextBox47 As Telerik.Reporting.TextBox
    Private WithEvents TextBox48 As Telerik.Reporting.TextBox
    Private WithEvents SubReportAutorizacaoSaidaExtra As Telerik.Reporting.SubReport
    Private WithEvents TextBox60 As Telerik.Reporting.TextBox
End Class
End Namespace

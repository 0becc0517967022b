Namespace Relatorios.Alunos
Partial Public Class AN27_2021
    Inherits Telerik.Reporting.Report

#Region "COMPONENTS"
    Private WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Private WithEvents detail As Telerik.Reporting.DetailSection
    Private WithEvents LogoAngola As Telerik.Reporting.PictureBox
    Private WithEvents TextBox2 As Telerik.Reporting.TextBox
    Private WithEvents TextBox32 As Telerik.Reporting.TextBox
    Private WithEvents TextBox33 As Telerik.Reporting.TextBox
    Private WithEvents TextBox35 As Telerik.Reporting.TextBox
    Private WithEvents TextBox37 As Telerik.Reporting.TextBox
    Private WithEvents TextBox38 As Telerik.Reporting.TextBox
    Private WithEvents TextBox80 As Telerik.Reporting.TextBox
    Private WithEvents TextBox119 As Telerik.Reporting.TextBox
    Private WithEvents Group1 As Telerik.Reporting.Group
    Private WithEvents Group2 As Telerik.Reporting.Group
    Private WithEvents TextBox112 As Telerik.Reporting.TextBox
    Private WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    Private WithEvents Group3 As Telerik.Reporting.Group
    Private WithEvents FooterDisc9A16 As Telerik.Reporting.GroupFooterSection
    Private WithEvents HeaderDisc9A16 As Telerik.Reporting.GroupHeaderSection
    Private WithEvents Group4 As Telerik.Reporting.Group
    Private WithEvents PageFooterSection1 As Telerik.Reporting.PageFooterSection
    Private WithEvents TextBox7 As Telerik.Reporting.TextBox
    Private WithEvents TextBox6 As Telerik.Reporting.TextBox
    Private WithEvents TextBox5 As Telerik.Reporting.TextBox
    Private WithEvents TextBox4 As Telerik.Reporting.TextBox
    Private WithEvents TextBox9 As Telerik.Reporting.TextBox
    Private WithEvents txtTitulo As Telerik.Reporting.TextBox
    Private WithEvents TextBox3 As Telerik.Reporting.TextBox
    Private WithEvents TextBox14 As Telerik.Reporting.TextBox
    Private WithEvents TextBox24 As Telerik.Reporting.TextBox
    Private WithEvents htmlCabecalho As Telerik.Reporting.HtmlTextBox
    Private WithEvents TextBox51 As Telerik.Reporting.TextBox
    Private WithEvents FooterLegenda As Telerik.Reporting.GroupFooterSection
    Private WithEvents HeaderLegenda As Telerik.Reporting.GroupHeaderSection
    Private WithEvents FooterDisc1A8 As Telerik.Reporting.GroupFooterSection
    Private WithEvents Table3 As Telerik.Reporting.Table
    Private WithEvents TextBox13 As Telerik.Reporting.TextBox
    Private WithEvents TextBox90 As Telerik.Reporting.TextBox
    Private WithEvents TextBox92 As Telerik.Reporting.TextBox
    Private WithEvents TextBox98 As Telerik.Reporting.TextBox
    Private WithEvents TextBox104 As Telerik.Reporting.TextBox
    Private WithEvents TextBox110 As Telerik.Reporting.TextBox
    Private WithEvents TextBox139 As Telerik.Reporting.TextBox
    Private WithEvents TextBox261 As Telerik.Reporting.TextBox
    Private WithEvents TextBox10 As Telerik.Reporting.TextBox
    Private WithEvents TextBox25 As Telerik.Reporting.TextBox
    Private WithEvents TextBox34 As Telerik.Reporting.TextBox
    Private WithEvents TextBox45 As Telerik.Reporting.TextBox
    Private WithEvents TextBox52 As Telerik.Reporting.TextBox
    Private WithEvents TextBox68 As Telerik.Reporting.TextBox
    Private WithEvents TextBox73 As Telerik.Reporting.TextBox
    Private WithEvents TextBox77 As Telerik.Reporting.TextBox
    Private WithEvents TextBox83 As Telerik.Reporting.TextBox
    Private WithEvents TextBox86 As Telerik.Reporting.TextBox
    Private WithEvents TextBox315 As Telerik.Reporting.TextBox
    Private WithEvents TextBox316 As Telerik.Reporting.TextBox
    Private WithEvents TextBox319 As Telerik.Reporting.TextBox
    Private WithEvents TextBox8 As Telerik.Reporting.TextBox
    Private WithEvents TextBox65 As Telerik.Reporting.TextBox
    Private WithEvents TextBox124 As Telerik.Reporting.TextBox
    Private WithEvents TextBox70 As Telerik.Reporting.TextBox
    Private WithEvents TextBox84 As Telerik.Reporting.TextBox
    Private WithEvents TextBox181 As Telerik.Reporting.TextBox
    Private WithEvents TextBox17 As Telerik.Reporting.TextBox
    Private WithEvents TextBox82 As Telerik.Reporting.TextBox
    Private WithEvents TextBox20 As Telerik.Reporting.TextBox
    Private WithEvents TextBox103 As Telerik.Reporting.TextBox
    Private WithEvents TextBox22 As Telerik.Reporting.TextBox
    Private WithEvents TextBox71 As Telerik.Reporting.TextBox
    Private WithEvents TextBox182 As Telerik.Reporting.TextBox
    Private WithEvents TextBox143 As Telerik.Reporting.TextBox
    Private WithEvents TextBox76 As Telerik.Reporting.TextBox
    Private WithEvents TextBox140 As Telerik.Reporting.TextBox
    Private WithEvents TextBox28 As Telerik.Reporting.TextBox
    Private WithEvents TextBox29 As Telerik.Reporting.TextBox
    Private WithEvents TextBox133 As Telerik.Reporting.TextBox
    Private WithEvents TextBox184 As Telerik.Reporting.TextBox
    Private WithEvents TextBox144 As Telerik.Reporting.TextBox
    Private WithEvents TextBox147 As Telerik.Reporting.TextBox
    Private WithEvents TextBox148 As Telerik.Reporting.TextBox
    Private WithEvents TextBox40 As Telerik.Reporting.TextBox
#End Region

End Class
End Namespace

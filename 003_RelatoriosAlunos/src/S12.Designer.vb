Namespace Relatorios.Alunos
Partial Public Class S12
    Inherits Telerik.Reporting.Report

    Private WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection

    Private WithEvents detail As Telerik.Reporting.DetailSection

    Private WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection

    Private WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource

    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox

    Private WithEvents Shape2 As Telerik.Reporting.Shape

    Private WithEvents Shape1 As Telerik.Reporting.Shape

    Private WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection

    Private WithEvents TextBox12 As Telerik.Reporting.TextBox

    Private WithEvents TextBox11 As Telerik.Reporting.TextBox

    Private WithEvents TextBox10 As Telerik.Reporting.TextBox

    Private WithEvents TextBox8 As Telerik.Reporting.TextBox

    Private WithEvents TextBox6 As Telerik.Reporting.TextBox

    Private WithEvents TextBox4 As Telerik.Reporting.TextBox

    Private WithEvents TextBox5 As Telerik.Reporting.TextBox

    Private WithEvents TextBox3 As Telerik.Reporting.TextBox

    Private WithEvents TextBox2 As Telerik.Reporting.TextBox

    Private WithEvents EB107 As EB107

    Friend WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection

    Friend WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection

    Friend WithEvents groupHeaderSection1 As Telerik.Reporting.GroupHeaderSection

    Friend WithEvents groupFooterSection1 As Telerik.Reporting.GroupFooterSection

    Friend WithEvents groupHeaderSection2 As Telerik.Reporting.GroupHeaderSection

    Friend WithEvents groupHeaderSection3 As Telerik.Reporting.GroupHeaderSection

    Friend WithEvents Panel2 As Telerik.Reporting.Panel

    Private WithEvents Shape6 As Telerik.Reporting.Shape

    Friend WithEvents Panel4 As Telerik.Reporting.Panel

    Private WithEvents Shape7 As Telerik.Reporting.Shape

    Private WithEvents txtImpresso As Telerik.Reporting.TextBox

    Private WithEvents txtTelfEscola As Telerik.Reporting.TextBox

    Private WithEvents txtFaxEscola As Telerik.Reporting.TextBox

    Private WithEvents txtEmailEscola As Telerik.Reporting.TextBox

    Private WithEvents txtMoradaEscola As Telerik.Reporting.TextBox

    Private WithEvents groupFooterSection3 As Telerik.Reporting.GroupFooterSection

    Private WithEvents pbLogoCentral As Telerik.Reporting.PictureBox

    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox

    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox

    Friend WithEvents groupHeaderSection4 As Telerik.Reporting.GroupHeaderSection

    Friend WithEvents groupFooterSection4 As Telerik.Reporting.GroupFooterSection

    Friend WithEvents groupHeaderSection5 As Telerik.Reporting.GroupHeaderSection

    Friend WithEvents groupFooterSection5 As Telerik.Reporting.GroupFooterSection

    Friend WithEvents groupHeaderSection6 As Telerik.Reporting.GroupHeaderSection

    Friend WithEvents groupFooterSection6 As Telerik.Reporting.GroupFooterSection

    Friend WithEvents subReportMudancaEscola As Telerik.Reporting.SubReport

    Friend WithEvents groupHeaderSection7 As Telerik.Reporting.GroupHeaderSection

    Friend WithEvents groupFooterSection7 As Telerik.Reporting.GroupFooterSection

    Private WithEvents TextBox56 As Telerik.Reporting.TextBox

    Private WithEvents TextBox64 As Telerik.Reporting.TextBox

    Friend WithEvents subBoletimVacinas As Telerik.Reporting.SubReport

    Friend WithEvents subEnsinoArticulado As Telerik.Reporting.SubReport

    Private WithEvents TextBox50 As Telerik.Reporting.TextBox

    Friend WithEvents groupHeaderSection8 As Telerik.Reporting.GroupHeaderSection

    Friend WithEvents groupFooterSection8 As Telerik.Reporting.GroupFooterSection

    Private WithEvents Panel5 As Telerik.Reporting.Panel

    Private WithEvents TextBox70 As Telerik.Reporting.TextBox

    Private WithEvents SubEB107 As Telerik.Reporting.SubReport

    Friend WithEvents Table1 As Telerik.Reporting.Table

    Friend WithEvents Panel1 As Telerik.Reporting.Panel

    Friend WithEvents Table2 As Telerik.Reporting.Table

    Friend WithEvents Panel7 As Telerik.Reporting.Panel

    Private WithEvents TextBox37 As Telerik.Reporting.TextBox

    Private WithEvents TextBox36 As Telerik.Reporting.TextBox

    Private WithEvents TextBox35 As Telerik.Reporting.TextBox

    Private WithEvents TextBox34 As Telerik.Reporting.TextBox

    Private WithEvents TextBox33 As Telerik.Reporting.TextBox

    Private WithEvents TextBox32 As Telerik.Reporting.TextBox

    Private WithEvents TextBox31 As Telerik.Reporting.TextBox

    Private WithEvents TextBox30 As Telerik.Reporting.TextBox

    Private WithEvents TextBox29 As Telerik.Reporting.TextBox

    Private WithEvents TextBox28 As Telerik.Reporting.TextBox

    Private WithEvents TextBox27 As Telerik.Reporting.TextBox

    Private WithEvents TextBox26 As Telerik.Reporting.TextBox

    Private WithEvents TextBox25 As Telerik.Reporting.TextBox

    Private WithEvents TextBox24 As Telerik.Reporting.TextBox

    Private WithEvents TextBox23 As Telerik.Reporting.TextBox

    Private WithEvents TextBox22 As Telerik.Reporting.TextBox

    Private WithEvents TextBox21 As Telerik.Reporting.TextBox

    Private WithEvents TextBox20 As Telerik.Reporting.TextBox

    Private WithEvents TextBox19 As Telerik.Reporting.TextBox

    Private WithEvents TextBox18 As Telerik.Reporting.TextBox

    Private WithEvents TextBox16 As Telerik.Reporting.TextBox

    Private WithEvents TextBox15 As Telerik.Reporting.TextBox

    Private WithEvents TextBox17 As Telerik.Reporting.TextBox
End Class
End Namespace

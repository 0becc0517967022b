Namespace Relatorios.Alunos
Partial Public Class EB085
    Inherits Telerik.Reporting.Report

    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox35 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox36 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox37 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox38 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox39 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox40 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox41 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox42 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox43 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox44 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox45 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox46 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox47 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox48 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox49 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox50 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox51 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox52 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox53 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox54 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox55 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox56 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox57 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox58 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox59 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    Friend WithEvents Shape2 As Telerik.Reporting.Shape
    Friend WithEvents Shape1 As Telerik.Reporting.Shape
    Friend WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    Friend WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection

    Friend WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Friend WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Friend WithEvents pbLogoCentral As Telerik.Reporting.PictureBox

    Friend WithEvents txtDia1 As Telerik.Reporting.TextBox
    Friend WithEvents txtDia2 As Telerik.Reporting.TextBox
    Friend WithEvents txtDia3 As Telerik.Reporting.TextBox
    Friend WithEvents txtDia4 As Telerik.Reporting.TextBox
    Friend WithEvents txtDia5 As Telerik.Reporting.TextBox
    Friend WithEvents txtDia6 As Telerik.Reporting.TextBox
    Friend WithEvents txtDia7 As Telerik.Reporting.TextBox
    Friend WithEvents txtDia8 As Telerik.Reporting.TextBox
    Friend WithEvents txtDia9 As Telerik.Reporting.TextBox
    Friend WithEvents txtDia10 As Telerik.Reporting.TextBox
    Friend WithEvents txtDia11 As Telerik.Reporting.TextBox
    Friend WithEvents txtDia12 As Telerik.Reporting.TextBox
    Friend WithEvents txtDia13 As Telerik.Reporting.TextBox
    Friend WithEvents txtDia14 As Telerik.Reporting.TextBox
    Friend WithEvents txtDia15 As Telerik.Reporting.TextBox
    Friend WithEvents txtDia16 As Telerik.Reporting.TextBox
    Friend WithEvents txtDia17 As Telerik.Reporting.TextBox
    Friend WithEvents txtDia18 As Telerik.Reporting.TextBox
    Friend WithEvents txtDia19 As Telerik.Reporting.TextBox
    Friend WithEvents txtDia20 As Telerik.Reporting.TextBox
    Friend WithEvents txtDia21 As Telerik.Reporting.TextBox
    Friend WithEvents txtDia22 As Telerik.Reporting.TextBox
    Friend WithEvents txtDia23 As Telerik.Reporting.TextBox

End Class
End Namespace

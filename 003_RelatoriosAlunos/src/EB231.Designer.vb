Namespace Relatorios.Alunos
Partial Class EB231
    Inherits Telerik.Reporting.Report
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents Shape1 As Telerik.Reporting.Shape
    Friend WithEvents Shape2 As Telerik.Reporting.Shape
    Friend WithEvents grpHeaderIdentificacaoAluno As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents grpHeaderEE As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents grpHeaderFiliacao As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents Panel1 As Telerik.Reporting.Panel
    Friend WithEvents Panel2 As Telerik.Reporting.Panel
    Friend WithEvents grpHeaderOutrosDados As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents Panel3 As Telerik.Reporting.Panel
    Friend WithEvents Panel4 As Telerik.Reporting.Panel
    Friend WithEvents Panel5 As Telerik.Reporting.Panel
    Friend WithEvents Panel6 As Telerik.Reporting.Panel
    Friend WithEvents Panel7 As Telerik.Reporting.Panel
    Friend WithEvents Panel10 As Telerik.Reporting.Panel
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
End Class
End Namespace

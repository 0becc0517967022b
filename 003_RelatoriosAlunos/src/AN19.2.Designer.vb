Namespace Relatorios.Alunos
Partial Class AN19

    Inherits Telerik.Reporting.Report
    Private WithEvents detail As Telerik.Reporting.DetailSection
    Private WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Private WithEvents TextBox52 As Telerik.Reporting.TextBox
    Private WithEvents TextBox7 As Telerik.Reporting.TextBox
    Private WithEvents TextBox12 As Telerik.Reporting.TextBox
    Private WithEvents TextBox13 As Telerik.Reporting.TextBox
    Private WithEvents TextBox16 As Telerik.Reporting.TextBox
    Private WithEvents TextBox17 As Telerik.Reporting.TextBox
    Private WithEvents txt_MoradaAlunoAtualizacao As Telerik.Reporting.TextBox
    Private WithEvents txt_TelefoneAlunoAtualizacao As Telerik.Reporting.TextBox
    Private WithEvents TextBox26 As Telerik.Reporting.TextBox
    Private WithEvents TextBox28 As Telerik.Reporting.TextBox
    Private WithEvents TextBox9 As Telerik.Reporting.TextBox
    Private WithEvents TextBox14 As Telerik.Reporting.TextBox
    Private WithEvents TextBox18 As Telerik.Reporting.TextBox
    Private WithEvents TextBox23 As Telerik.Reporting.TextBox
    Private WithEvents TextBox34 As Telerik.Reporting.TextBox
    Private WithEvents TextBox33 As Telerik.Reporting.TextBox
    Private WithEvents TextBox91 As Telerik.Reporting.TextBox
    Private WithEvents TextBox94 As Telerik.Reporting.TextBox
    Private WithEvents TextBox96 As Telerik.Reporting.TextBox
    Private WithEvents TextBox97 As Telerik.Reporting.TextBox
    Private WithEvents TextBox99 As Telerik.Reporting.TextBox
    Private WithEvents TextBox123 As Telerik.Reporting.TextBox
    Private WithEvents TextBox131 As Telerik.Reporting.TextBox
    Private WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Private WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection
    Private WithEvents groupHeaderSection1 As Telerik.Reporting.GroupHeaderSection
    Private WithEvents groupFooterSection1 As Telerik.Reporting.GroupFooterSection
    Private WithEvents grpAEC As Telerik.Reporting.GroupHeaderSection
    Private WithEvents grpSaidaEscola As Telerik.Reporting.GroupHeaderSection
    Private WithEvents groupFooterSection4 As Telerik.Reporting.GroupFooterSection
    Private WithEvents grpAutorizacaoSaidaExtra As Telerik.Reporting.GroupHeaderSection
    Private WithEvents groupFooterSection5 As Telerik.Reporting.GroupFooterSection
    Private WithEvents Panel4 As Telerik.Reporting.Panel
    Private WithEvents Shape6 As Telerik.Reporting.Shape
    Private WithEvents Panel5 As Telerik.Reporting.Panel
    Private WithEvents Shape7 As Telerik.Reporting.Shape
    Private WithEvents txtFrequentou As Telerik.Reporting.HtmlTextBox
    Private WithEvents groupToWhitePage As Telerik.Reporting.GroupFooterSection
    Private WithEvents groupFooterSection3 As Telerik.Reporting.GroupFooterSection
    Private WithEvents groupFooterSection2 As Telerik.Reporting.GroupFooterSection
    Private WithEvents grpTransferencia As Telerik.Reporting.GroupHeaderSection
    Private WithEvents groupHeaderSection2 As Telerik.Reporting.GroupHeaderSection
    Private WithEvents TextBox32 As Telerik.Reporting.TextBox
    Private WithEvents TextBox37 As Telerik.Reporting.TextBox
    Private WithEvents TextBox29 As Telerik.Reporting.TextBox
    Private WithEvents TextBox31 As Telerik.Reporting.TextBox
    Private WithEvents TextBox38 As Telerik.Reporting.TextBox
    Private WithEvents Aluno As Telerik.Reporting.TextBox

End Class
End Namespace

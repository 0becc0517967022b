Namespace Relatorios.Alunos
Partial Class AE017
    Inherits Telerik.Reporting.Report
    Friend WithEvents CheckBox1 As Telerik.Reporting.CheckBox
    Friend WithEvents CheckBox2 As Telerik.Reporting.CheckBox
    Friend WithEvents CheckBox3 As Telerik.Reporting.CheckBox
    Friend WithEvents CheckBox4 As Telerik.Reporting.CheckBox
    Friend WithEvents SubDisciplinaFrequenciaFacultativa1 As SubEducacaoMoralReligiosa
    Friend WithEvents txt_Impressao As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents Table1 As Telerik.Reporting.Table
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox36 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox37 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox38 As Telerik.Reporting.TextBox
End Class
End Namespace

Namespace Relatorios.Alunos
Partial Class AE007
    Inherits Telerik.Reporting.Report
    Private WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Private WithEvents detail As Telerik.Reporting.DetailSection
    Private WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Private WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    Private WithEvents TextBox1 As Telerik.Reporting.TextBox
    Private WithEvents TextBox3 As Telerik.Reporting.TextBox
    Private WithEvents TextBox4 As Telerik.Reporting.TextBox
    Private WithEvents TextBox5 As Telerik.Reporting.TextBox
    Private WithEvents TextBox7 As Telerik.Reporting.TextBox
    Private WithEvents TextBox9 As Telerik.Reporting.TextBox
    Private WithEvents TextBox10 As Telerik.Reporting.TextBox
    Private WithEvents shp_Sim As Telerik.Reporting.Shape
    Private WithEvents shp_Nao As Telerik.Reporting.Shape
    Private WithEvents TextBox11 As Telerik.Reporting.TextBox
    Private WithEvents TextBox15 As Telerik.Reporting.TextBox
    Private WithEvents TextBox16 As Telerik.Reporting.TextBox
    Private WithEvents TextBox17 As Telerik.Reporting.TextBox
    Private WithEvents TextBox23 As Telerik.Reporting.TextBox
    Private WithEvents TextBox24 As Telerik.Reporting.TextBox
    Private WithEvents txt_AlunoConcNat As Telerik.Reporting.TextBox
    Private WithEvents txt_AlunoDistNat As Telerik.Reporting.TextBox
    Private WithEvents txt_AlunoFregNat As Telerik.Reporting.TextBox
    Private WithEvents txt_AlunoResidencia As Telerik.Reporting.TextBox
    Private WithEvents txt_AlunoLocalidade As Telerik.Reporting.TextBox
    Private WithEvents txt_AlunoTelefone As Telerik.Reporting.TextBox
    Private WithEvents txt_AlunoTelemovel As Telerik.Reporting.TextBox
    Private WithEvents txt_AlunoEmail As Telerik.Reporting.TextBox
    Private WithEvents txt_EE_Residencia As Telerik.Reporting.TextBox
    Private WithEvents txt_EE_Nome As Telerik.Reporting.TextBox
    Private WithEvents txt_EE_Localidade As Telerik.Reporting.TextBox
    Private WithEvents txt_EE_Telefone As Telerik.Reporting.TextBox
    Private WithEvents txt_EE_Telemovel As Telerik.Reporting.TextBox
    Private WithEvents txt_EE_EMAIL As Telerik.Reporting.TextBox
    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Private WithEvents TextBox74 As Telerik.Reporting.TextBox
    Private WithEvents ds As Telerik.Reporting.ObjectDataSource
    Private WithEvents txtTelfEscola As Telerik.Reporting.TextBox
    Private WithEvents txtFaxEscola As Telerik.Reporting.TextBox
    Private WithEvents txtEmailEscola As Telerik.Reporting.TextBox
    Private WithEvents txtMoradaEscola As Telerik.Reporting.TextBox
    Private WithEvents groupFooterSection1 As Telerik.Reporting.GroupFooterSection
    Private WithEvents groupFooterSection2 As Telerik.Reporting.GroupFooterSection
    Private WithEvents TextBox78 As Telerik.Reporting.TextBox
    Private WithEvents TextBox26 As Telerik.Reporting.TextBox
    Private WithEvents TextBox101 As Telerik.Reporting.TextBox
    Private WithEvents TextBox85 As Telerik.Reporting.TextBox
    Private WithEvents TextBox89 As Telerik.Reporting.TextBox
    Private WithEvents TextBox94 As Telerik.Reporting.TextBox
    Private WithEvents TextBox105 As Telerik.Reporting.TextBox
    Private WithEvents TextBox109 As Telerik.Reporting.TextBox
    Private WithEvents TextBox113 As Telerik.Reporting.TextBox
    Private WithEvents tbAluno As Telerik.Reporting.Table
    Private WithEvents tbEE As Telerik.Reporting.Table
    Private WithEvents TextBox8 As Telerik.Reporting.TextBox
    Private WithEvents TextBox41 As Telerik.Reporting.TextBox
    Private WithEvents TextBox51 As Telerik.Reporting.TextBox
    Private WithEvents TextBox67 As Telerik.Reporting.TextBox
    Private WithEvents TextBox75 As Telerik.Reporting.TextBox
    Private WithEvents TextBox103 As Telerik.Reporting.TextBox
    Private WithEvents TextBox36 As Telerik.Reporting.TextBox
    Private WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Private WithEvents groupHeaderSection1 As Telerik.Reporting.GroupHeaderSection
    Private WithEvents groupHeaderSection2 As Telerik.Reporting.GroupHeaderSection
    Private WithEvents groupHeaderSection3 As Telerik.Reporting.GroupHeaderSection
    Private WithEvents Panel1 As Telerik.Reporting.Panel
    Private WithEvents Shape2 As Telerik.Reporting.Shape
    Private WithEvents Panel2 As Telerik.Reporting.Panel
    Private WithEvents Shape3 As Telerik.Reporting.Shape
    Private WithEvents groupFooterSection3 As Telerik.Reporting.GroupFooterSection
    Private WithEvents groupHeaderSection4 As Telerik.Reporting.GroupHeaderSection
    Private WithEvents groupFooterSection4 As Telerik.Reporting.GroupFooterSection
    Private WithEvents TextBox38 As Telerik.Reporting.TextBox
    Private WithEvents TextBox43 As Telerik.Reporting.TextBox

    Public Sub New()
        InitializeComponent()
        Utils.SetDadosComuns(Me)
    End Sub
End Class
End Namespace

' Defines a Telerik report whose layout is built by the constructor and whose data is supplied
' afterwards through SetFormula. SetFormula assigns one Formula object as the data source of the
' report and of both tables, tbAluno and tbEE. Only when that object's ApenasDadosAlunoEE flag is
' True does it go on to pass the report's sections to Utils.SetWhiteSpaceA4. Callers must
' construct the report first and then call SetFormula before rendering, because the report has no
' data source until then.
Namespace Relatorios.Alunos
Partial Public Class EA007AR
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
    ''' <summary>
    ''' tbAluno and tbEE are Table items with their own DataSource, so SetFormula binds each of them
    ''' in addition to the report itself.
    ''' </summary>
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
    Private WithEvents TextBox19 As Telerik.Reporting.TextBox
    Private WithEvents TextBox16 As Telerik.Reporting.TextBox
    Private WithEvents TextBox17 As Telerik.Reporting.TextBox
    Private WithEvents TextBox18 As Telerik.Reporting.TextBox
    Private WithEvents TextBox73 As Telerik.Reporting.TextBox
    Private WithEvents TextBox20 As Telerik.Reporting.TextBox
    Private WithEvents TextBox69 As Telerik.Reporting.TextBox
    Private WithEvents TextBox68 As Telerik.Reporting.TextBox
    Private WithEvents TextBox52 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' The shared helper runs after InitializeComponent, so it receives the report with its
    ''' designer-declared items already in place.
    ''' </summary>
    Public Sub New()

        InitializeComponent()

        Utils.SetDadosComuns(Me)

    End Sub

    ''' <summary>
    ''' Form must not be Nothing, because reading form.ApenasDadosAlunoEE would then throw a
    ''' NullReferenceException, and by that point the data sources have already been set to Nothing.
    ''' </summary>
    Public Sub SetFormula(ByVal form As EA007AR.Formula)

        ' The same Formula instance is shared by both tables and the report, so every data item
        ' reads from one object and not from copies.
        Me.tbAluno.DataSource = form
        Me.tbEE.DataSource = form

        Me.DataSource = form

        ' When the flag is False the method stops here and leaves the section layout as
        ' InitializeComponent built it.
        If Not form.ApenasDadosAlunoEE Then

            Return

        End If

        ' The call receives all twelve section fields declared in the class, each exactly once.
        ' The first array holds six: the page header and footer, groupHeaderSection,
        ' groupHeaderSection1, groupHeaderSection3 and groupFooterSection1. The second array holds
        ' five: groupHeaderSection2, detail, and groupFooterSection4, groupFooterSection3 and
        ' groupFooterSection2. groupHeaderSection4 is passed on its own as the last argument.
        Utils.SetWhiteSpaceA4(Me, New Telerik.Reporting.ReportSectionBase() {pageHeaderSection1, groupHeaderSection, groupHeaderSection1, groupHeaderSection3,
                        groupFooterSection1,                     pageFooterSection1},
        New Telerik.Reporting.ReportSectionBase() {groupHeaderSection2, detail, groupFooterSection4, groupFooterSection3, groupFooterSection2}, groupHeaderSection4)

    End Sub

End Class
End Namespace

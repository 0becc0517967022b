' Declares the text boxes of a Telerik report about one student: school, school year and student
' name, then name, birthplace, nationality, contact, academic background, profession and
' employment for the EE, the mother and the father.
Namespace Relatorios.Alunos.AN22
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
#Region " Reporting Designer Generated Code"
    ''' <summary>
    ''' Each box is declared WithEvents, so this class's methods can bind to its events with Handles
    ''' clauses, and assigning a new box to a field moves those bindings to it.
    ''' </summary>
    Private WithEvents txtEscola As Telerik.Reporting.TextBox
    Private WithEvents txtAnoLetivo As Telerik.Reporting.TextBox
    Private WithEvents txtNomeAluno As Telerik.Reporting.TextBox
    Private WithEvents txtParentescoEENomeEE As Telerik.Reporting.TextBox
    Private WithEvents txtNomeEE As Telerik.Reporting.TextBox
    Private WithEvents txtNaturalidadeEE As Telerik.Reporting.TextBox
    Private WithEvents txtNacionalidadeEE As Telerik.Reporting.TextBox
    Private WithEvents txtContatoEE As Telerik.Reporting.TextBox
    Private WithEvents txtFormacaoAcademicaEE As Telerik.Reporting.TextBox
    Private WithEvents txtProfissaoEE As Telerik.Reporting.TextBox
    Private WithEvents txtSituacaoEmpregoEE As Telerik.Reporting.TextBox
    Private WithEvents txtNomeMae As Telerik.Reporting.TextBox
    Private WithEvents txtNaturalidadeMae As Telerik.Reporting.TextBox
    Private WithEvents txtNacionalidadeMae As Telerik.Reporting.TextBox
    Private WithEvents txtContatoMae As Telerik.Reporting.TextBox
    Private WithEvents txtFormacaoAcademicaMae As Telerik.Reporting.TextBox
    Private WithEvents txtProfissaoMae As Telerik.Reporting.TextBox
    Private WithEvents txtSituacaoEmpregoMae As Telerik.Reporting.TextBox
    Private WithEvents txtNomePai As Telerik.Reporting.TextBox
    Private WithEvents txtNaturalidadePai As Telerik.Reporting.TextBox
    Private WithEvents txtNacionalidadePai As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The father's contact and employment boxes are named txtContactoPai and txtEmpregoPai, a
    ''' different pattern from the mother's and EE's boxes, so refer to them by exactly these names.
    ''' </summary>
    Private WithEvents txtContactoPai As Telerik.Reporting.TextBox
    Private WithEvents txtFormacaoAcademicaPai As Telerik.Reporting.TextBox
    Private WithEvents txtProfissaoPai As Telerik.Reporting.TextBox
    Private WithEvents txtEmpregoPai As Telerik.Reporting.TextBox
#End Region
End Class
End Namespace

' Defines a Telerik report for students whose only logic is its constructor: InitializeComponent
' runs first, and then the report instance is passed to Utils.SetDadosComuns. The private fields
' hold the report's controls, such as text boxes, a shape, a school-name text box and three
' picture boxes.
Namespace Relatorios.Alunos
Partial Public Class AN19
    Inherits Telerik.Reporting.Report

#Region "INia_Raiz"

    Public Sub New()
        InitializeComponent()
        ' Runs after InitializeComponent so that whatever that call sets up already exists when
        ' the shared helper receives this report.
        Utils.SetDadosComuns(Me) 'DADOS COMUNS A TODOS OS RELATÓRIOS
    End Sub

#End Region

#Region "INia_Const/Var"

    ''' <summary>
    ''' WithEvents lets methods in this class handle these controls' events through Handles clauses.
    ''' </summary>
    Private WithEvents TextBox39 As Telerik.Reporting.TextBox
    Private WithEvents TextBox40 As Telerik.Reporting.TextBox
    Private WithEvents TextBox41 As Telerik.Reporting.TextBox
    Private WithEvents TextBox42 As Telerik.Reporting.TextBox
    Private WithEvents TextBox43 As Telerik.Reporting.TextBox
    Private WithEvents TextBox44 As Telerik.Reporting.TextBox
    Private WithEvents TextBox60 As Telerik.Reporting.TextBox
    Private WithEvents TextBox75 As Telerik.Reporting.TextBox
    Private WithEvents TextBox73 As Telerik.Reporting.TextBox
    Private WithEvents TextBox77 As Telerik.Reporting.TextBox
    Private WithEvents TextBox78 As Telerik.Reporting.TextBox
    Private WithEvents TextBox79 As Telerik.Reporting.TextBox
    Private WithEvents TextBox80 As Telerik.Reporting.TextBox
    Private WithEvents TextBox81 As Telerik.Reporting.TextBox
    Private WithEvents TextBox82 As Telerik.Reporting.TextBox
    Private WithEvents TextBox74 As Telerik.Reporting.TextBox
    Private WithEvents TextBox107 As Telerik.Reporting.TextBox
    Private WithEvents Shape9 As Telerik.Reporting.Shape
    Private WithEvents TextBox183 As Telerik.Reporting.TextBox
    Private WithEvents TextBox20 As Telerik.Reporting.TextBox
    Private WithEvents TextBox100 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Only this text box and the three picture boxes below carry descriptive names.
    ''' </summary>
    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    Private WithEvents TextBox164 As Telerik.Reporting.TextBox
    Private WithEvents TextBox49 As Telerik.Reporting.TextBox

#End Region

#Region "INia_Sub"


#End Region

#Region "INia_Func"

#End Region

End Class
End Namespace

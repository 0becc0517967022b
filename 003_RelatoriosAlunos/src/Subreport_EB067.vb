' Builds a Telerik subreport whose title comes from the caller and whose page footer is filled
' from a class-plan data object. After construction, SetToReport picks which section to show from
' the report type and the hours flag, then binds the given item as the data source. SetToReport
' only turns sections on and never hides any.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos
Partial Public Class Subreport_EB067
    Inherits Telerik.Reporting.Report

    Private WithEvents TextBox58 As Telerik.Reporting.TextBox
    Private WithEvents TextBox59 As Telerik.Reporting.TextBox
    Private WithEvents TextBox60 As Telerik.Reporting.TextBox
    Private WithEvents TextBox61 As Telerik.Reporting.TextBox
    Friend WithEvents groupFooterComHorasSemSabado As Telerik.Reporting.GroupFooterSection
    Private WithEvents Table5 As Telerik.Reporting.Table
    Private WithEvents TextBox62 As Telerik.Reporting.TextBox
    Private WithEvents HtmlTextBox18 As Telerik.Reporting.HtmlTextBox
    Private WithEvents HtmlTextBox19 As Telerik.Reporting.HtmlTextBox
    Private WithEvents HtmlTextBox20 As Telerik.Reporting.HtmlTextBox
    Private WithEvents HtmlTextBox21 As Telerik.Reporting.HtmlTextBox
    Private WithEvents HtmlTextBox22 As Telerik.Reporting.HtmlTextBox
    Private WithEvents TextBox63 As Telerik.Reporting.TextBox
    Private WithEvents TextBox64 As Telerik.Reporting.TextBox
    Private WithEvents TextBox65 As Telerik.Reporting.TextBox
    Private WithEvents TextBox66 As Telerik.Reporting.TextBox
    Private WithEvents TextBox67 As Telerik.Reporting.TextBox
    Private WithEvents TextBox68 As Telerik.Reporting.TextBox
    Private WithEvents TextBox69 As Telerik.Reporting.TextBox
    Private WithEvents TextBox70 As Telerik.Reporting.TextBox
    Private WithEvents TextBox71 As Telerik.Reporting.TextBox
    Private WithEvents TextBox72 As Telerik.Reporting.TextBox
    Private WithEvents TextBox73 As Telerik.Reporting.TextBox
    Private WithEvents TextBox74 As Telerik.Reporting.TextBox
    Friend WithEvents PageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    ''' <summary>
    ''' Receives the title passed to the constructor.
    ''' </summary>
    Friend WithEvents txtTextBox40 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' InitializeComponent runs first so the designer-created controls exist before the title and
    ''' the footer are assigned.
    ''' </summary>
    Public Sub New(ByVal dados As EB205_PlanoTurma.Construtor, ByVal titulo As String)
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        txtTextBox40.Value = titulo

        ' Passes the page footer and the plan data to setFooterPlanoTurma, which fills the footer.
        setFooterPlanoTurma(Me.pageFooterSection1, dados)

    End Sub

    ''' <summary>
    ''' Call this after construction. Each call can make one more section visible, because sections
    ''' already shown are never set back to hidden.
    ''' </summary>
    Public Sub SetToReport(tp As Relatorios.Alunos.EB067_HLT_PR.Formula.TipoRelatorio, ComHoras As Boolean, item As Relatorios.Alunos.EB067_HLT_PR.Formula)


        ' When ComHoras is False, only the two "sem horas" types match. A "com horas" type here
        ' matches no case and leaves visibility unchanged.
        If ComHoras = False Then

            Select Case tp
                'relatorio sem horas sem sabado
                Case Relatorios.Alunos.EB067_HLT_PR.Formula.TipoRelatorio.semHoraSemSabado
                    Me.detailSemHorasComSabado.Visible = True

                    'relatorio sem horas com sabado
                Case Relatorios.Alunos.EB067_HLT_PR.Formula.TipoRelatorio.SemHorasComSabado
                    Me.groupFooterSemHorasSemSabado.Visible = True
            End Select

        Else
            ' In the same way, only the two "com horas" types match in this branch.
            Select Case tp
                'relatorio com horas sem sabado
                Case Relatorios.Alunos.EB067_HLT_PR.Formula.TipoRelatorio.ComHorassemSabado
                    Me.groupFooterComHorasComSabado.Visible = True

                    'relatorio com horas com sabado
                Case Relatorios.Alunos.EB067_HLT_PR.Formula.TipoRelatorio.comHoraComSabado
                    Me.groupFooterComHorasSemSabado.Visible = True

            End Select

        End If


        ' The data source is set on every call, whichever section, if any, was made visible.
        Me.DataSource = item
    End Sub


End Class
End Namespace

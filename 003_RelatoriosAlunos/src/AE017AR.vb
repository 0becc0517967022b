' Defines a Telerik report that gets its layout from the designer and its data from a single
' Formula object passed to SetFormula. The constructor builds the sections and controls, then
' hands the report to SetDadosComuns. SetFormula must be called before the report is rendered. It
' hides one group header, fills the attendance line, adjusts the form and binds it as the data
' source. Then, depending on ApenasDadosAlunoEE and the output format, it either changes the page
' margins or passes the report's sections to SetWhiteSpaceA4.
Imports MilaLia.Core.Extensions
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos
Partial Public Class AE017AR
    Inherits Telerik.Reporting.Report

#Region "Component Designer generated code"

    Public Sub New()
        MyBase.New()

        'This call is required by the designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        SetDadosComuns(Me)

    End Sub

    Private WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Private WithEvents detail As Telerik.Reporting.DetailSection
    Private WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Private WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    Private WithEvents TextBox1 As Telerik.Reporting.TextBox
    Private WithEvents TextBox35 As Telerik.Reporting.TextBox
    Private WithEvents TextBox52 As Telerik.Reporting.TextBox
    Private WithEvents TextBox7 As Telerik.Reporting.TextBox
    Private WithEvents TextBox12 As Telerik.Reporting.TextBox
    Private WithEvents TextBox13 As Telerik.Reporting.TextBox
    Private WithEvents TextBox10 As Telerik.Reporting.TextBox
    Private WithEvents TextBox16 As Telerik.Reporting.TextBox
    Private WithEvents TextBox17 As Telerik.Reporting.TextBox
    Private WithEvents txt_MoradaAlunoAtualizacao As Telerik.Reporting.TextBox
    Private WithEvents txt_TelefoneAlunoAtualizacao As Telerik.Reporting.TextBox
    Private WithEvents TextBox26 As Telerik.Reporting.TextBox
    Private WithEvents TextBox28 As Telerik.Reporting.TextBox
    Private WithEvents TextBox9 As Telerik.Reporting.TextBox
    Private WithEvents TextBox14 As Telerik.Reporting.TextBox
    Private WithEvents TextBox15 As Telerik.Reporting.TextBox
    Private WithEvents TextBox18 As Telerik.Reporting.TextBox
    Private WithEvents TextBox23 As Telerik.Reporting.TextBox
    Private WithEvents TextBox29 As Telerik.Reporting.TextBox
    Private WithEvents TextBox31 As Telerik.Reporting.TextBox
    Private WithEvents TextBox34 As Telerik.Reporting.TextBox
    Private WithEvents TextBox60 As Telerik.Reporting.TextBox
    Private WithEvents TextBox68 As Telerik.Reporting.TextBox
    Private WithEvents TextBox69 As Telerik.Reporting.TextBox
    Private WithEvents TextBox72 As Telerik.Reporting.TextBox
    Private WithEvents TextBox73 As Telerik.Reporting.TextBox
    Private WithEvents TextBox74 As Telerik.Reporting.TextBox
    Private WithEvents TextBox75 As Telerik.Reporting.TextBox
    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Private WithEvents TextBox91 As Telerik.Reporting.TextBox
    Private WithEvents TextBox94 As Telerik.Reporting.TextBox
    Private WithEvents TextBox96 As Telerik.Reporting.TextBox
    Private WithEvents TextBox97 As Telerik.Reporting.TextBox
    Private WithEvents TextBox98 As Telerik.Reporting.TextBox
    Private WithEvents TextBox99 As Telerik.Reporting.TextBox
    Private WithEvents TextBox100 As Telerik.Reporting.TextBox
    Private WithEvents TextBox123 As Telerik.Reporting.TextBox
    Private WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Private WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection
    Private WithEvents groupHeaderSection1 As Telerik.Reporting.GroupHeaderSection
    Private WithEvents groupFooterSection1 As Telerik.Reporting.GroupFooterSection
    Private WithEvents groupHeaderSection3 As Telerik.Reporting.GroupHeaderSection
    Private WithEvents groupHeaderSection4 As Telerik.Reporting.GroupHeaderSection
    Private WithEvents groupFooterSection4 As Telerik.Reporting.GroupFooterSection
    Private WithEvents txtMoradaEscola As Telerik.Reporting.TextBox
    Private WithEvents txtIDRelatorio As Telerik.Reporting.TextBox
    Private WithEvents txtEmailEscola As Telerik.Reporting.TextBox
    Private WithEvents txtFaxEscola As Telerik.Reporting.TextBox
    Private WithEvents txtTelfEscola As Telerik.Reporting.TextBox
    Private WithEvents groupHeaderSection5 As Telerik.Reporting.GroupHeaderSection
    Private WithEvents groupFooterSection5 As Telerik.Reporting.GroupFooterSection
    Private WithEvents Panel4 As Telerik.Reporting.Panel
    Private WithEvents Panel5 As Telerik.Reporting.Panel
    Private WithEvents Shape7 As Telerik.Reporting.Shape
    Private WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    ''' <summary>
    ''' This is an HtmlTextBox, so the strong tags that SetFormula writes into its value are
    ''' rendered as bold instead of being shown as literal text.
    ''' </summary>
    Private WithEvents txtFrequentou As Telerik.Reporting.HtmlTextBox
    ''' <summary>
    ''' This section is passed separately, as the last argument to SetWhiteSpaceA4, and is not in
    ''' either of the two section arrays.
    ''' </summary>
    Private WithEvents groupToWhitePage As Telerik.Reporting.GroupFooterSection
    Private WithEvents groupFooterSection3 As Telerik.Reporting.GroupFooterSection
    Private WithEvents groupFooterSection2 As Telerik.Reporting.GroupFooterSection
    Private WithEvents groupHeaderSection8 As Telerik.Reporting.GroupHeaderSection
    Private WithEvents groupHeaderSection2 As Telerik.Reporting.GroupHeaderSection
    Private WithEvents TextBox19 As Telerik.Reporting.TextBox
#End Region

    Public Sub SetFormula(ByVal form As Formula, ByVal toDocx As Boolean)

        ' This header is hidden on every call, whatever the Formula holds, yet it is still listed
        ' in the second section array given to SetWhiteSpaceA4 for the EE-only layout.
        groupHeaderSection1.Visible = False

        ' The placeholders are filled in order: {0} by AnoLectivo, {1} by AnoAnterior and {2} by
        ' TurmaAnterior. Only the class value goes through ToHtml before it is placed between the
        ' strong tags.
        txtFrequentou.Value = "Frequentou em {0} o <strong>{1}</strong> Ano, Turma <strong>{2}</strong>".FormatWith(form.AnoLectivo, form.AnoAnterior, ToHtml(form.TurmaAnterior))

        ' This changes the caller's own Formula before it becomes the data source, so anything
        ' bound to AnoSeguinte reads an empty string when MostraAnoTurma is false.
        If Not form.MostraAnoTurma Then
            form.AnoSeguinte = ""
        End If

        ' Margins change only for DOCX output of the full report. The EE-only layout keeps its
        ' designer margins and goes through SetWhiteSpaceA4 instead, so the two adjustments never
        ' both apply.
        If toDocx AndAlso Not form.ApenasDadosAlunoEE Then
            ' The values are 1, 1, 3 and 5 centimetres, given in the argument order of the
            ' MarginsU constructor.
            PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(New Telerik.Reporting.Drawing.Unit(1, UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1, UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3, UnitType.Cm), New Telerik.Reporting.Drawing.Unit(5, UnitType.Cm))
        End If

        ' The whole Formula object is bound, so report expressions read its properties, including
        ' the AnoSeguinte value set above.
        Me.DataSource = form

        ' For the full report, setup ends here once the data is bound.
        If Not form.ApenasDadosAlunoEE Then
            Return
        End If

        ' Five sections go in the first array and eleven in the second, followed by
        ' groupToWhitePage. The detail section and the paired group headers and footers are all in
        ' the second array.
        SetWhiteSpaceA4(Me, New Telerik.Reporting.ReportSectionBase() {pageHeaderSection1, groupHeaderSection, groupFooterSection, pageFooterSection1, groupHeaderSection2}, _
                        New Telerik.Reporting.ReportSectionBase() {groupHeaderSection1, groupHeaderSection3, groupHeaderSection4, groupHeaderSection5, detail, groupFooterSection5, groupFooterSection4, _
                        groupFooterSection3, groupFooterSection2, groupFooterSection1, groupHeaderSection8}, _
                        groupToWhitePage)
    End Sub

End Class
End Namespace

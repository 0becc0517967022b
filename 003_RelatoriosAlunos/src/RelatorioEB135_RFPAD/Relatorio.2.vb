' Sets up and fills a Telerik report built from a Formula object. The constructor runs the
' designer setup and the shared Utils setup, then writes the report ID and, for the first cycle,
' changes the group layout. SetToReport puts the title in two text boxes, builds three subreports
' from lists and chart data on the same item, and then binds the item as the report's data source.
' SetToCabecalho fills the 24 class column headings on its own, from a separate header object.
Option Strict On
Option Explicit On

Imports MilaLia.Reporting

Namespace Relatorios.Alunos.RelatorioEB135_RFPAD
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' The report ID defaults to "EB135_RFPAD", and a caller may pass another ID to reuse this
    ''' layout under a different code.
    ''' </summary>
    Public Sub New(ByVal isPrimeiroCiclo As Boolean, Optional ByVal IDRelatorio As String = "EB135_RFPAD")
        MyBase.New()
        'This call is required by the Telerik Report Designer.
        Me.InitializeComponent()
        'Add any initialization after the InitializeComponent() call.
        Utils.SetDadosComuns(Me)

        txtIDRelatorio.Value = IDRelatorio

        ' In the first cycle groupHeaderSection4 is hidden, and groupHeaderSection3 no longer
        ' forces a page break, so what follows it is not pushed onto a new page.
        If (isPrimeiroCiclo) Then
            Me.groupHeaderSection4.Visible = False
            Me.groupHeaderSection3.PageBreak = Telerik.Reporting.PageBreak.None
        End If
    End Sub

    ''' <summary>
    ''' The same title goes into both TextBox8 and TextBox3.
    ''' </summary>
    Public Overloads Sub SetToReport(ByVal item As Formula)
        Me.TextBox8.Value = item.Titulo
        Me.TextBox3.Value = item.Titulo

        Dim objSubReportDistribAvaliacoesPDisciplina As New Relatorios.Alunos.Sub_DistribuicaoAvaliacoesPorDisciplina()
        objSubReportDistribAvaliacoesPDisciplina.SetToSubReport(item.ListaDistribAvaliacoesPDisciplina, False)
        objSubReportDistribAvaliacoesPDisciplina.SetToCabecalho(item.CabecalhoDistribAvaliacoesPDisciplina)
        Utils.SetSubReport(Me.Subreport_DistribuicaoAvaliacoesPorDisciplina, objSubReportDistribAvaliacoesPDisciplina)

        Dim objSubReportAnaliseInsucessoDisciplina As New Relatorios.Alunos.Sub_AnaliseInsucessoQualidadeSucessoPorDisciplina()
        objSubReportAnaliseInsucessoDisciplina.SetToSubReport(item.ListaAnaliseInsucessos)
        Utils.SetSubReport(Me.Subreport_AnaliseInsucessoQualidadeSucessoPorDisciplina, objSubReportAnaliseInsucessoDisciplina)

        Dim objSubreportGraficos As New Relatorios.Alunos.Sub_GraficoAvaliacao()
        objSubreportGraficos.SetToSubReport(item.GraficoAvaliacaoTurma)
        Utils.SetSubReport(Me.Subreport_GraficoAvaliacao, objSubreportGraficos)

        ' The item itself is bound last, after the three subreports are attached.
        Me.DataSource = item
    End Sub

    ''' <summary>
    ''' Each Turma property, from 1 to 24, goes into the text box with the same number, unchanged.
    ''' </summary>
    Public Overloads Sub SetToCabecalho(ByVal item As Formula.CabecalhoDistribuicaoAvaliacaoPALuno)
        Me.txtTurma1.Value = item.Turma1
        Me.txtTurma2.Value = item.Turma2
        Me.txtTurma3.Value = item.Turma3
        Me.txtTurma4.Value = item.Turma4
        Me.txtTurma5.Value = item.Turma5
        Me.txtTurma6.Value = item.Turma6
        Me.txtTurma7.Value = item.Turma7
        Me.txtTurma8.Value = item.Turma8
        Me.txtTurma9.Value = item.Turma9
        Me.txtTurma10.Value = item.Turma10
        Me.txtTurma11.Value = item.Turma11
        Me.txtTurma12.Value = item.Turma12
        Me.txtTurma13.Value = item.Turma13
        Me.txtTurma14.Value = item.Turma14
        Me.txtTurma15.Value = item.Turma15
        Me.txtTurma16.Value = item.Turma16
        Me.txtTurma17.Value = item.Turma17
        Me.txtTurma18.Value = item.Turma18
        Me.txtTurma19.Value = item.Turma19
        Me.txtTurma20.Value = item.Turma20
        Me.txtTurma21.Value = item.Turma21
        Me.txtTurma22.Value = item.Turma22
        Me.txtTurma23.Value = item.Turma23
        Me.txtTurma24.Value = item.Turma24
    End Sub

End Class
End Namespace

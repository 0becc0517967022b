' Builds a Telerik report with a header of class, course, class director and school year, and a
' table of rows. The constructor fills the header from a Construtor, and SetToReport binds the
' rows.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports Relatorios.Profissional
Imports MilaLia.Reporting
Imports Relatorios.Common
Imports Relatorios.Alunos.Utils

Namespace Relatorios.Alunos.EB227
Partial Public Class RelatorioEB227
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Unless a caller passes another value, idRelatorio is "EB227" and is shown as the report ID.
    ''' </summary>
    Sub New(ByVal data As Construtor, Optional ByVal idRelatorio As String = "EB227")

        ' This call is required by the designer.
        InitializeComponent()
        ' The shared setup runs after InitializeComponent, once the designer's controls exist.
        Call Utils.SetDadosComuns(Me)


        '------------------------------------------------------------------------------
        ' Configuração de parametros e labels visiveis para cada caso
        '------------------------------------------------------------------------------
        Me.txtIDRelatorio.Value = idRelatorio
        Me.txtTurma.Value = data.Turma
        Me.txtCurso.Value = data.Curso
        Me.txtDiretorTurma.Value = data.DiretorTurma
        Me.txtAnoLetivo.Value = data.AnoLetivo
        Me.txtTitulo.Value = "DOCENTES DE INSTRUMENTO E ALUNOS"

    End Sub

    Public Sub SetToReport(ByVal linhas As List(Of Linha))
        ' The list becomes Table2's data source, so set it before rendering.
        Me.Table2.DataSource = linhas
    End Sub
End Class
End Namespace

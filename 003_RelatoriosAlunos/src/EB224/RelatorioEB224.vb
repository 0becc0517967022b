' Fills a report header from a Construtor and picks its title and visible group footer from the
' isEB226 flag, then SetToReport binds the row list to both tables.
Namespace Relatorios.Alunos.EB224
Partial Public Class RelatorioEB224
    Sub New(data As Construtor, Optional idRelatorio As String = "EB224", Optional isEB226 As Boolean = False)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Utils.SetDadosComuns(Me)

        txtIDRelatorio.Value = idRelatorio

        txtTurma.Value = data.Turma
        txtCurso.Value = data.Curso
        txtDiretorTurma.Value = data.DiretorTurma
        txtAnoLetivo.Value = data.AnoLetivo

        ' Only the isEB226 branch puts the SemanaDe–SemanaAte week range in the title and shows
        ' groupFooterSection; the other branch shows groupFooterSection1.
        If isEB226 Then
            txtTitulo.Value = String.Format("AULAS DE INSTRUMENTOS DAS DISCIPLINAS DE PRÁTICA INDIVIDUALIZADA (de {0} a {1})", data.SemanaDe, data.SemanaAte)
            groupFooterSection.Visible = True
        Else
            txtTitulo.Value = "HORÁRIO DE INSTRUMENTOS DAS DISCIPLINAS DE PRÁTICA INDIVIDUALIZADA"
            groupFooterSection1.Visible = True
        End If
    End Sub

    Public Sub SetToReport(linhas As List(Of Linha))
        ' Both tables take the same list, so they list the same rows.
        Table3.DataSource = linhas
        Table2.DataSource = linhas
    End Sub
End Class
End Namespace

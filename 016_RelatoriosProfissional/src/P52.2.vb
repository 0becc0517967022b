' Fills a periodic assessment report from a Construtor object. After designer setup it sets a new
' Formula as Source, applies common settings, copies header and signature values into text boxes,
' then hides signature blocks and one section according to the flags.
Imports MilaLia.Core.Extensions

Partial Public Class P52
    Inherits Telerik.Reporting.Report

    Private WithEvents txtNomeDireccao As Telerik.Reporting.TextBox

    Public Sub New(ByVal dados As Construtor, Optional ByVal ComAverbamentos As Boolean = False,
                   Optional ByVal comLinhasIntercaladas As Boolean = False)

        ' This call is required by the designer.
        InitializeComponent()

        Source = New Formula
        Source.ComLinhasIntercaladas = comLinhasIntercaladas

        Utils.SetDadosComuns(Me)

        txtCargoDireccao.Value = dados.CargoDireccao & ":"
        txtNomeDireccao.Value = dados.NomeDireccao

        txtAnoLetivo.Value = dados.AnoLetivo
        ' Joins course name and start-end years with " - ", so "Curso" and "A-B" give "Curso -
        ' A-B".
        txtNomeCursoAnoInicioFim.Value = "{0} - {1}".FormatWith(dados.NomeCurso, dados.AnoInicioFim)
        txtNomeMod.Value = dados.NomeMod
        txtPeriodo.Value = dados.Periodo
        txtTituloDT.Value = dados.TituloDT
        txtNomeDT.Value = dados.NomeDT
        txtSecretario.Value = dados.TituloSecretario & ":"
        txtNomeSecretario.Value = dados.NomeSecretario
        txtLocalidadeEscola.Value = dados.LocalidadeEscola
        ' Only the class name goes through Utils.ToHtml; the label and span markup are literal
        ' HTML.
        htmlTurma.Value = "Turma: " & "<span style='color: #000080'>" & Utils.ToHtml(dados.NomeTurma) & "</span>"

        ' TituloRelatorio is appended with no separator, so any spacing must come from its own
        ' value.
        TextBox190.Value = "Pauta de Avaliação Periódica" & dados.TituloRelatorio

        ' Each hide flag hides a title, a name and a third text box together.
        If dados.EscondeSecretario Then
            Me.txtSecretario.Visible = False
            Me.txtNomeSecretario.Visible = False
            Me.TextBox389.Visible = False
        End If

        If dados.EscondeDT Then
            Me.txtTituloDT.Visible = False
            Me.txtNomeDT.Visible = False
            Me.TextBox388.Visible = False
        End If

        If dados.EscondeDiretor Then
            Me.txtCargoDireccao.Visible = False
            Me.txtNomeDireccao.Visible = False
            Me.TextBox392.Visible = False
        End If

        ' Exactly one of detail or group footer stays visible.
        If ComAverbamentos Then
            Me.detail.Visible = False
        Else
            Me.groupFooterSection.Visible = False
        End If

    End Sub

End Class

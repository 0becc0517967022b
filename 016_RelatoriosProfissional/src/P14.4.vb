' Builds one evaluation-sheet layout of a Telerik report from a Construtor data object and a
' report type. The constructor first lets the designer create the controls and then places the
' footer content for Excel or paged output. It fills the shared header fields and hides whole
' signature blocks on the data's flags. A Select Case on the type then switches on one group
' header/footer pair, sets the title, and fills one of two signature panels.
Imports System.Drawing
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core
Imports MilaLia.Core.Extensions

Partial Public Class P14
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' dados supplies every text shown, tp picks the layout variant and isExcel picks which footer
    ''' section holds the footer content; nothing is returned, all work is setting control
    ''' properties.
    ''' </summary>
    Public Sub New(dados As Construtor, tp As TipoRelatorio, isExcel As Boolean)


        ' Must run first, because every control touched below is created here by the designer
        ' code; any access before it would hit Nothing and throw.
        Me.InitializeComponent()

        ' Exactly one footer keeps height: for Excel the group footer is shown and receives
        ' PanelContainer while the page footer shrinks to 0 cm, otherwise the page footer is shown
        ' and the group footer shrinks to 0 cm.
        If isExcel Then : Me.groupFooterSection.Visible = True : Me.groupFooterSection.Items.Add(PanelContainer) : Me.pageFooterSection1.Height = New Unit(0, UnitType.Cm)
        Else : Me.pageFooterSection1.Visible = True : Me.groupFooterSection.Height = New Unit(0, UnitType.Cm)
        End If
        ' Source is assigned before the shared setup call below, which receives the whole report.
        Source = New Sourcee
        Utils.SetDadosComuns(Me)
        ' Course name and year range are joined by the "{0} - {1}" pattern, so "Curso A" with "Y"
        ' gives "Curso A - Y".
        Me.txtNomeCursoAnoInicioFim.Value = "{0} - {1}".FormatWith(dados.NomeCurso, dados.AnoInicioFim)
        Me.txtAnoLetivo.Value = dados.AnoLetivo
        Me.txtPeriodo.Value = dados.Periodo
        Me.txtNomeMod.Value = dados.NomeMod
        ' The class name goes through Utils.ToHtml before being placed inside the span, while the
        ' "Turma: " label stays outside it, so only the name takes the #000080 colour.
        Me.htmlTurma.Value = "Turma: <span style='color: #000080'>" & Utils.ToHtml(dados.NomeTurma) & "</span>"

        ' The same legend is written to three separate boxes so it shows wherever each copy sits
        ' in the layout.
        Me.txtLegenda1.Value = dados.Legenda

        Me.txtLegenda2.Value = dados.Legenda


        Me.txtLegenda3.Value = dados.Legenda

        ' Each hide flag turns off both copies of a signature block, the unsuffixed one and the
        ' one ending in 2, so it works for whichever panel the Select Case later shows; that
        ' switch only sets Value on these boxes, never Visible, so hiding them here first does not
        ' get undone.
        If dados.EscondeSecretario Then
            Me.txtSecretario2.Visible = False
            Me.txtNomeSecretario2.Visible = False
            Me.TextBox391.Visible = False

            Me.txtSecretario.Visible = False
            Me.txtNomeSecretario.Visible = False
            Me.TextBox389.Visible = False
        End If
        ' Same pattern for the DT block: title, name and the related text box in both copies.
        If dados.EscondeDT Then
            Me.txtTituloDT2.Visible = False
            Me.txtNomeDT2.Visible = False
            Me.TextBox394.Visible = False

            Me.txtTituloDT.Visible = False
            Me.txtNomeDT.Visible = False
            Me.TextBox388.Visible = False
        End If

        ' Director block, again in both copies, with TextBox196 and TextBox392 as the related
        ' boxes.
        If dados.EscondeDiretor Then
            Me.txtCargoDireccao2.Visible = False
            Me.txtNomeDireccao2.Visible = False
            Me.TextBox196.Visible = False

            Me.txtCargoDireccao.Visible = False
            Me.txtNomeDireccao.Visible = False
            Me.TextBox392.Visible = False
        End If
        ' Only one copy exists here, as txtNomeDC is filled only in the two global non-EMR cases
        ' below.
        If dados.EscondeDC Then
            Me.TextBox398.Visible = False
            Me.txtNomeDC.Visible = False
        End If
        ' Types containing "Ano" use groupHeaderSection2 with groupFooterSection3; the rest use
        ' groupHeaderSection1, or groupHeaderSection for PropostaAula, with groupFooterSection2. A
        ' tp matching no case shows no group section and leaves TextBox190 unset, keeping only the
        ' setup above.
        Select Case tp
            Case TipoRelatorio.PeriodoDisciplina
                ' PrintOnEveryPage repeats the chosen group header on each page of a multi-page
                ' sheet.
                Me.groupFooterSection2.Visible = True : Me.groupHeaderSection1.Visible = True : Me.groupHeaderSection1.PrintOnEveryPage = True
                ' Periodo2 and TituloRelatorio are joined with no separator, so any space between
                ' them has to come from the data itself.
                Me.TextBox190.Value = "Pauta de Avaliação Periódica " & dados.Periodo2 & dados.TituloRelatorio
                Me.txtPeriodo.Visible = True
                Me.PainelB.Visible = True
                ' The periodic layouts fill the unsuffixed signature fields shown in PainelB; a
                ' colon is added after each role title but not after the DT title.
                Me.txtCargoDireccao.Value = dados.CargoDireccao & ":"
                Me.txtNomeDireccao.Value = dados.NomeDireccao
                Me.txtLocalidadeEscola.Value = dados.LocalidadeEscola
                Me.txtTituloDT.Value = dados.TituloDT
                Me.txtNomeDT.Value = dados.NomeDT
                Me.txtSecretario.Value = dados.TituloSecretario & ":"
                Me.txtNomeSecretario.Value = dados.NomeSecretario
            Case TipoRelatorio.PeriodoAnoDisciplina
                Me.groupFooterSection3.Visible = True : Me.groupHeaderSection2.Visible = True : Me.groupHeaderSection2.PrintOnEveryPage = True
                Me.TextBox190.Value = "Pauta de Avaliação Periódica " & dados.Periodo2 & dados.TituloRelatorio
                Me.txtPeriodo.Visible = True
                Me.PainelB.Visible = True
                Me.txtCargoDireccao.Value = dados.CargoDireccao & ":"
                Me.txtNomeDireccao.Value = dados.NomeDireccao
                Me.txtLocalidadeEscola.Value = dados.LocalidadeEscola
                Me.txtTituloDT.Value = dados.TituloDT
                Me.txtNomeDT.Value = dados.NomeDT
                Me.txtSecretario.Value = dados.TituloSecretario & ":"
                Me.txtNomeSecretario.Value = dados.NomeSecretario
            ' The global layout differs from the periodic ones: Panel1 is shown with the fields
            ' ending in 2, the DC name is filled, and txtPeriodo stays as the designer left it.
            Case TipoRelatorio.InteiroDisciplina
                Me.groupFooterSection2.Visible = True : Me.groupHeaderSection1.Visible = True : Me.groupHeaderSection1.PrintOnEveryPage = True
                Me.TextBox190.Value = "Pauta de Avaliação Global " & dados.Periodo2 & dados.TituloRelatorio
                Me.Panel1.Visible = True
                Me.txtCargoDireccao2.Value = dados.CargoDireccao & ":"
                Me.txtNomeDireccao2.Value = dados.NomeDireccao
                Me.txtLocalidadeEscola2.Value = dados.LocalidadeEscola
                Me.txtTituloDT2.Value = dados.TituloDT
                Me.txtNomeDT2.Value = dados.NomeDT
                Me.txtSecretario2.Value = dados.TituloSecretario & ":"
                Me.txtNomeSecretario2.Value = dados.NomeSecretario
                Me.txtNomeDC.Value = dados.NomeDC
            ' Same as InteiroDisciplina but on the second header/footer pair.
            Case TipoRelatorio.InteiroAnoDisciplina
                Me.groupFooterSection3.Visible = True : Me.groupHeaderSection2.Visible = True : Me.groupHeaderSection2.PrintOnEveryPage = True
                Me.TextBox190.Value = "Pauta de Avaliação Global " & dados.Periodo2 & dados.TituloRelatorio
                Me.Panel1.Visible = True
                Me.txtCargoDireccao2.Value = dados.CargoDireccao & ":"
                Me.txtNomeDireccao2.Value = dados.NomeDireccao
                Me.txtLocalidadeEscola2.Value = dados.LocalidadeEscola
                Me.txtTituloDT2.Value = dados.TituloDT
                Me.txtNomeDT2.Value = dados.NomeDT
                Me.txtSecretario2.Value = dados.TituloSecretario & ":"
                Me.txtNomeSecretario2.Value = dados.NomeSecretario
                Me.txtNomeDC.Value = dados.NomeDC
            ' The EMR variants repeat the periodic pattern, each on the pair matching whether its
            ' type contains "Ano".
            Case TipoRelatorio.PeriodoDisciplinaEMR
                Me.groupFooterSection2.Visible = True : Me.groupHeaderSection1.Visible = True : Me.groupHeaderSection1.PrintOnEveryPage = True
                Me.TextBox190.Value = "Pauta de Avaliação Periódica " & dados.Periodo2 & dados.TituloRelatorio
                Me.txtPeriodo.Visible = True
                Me.PainelB.Visible = True
                Me.txtCargoDireccao.Value = dados.CargoDireccao & ":"
                Me.txtNomeDireccao.Value = dados.NomeDireccao
                Me.txtLocalidadeEscola.Value = dados.LocalidadeEscola
                Me.txtTituloDT.Value = dados.TituloDT
                Me.txtNomeDT.Value = dados.NomeDT
                Me.txtSecretario.Value = dados.TituloSecretario & ":"
                Me.txtNomeSecretario.Value = dados.NomeSecretario
            Case TipoRelatorio.PeriodoAnoDisciplinaEMR
                Me.groupFooterSection3.Visible = True : Me.groupHeaderSection2.Visible = True : Me.groupHeaderSection2.PrintOnEveryPage = True
                Me.TextBox190.Value = "Pauta de Avaliação Periódica " & dados.Periodo2 & dados.TituloRelatorio
                Me.txtPeriodo.Visible = True
                Me.PainelB.Visible = True
                Me.txtCargoDireccao.Value = dados.CargoDireccao & ":"
                Me.txtNomeDireccao.Value = dados.NomeDireccao
                Me.txtLocalidadeEscola.Value = dados.LocalidadeEscola
                Me.txtTituloDT.Value = dados.TituloDT
                Me.txtNomeDT.Value = dados.NomeDT
                Me.txtSecretario.Value = dados.TituloSecretario & ":"
                Me.txtNomeSecretario.Value = dados.NomeSecretario
            ' Unlike the non-EMR global types, this one uses the "Periódica" title, shows PainelB
            ' with the unsuffixed fields and fills no DC name.
            Case TipoRelatorio.InteiroDisciplinaEMR
                Me.groupFooterSection2.Visible = True : Me.groupHeaderSection1.Visible = True : Me.groupHeaderSection1.PrintOnEveryPage = True
                Me.TextBox190.Value = "Pauta de Avaliação Periódica " & dados.Periodo2 & dados.TituloRelatorio
                Me.txtPeriodo.Visible = True
                Me.PainelB.Visible = True
                Me.txtCargoDireccao.Value = dados.CargoDireccao & ":"
                Me.txtNomeDireccao.Value = dados.NomeDireccao
                Me.txtLocalidadeEscola.Value = dados.LocalidadeEscola
                Me.txtTituloDT.Value = dados.TituloDT
                Me.txtNomeDT.Value = dados.NomeDT
                Me.txtSecretario.Value = dados.TituloSecretario & ":"
                Me.txtNomeSecretario.Value = dados.NomeSecretario
            ' Same as InteiroDisciplinaEMR but on the second header/footer pair.
            Case TipoRelatorio.InteiroAnoDisciplinaEMR
                Me.groupFooterSection3.Visible = True : Me.groupHeaderSection2.Visible = True : Me.groupHeaderSection2.PrintOnEveryPage = True
                Me.TextBox190.Value = "Pauta de Avaliação Periódica " & dados.Periodo2 & dados.TituloRelatorio
                Me.txtPeriodo.Visible = True
                Me.PainelB.Visible = True
                Me.txtCargoDireccao.Value = dados.CargoDireccao & ":"
                Me.txtNomeDireccao.Value = dados.NomeDireccao
                Me.txtLocalidadeEscola.Value = dados.LocalidadeEscola
                Me.txtTituloDT.Value = dados.TituloDT
                Me.txtNomeDT.Value = dados.NomeDT
                Me.txtSecretario.Value = dados.TituloSecretario & ":"
                Me.txtNomeSecretario.Value = dados.NomeSecretario
            ' The IF periodic variants follow the same periodic pattern as the plain and EMR ones.
            Case TipoRelatorio.PeriodoDisciplinaIF
                Me.groupFooterSection2.Visible = True : Me.groupHeaderSection1.Visible = True : Me.groupHeaderSection1.PrintOnEveryPage = True
                Me.TextBox190.Value = "Pauta de Avaliação Periódica " & dados.Periodo2 & dados.TituloRelatorio
                Me.txtPeriodo.Visible = True
                Me.PainelB.Visible = True
                Me.txtCargoDireccao.Value = dados.CargoDireccao & ":"
                Me.txtNomeDireccao.Value = dados.NomeDireccao
                Me.txtLocalidadeEscola.Value = dados.LocalidadeEscola
                Me.txtTituloDT.Value = dados.TituloDT
                Me.txtNomeDT.Value = dados.NomeDT
                Me.txtSecretario.Value = dados.TituloSecretario & ":"
                Me.txtNomeSecretario.Value = dados.NomeSecretario
            Case TipoRelatorio.PeriodoAnoDisciplinaIF
                Me.groupFooterSection3.Visible = True : Me.groupHeaderSection2.Visible = True : Me.groupHeaderSection2.PrintOnEveryPage = True
                Me.TextBox190.Value = "Pauta de Avaliação Periódica " & dados.Periodo2 & dados.TituloRelatorio
                Me.txtPeriodo.Visible = True
                Me.PainelB.Visible = True
                Me.txtCargoDireccao.Value = dados.CargoDireccao & ":"
                Me.txtNomeDireccao.Value = dados.NomeDireccao
                Me.txtLocalidadeEscola.Value = dados.LocalidadeEscola
                Me.txtTituloDT.Value = dados.TituloDT
                Me.txtNomeDT.Value = dados.NomeDT
                Me.txtSecretario.Value = dados.TituloSecretario & ":"
                Me.txtNomeSecretario.Value = dados.NomeSecretario
            ' Uses the unnumbered groupHeaderSection with groupFooterSection2; the title is
            ' TituloRelatorio alone, and no signature text is assigned although PainelB is made
            ' visible.
            Case TipoRelatorio.PropostaAula
                Me.groupFooterSection2.Visible = True : Me.groupHeaderSection.Visible = True : Me.groupHeaderSection.PrintOnEveryPage = True
                Me.TextBox190.Value = dados.TituloRelatorio
                Me.PainelB.Visible = True
            ' Shows the proposals legend panel and the period box instead of either signature
            ' panel, with TituloRelatorio alone as the title.
            Case TipoRelatorio.PropostasAvaliacao
                Me.groupFooterSection2.Visible = True : Me.groupHeaderSection1.Visible = True : Me.groupHeaderSection1.PrintOnEveryPage = True
                Me.TextBox190.Value = dados.TituloRelatorio
                Me.pnlLegendaPropostas.Visible = True
                Me.txtPeriodo.Visible = True
        End Select
    End Sub
End Class

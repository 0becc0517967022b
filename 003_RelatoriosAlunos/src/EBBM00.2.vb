' Sets up a Telerik report of a student's renewal form and prepares its data. Callers use
' EscondeCampo to show or hide individual panels. SetFormula fills derived fields on the Formula
' object and binds it as the report's data source. SetVisibilidade then works out which group
' header sections to show from the Visible flags of their panels and subreports, and resizes those
' sections. It reads those flags when it runs, so it only reflects toggles made before it is
' called.
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Collections
Imports MilaLia.Reporting

Namespace Relatorios.Alunos
Partial Public Class EBBM00
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Maps each enum member to the panel with the same name and sets that panel's Visible flag to
    ''' mostra. An enum value without a Case leaves every panel unchanged.
    ''' </summary>
    Public Sub EscondeCampo(ByVal enumCampoRenovacao As Formula.CamposRenovacao, ByVal mostra As Boolean)
        Select Case enumCampoRenovacao
            Case Formula.CamposRenovacao.pAEC : pAEC.Visible = mostra
            Case Formula.CamposRenovacao.pVacinas : pVacinas.Visible = mostra
            Case Formula.CamposRenovacao.PCP : PCP.Visible = mostra
            Case Formula.CamposRenovacao.PDataValidade : PDataValidade.Visible = mostra
            Case Formula.CamposRenovacao.PNomeEE : PNomeEE.Visible = mostra
            Case Formula.CamposRenovacao.PEmail : PEmail.Visible = mostra
            Case Formula.CamposRenovacao.PEmailAlunoAct : PEmailAlunoAct.Visible = mostra
            Case Formula.CamposRenovacao.PEmailEE : PEmailEE.Visible = mostra
            Case Formula.CamposRenovacao.pEMR : pEMR.Visible = mostra
            Case Formula.CamposRenovacao.pEnsinoArticulado : pEnsinoArticulado.Visible = mostra
            Case Formula.CamposRenovacao.PFregResidencia : PFregResidencia.Visible = mostra
            Case Formula.CamposRenovacao.PFreq : PFreq.Visible = mostra
            Case Formula.CamposRenovacao.PMorada : PMorada.Visible = mostra
            Case Formula.CamposRenovacao.PMoradaAluno : PMoradaAluno.Visible = mostra
            Case Formula.CamposRenovacao.PMoradaEE : PMoradaEE.Visible = mostra
            Case Formula.CamposRenovacao.PNascido : PNascido.Visible = mostra
            Case Formula.CamposRenovacao.PNIF : PNIF.Visible = mostra
            Case Formula.CamposRenovacao.PNifEE : PNifEE.Visible = mostra
            Case Formula.CamposRenovacao.PNiSS : PNiSS.Visible = mostra
            Case Formula.CamposRenovacao.PNome : PNome.Visible = mostra
            Case Formula.CamposRenovacao.PMae : PMae.Visible = mostra
            Case Formula.CamposRenovacao.PPAi : PPAi.Visible = mostra
            Case Formula.CamposRenovacao.PNDoc : PNDoc.Visible = mostra
            Case Formula.CamposRenovacao.PDocAluno : PDocAluno.Visible = mostra
            Case Formula.CamposRenovacao.pOfertaEscola : pOfertaEscola.Visible = mostra
            Case Formula.CamposRenovacao.pCursoPret : pCursoPret.Visible = mostra
            Case Formula.CamposRenovacao.pLeII : pLeII.Visible = mostra
            Case Formula.CamposRenovacao.PParantesco : PParantesco.Visible = mostra
            Case Formula.CamposRenovacao.pDisciplinasSec : pDisciplinasSec.Visible = mostra
            Case Formula.CamposRenovacao.PTelefone : PTelefone.Visible = mostra
            Case Formula.CamposRenovacao.PTelefEE : PTelefEE.Visible = mostra
            Case Formula.CamposRenovacao.PTelefoneAluno : PTelefoneAluno.Visible = mostra
            Case Formula.CamposRenovacao.pMudarEscola : pMudarEscola.Visible = mostra
            Case Formula.CamposRenovacao.PDataValiDocAlunoAct : PDataValiDocAlunoAct.Visible = mostra
            Case Formula.CamposRenovacao.pNEE : pNEE.Visible = mostra
            Case Formula.CamposRenovacao.Panel15 : Panel15.Visible = mostra
            Case Formula.CamposRenovacao.Panel13 : Panel13.Visible = mostra
            Case Formula.CamposRenovacao.Panel11 : Panel11.Visible = mostra
            Case Formula.CamposRenovacao.Panel14 : Panel14.Visible = mostra
            Case Formula.CamposRenovacao.Panel7 : Panel7.Visible = mostra
            Case Formula.CamposRenovacao.Panel9 : Panel9.Visible = mostra
            Case Formula.CamposRenovacao.pValidacoes : pValidacoes.Visible = mostra
        End Select
    End Sub

    ''' <summary>
    ''' Changes the passed Formula as well as report items. AnoSeguinte,
    ''' DisciplinasDesejadasSecundario and the three ContactoTelefonico* fields are filled in here
    ''' before the object becomes the DataSource.
    ''' </summary>
    Public Sub SetFormula(ByVal form As Formula, ByVal toDocx As Boolean)
        Dim EFinanciado = form.EFinanciado

        ' A financed form hides the school address and puts the social fund image in the footer
        ' logo. Otherwise the footer logo is hidden and the address stays.
        If EFinanciado Then
            txtMoradaEscola.Visible = False
            pbLogoRodape.Value = DadosComuns.Escola.ImagemFundoSocialEuropeu
        Else
            pbLogoRodape.Visible = False
        End If

        ' For example, AnoLectivo "2022/2023", AnoAnterior 7, TurmaAnterior "A" and mostraLE False
        ' give "Frequentou em 2022/2023 o <strong>7</strong> Ano, Turma <strong>A</strong> ", with
        ' a trailing space because {3} is empty. The turma and language names go through
        ' Utils.ToHtml because the value holds HTML markup.
        txtFrequentou.Value = "Frequentou em {0} o <strong>{1}</strong> Ano, Turma <strong>{2}</strong> {3}".FormatWith(
                                            form.AnoLectivo, form.AnoAnterior, Utils.ToHtml(form.TurmaAnterior), If(form.mostraLE, ": Língua Estrangeira I - <strong>" & Utils.ToHtml(form.LEI) & "</strong>", ""))

        ' The second language is appended whether or not mostraLE is set, so it can appear without
        ' the first language.
        If Not String.IsNullOrEmpty(form.LEII) Then
            txtFrequentou.Value = txtFrequentou.Value & " / Língua Estrangeira II - <strong>" & Utils.ToHtml(form.LEII) & "</strong>"
        End If

        ' Blanks the next year on the bound object itself, so anything bound to AnoSeguinte prints
        ' nothing.
        If (Not form.MostraAnoTurma) Then
            form.AnoSeguinte = ""
        End If

        ' A null or empty list is replaced by seven blank Disciplina entries (0 To 6 is
        ' inclusive). The bound report then always has entries to render.
        If form.DisciplinasDesejadasSecundario Is Nothing OrElse form.DisciplinasDesejadasSecundario.Count = 0 Then

            Dim desejadas = New List(Of Formula.Disciplina)()
            For i = 0 To 6
                desejadas.Add(New Formula.Disciplina())

            Next
            form.DisciplinasDesejadasSecundario = desejadas
        End If


        ' Joins landline and mobile as "A / B" when both are present and uses whichever one exists
        ' otherwise. If both are empty, the result is TelefoneEE as it stands. The student block
        ' below tests the fields in the opposite order but gives the same outcome.
        If String.IsNullOrEmpty(form.TelemovelEE) Then
            form.ContactoTelefonicoEE = form.TelefoneEE
        Else
            If String.IsNullOrEmpty(form.TelefoneEE) Then
                form.ContactoTelefonicoEE = form.TelemovelEE
            Else
                form.ContactoTelefonicoEE = form.TelefoneEE & " / " & form.TelemovelEE
            End If
        End If

        If String.IsNullOrEmpty(form.TelefoneAluno) Then
            form.ContactoTelefonicoAluno = form.TelemovelAluno
        Else
            If String.IsNullOrEmpty(form.TelemovelAluno) Then
                form.ContactoTelefonicoAluno = form.TelefoneAluno
            Else
                form.ContactoTelefonicoAluno = form.TelefoneAluno & " / " & form.TelemovelAluno
            End If
        End If
        ' Same joining rule, applied to the contact numbers from the student data update.
        If String.IsNullOrEmpty(form.TelefoneAtualizacaoDadosAluno) Then
            form.ContactoTelefonicoAtualizacaoDadosAluno = form.TelemovelAtualizacaoDadosAluno
        Else
            If String.IsNullOrEmpty(form.TelemovelAtualizacaoDadosAluno) Then
                form.ContactoTelefonicoAtualizacaoDadosAluno = form.TelefoneAtualizacaoDadosAluno
            Else
                form.ContactoTelefonicoAtualizacaoDadosAluno = form.TelefoneAtualizacaoDadosAluno & " / " & form.TelemovelAtualizacaoDadosAluno
            End If
        End If

        ' With no footer date supplied, the current date is printed as dd-MM-yyyy, e.g.
        ' "05-03-2024". Otherwise the given text is printed unchanged.
        If String.IsNullOrEmpty(form.DataRodape) Then
            txtData.Value = Now.ToString("dd-MM-yyyy")
        Else
            txtData.Value = form.DataRodape
        End If

        ' Assigned last so that bound expressions see all the values computed above.
        DataSource = form

    End Sub

    ''' <summary>
    ''' Each group section is visible when at least one of its panels or subreports is visible.
    ''' Heights are recalculated only for sections that end up visible. Or (not OrElse) evaluates
    ''' every operand.
    ''' </summary>
    Public Sub SetVisibilidade()
        Dim temErros As Boolean = False

        ' TemComponentesVisiveis also sets the Visible flag of nested container panels, so calling
        ' it here changes panels inside the header as well as producing a result.
        groupHeaderSection.Visible = TemComponentesVisiveis(groupHeaderSection.Items) Or SubRepID.Visible
        If groupHeaderSection.Visible Then
            Utils.SetGroupHeaderSectionHeight(groupHeaderSection)
        End If

        grpSituacaoUltMatricula.Visible = PFreq.Visible Or pNEE.Visible Or SubRepSitMatricula.Visible
        If grpSituacaoUltMatricula.Visible Then
            Utils.SetGroupHeaderSectionHeight(grpSituacaoUltMatricula)
        End If

        ' These two panels must be resolved before groupHeaderSection2, whose visibility depends
        ' on them.
        PDadosEE.Visible = TemComponentesVisiveis(PDadosEE.Items)
        PDadosAluno.Visible = TemComponentesVisiveis(PDadosAluno.Items)
        groupHeaderSection2.Visible = PDadosEE.Visible Or PDadosAluno.Visible Or SubRepActDados.Visible
        ' Runs whether or not the section is visible, so PActDados is resized even when it is
        ' hidden.
        Utils.SetPanelWithPanelsHeight(PActDados)
        If groupHeaderSection2.Visible Then
            Utils.SetGroupHeaderSectionHeight(groupHeaderSection2)
        End If

        grpTransferencia.Visible = subReportMudancaEscolaExtra.Visible Or pMudarEscola.Visible
        If grpTransferencia.Visible Then
            Utils.SetGroupHeaderSectionHeight(grpTransferencia)
        End If

        grpAEC.Visible = pAEC.Visible Or pEMR.Visible Or subReportFreqFacultativa.Visible
        If grpAEC.Visible Then
            Utils.SetGroupHeaderSectionHeight(grpAEC)
        End If

        groupHeaderSection11.Visible = pOfertaEscola.Visible Or pLeII.Visible Or subReportDisciplinasOpc.Visible
        If groupHeaderSection11.Visible Then
            Utils.SetGroupHeaderSectionHeight(groupHeaderSection11)
        End If

        grpCursoPretendido.Visible = pCursoPret.Visible Or subReportCursoPret.Visible
        If grpCursoPretendido.Visible Then
            Utils.SetGroupHeaderSectionHeight(grpCursoPretendido)
        End If

        grpDisciplinasSec.Visible = pDisciplinasSec.Visible Or subReportDisciplinasSecExtra.Visible
        If grpDisciplinasSec.Visible Then
            Utils.SetGroupHeaderSectionHeight(grpDisciplinasSec)
        End If

        ' Resolved before grpSaidaEscola for the same reason as the data panels above.
        pSaidaHoraAlmoco.Visible = TemComponentesVisiveis(pSaidaHoraAlmoco.Items)
        pSaida.Visible = TemComponentesVisiveis(pSaida.Items)

        grpSaidaEscola.Visible = pSaidaHoraAlmoco.Visible Or pSaida.Visible Or SubReportAutorizacaoSaidaExtra.Visible
        If grpSaidaEscola.Visible Then
            Utils.SetGroupHeaderSectionHeight(grpSaidaEscola)
        End If

        GroupOutrosDados.Visible = pVacinas.Visible Or pEnsinoArticulado.Visible Or SubReportOutrosDados.Visible Or pValidacoes.Visible
        If GroupOutrosDados.Visible Then
            Utils.SetGroupHeaderSectionHeight(GroupOutrosDados)
        End If
    End Sub


    ''' <summary>
    ''' Walks the collection recursively. Items that are not panels are ignored, and so are the four
    ''' excluded panels. A panel with no child panels counts by its own Visible flag. A panel with
    ''' child panels has its Visible flag recomputed from those children. The loop does not stop at
    ''' the first visible panel, so every nested panel gets updated. For example, a panel holding
    ''' one textbox and two hidden leaf panels is set hidden, despite the textbox.
    ''' </summary>
    Private Function TemComponentesVisiveis(ByVal componentes As Telerik.Reporting.ReportItemBase.ItemCollection) As Boolean
        Dim pnl As Telerik.Reporting.Panel
        ' Panels with these names never count toward the result, and their Visible flags are left
        ' untouched.
        Dim paineisSemQualquerComponenteFixo = {PHeaderID.Name, Panel6.Name, TextBox12.Name, Aluno.Name}
        Dim retorno As [Boolean] = False
        For Each comp As Telerik.Reporting.ReportItemBase In componentes
            pnl = TryCast(comp, Telerik.Reporting.Panel)
            If pnl Is Nothing Then
                Continue For
            End If
            If pnl.Name.IsIn(paineisSemQualquerComponenteFixo) Then
                Continue For
            End If

            If Not TemPaineis(pnl.Items) Then
                If pnl.Visible Then
                    retorno = True
                End If
            Else
                pnl.Visible = TemComponentesVisiveis(pnl.Items)
                If pnl.Visible Then
                    retorno = True
                End If
            End If
        Next
        Return retorno
    End Function

    ''' <summary>
    ''' Looks only at direct children. It returns True as soon as one child is a Panel, and False
    ''' for an empty collection.
    ''' </summary>
    Private Function TemPaineis(ByVal comp As Telerik.Reporting.ReportItemBase.ItemCollection) As Boolean
        For Each comp2 As Telerik.Reporting.ReportItemBase In comp
            If TypeOf comp2 Is Telerik.Reporting.Panel Then
                Return True
            End If
        Next
        Return False
    End Function

End Class
End Namespace

Namespace Relatorios.Alunos
Partial Class EBBM00_1px
    Inherits Telerik.Reporting.Report

    Friend WithEvents txt_Impressao As Telerik.Reporting.TextBox

    '''<summary>
    '''txtData text box.
    '''</summary>
    Friend WithEvents txtData As Telerik.Reporting.TextBox

    '''<summary>
    '''grpEnsinoArticulado section.
    '''</summary>
    Friend WithEvents grpEnsinoArticulado As Telerik.Reporting.GroupHeaderSection

    '''<summary>
    '''groupFooterSection8 section.
    '''</summary>
    Friend WithEvents groupFooterSection8 As Telerik.Reporting.GroupFooterSection

    '''<summary>
    '''SubReportQuestionario sub-report.
    '''</summary>
    Friend WithEvents SubReportQuestionario As Telerik.Reporting.SubReport

    Friend WithEvents Panel1 As Telerik.Reporting.Panel

    Friend WithEvents PLinhaFreqNEE As Telerik.Reporting.Panel

    Friend WithEvents PFreq As Telerik.Reporting.Panel

    Friend WithEvents SubRepSitMatricula As Telerik.Reporting.SubReport

    Friend WithEvents PHeaderID As Telerik.Reporting.Panel

    Friend WithEvents PLinhaNomeNascido As Telerik.Reporting.Panel

    Friend WithEvents PNome As Telerik.Reporting.Panel

    Friend WithEvents PNascido As Telerik.Reporting.Panel

    Friend WithEvents PLinhaBINISSNIF As Telerik.Reporting.Panel

    Friend WithEvents PNDoc As Telerik.Reporting.Panel

    Friend WithEvents PDataValidade As Telerik.Reporting.Panel

    Friend WithEvents PNiSS As Telerik.Reporting.Panel

    Friend WithEvents PNIF As Telerik.Reporting.Panel

    Friend WithEvents PFregResidencia As Telerik.Reporting.Panel

    Friend WithEvents PFiliacao As Telerik.Reporting.Panel

    Friend WithEvents PPAi As Telerik.Reporting.Panel

    Friend WithEvents PMae As Telerik.Reporting.Panel

    Friend WithEvents PMorada As Telerik.Reporting.Panel

    Friend WithEvents PLinhaCPTelEmail As Telerik.Reporting.Panel

    Friend WithEvents PCP As Telerik.Reporting.Panel

    Friend WithEvents PTelefone As Telerik.Reporting.Panel

    Friend WithEvents PEmail As Telerik.Reporting.Panel

    Friend WithEvents SubRepID As Telerik.Reporting.SubReport

    Friend WithEvents Panel6 As Telerik.Reporting.Panel

    Friend WithEvents PActDados As Telerik.Reporting.Panel

    Friend WithEvents PDadosEE As Telerik.Reporting.Panel

    Friend WithEvents PLinhaNomeEEParentesco As Telerik.Reporting.Panel

    Friend WithEvents PNomeEE As Telerik.Reporting.Panel

    Friend WithEvents PParantesco As Telerik.Reporting.Panel

    Friend WithEvents PMoradaEE As Telerik.Reporting.Panel

    Friend WithEvents PnlinhaEmailNifTelefEE As Telerik.Reporting.Panel

    Friend WithEvents PEmailEE As Telerik.Reporting.Panel

    Friend WithEvents PNifEE As Telerik.Reporting.Panel

    Friend WithEvents PTelefEE As Telerik.Reporting.Panel

    Friend WithEvents PDadosAluno As Telerik.Reporting.Panel

    Friend WithEvents PMoradaTelefoneAluno As Telerik.Reporting.Panel

    Friend WithEvents PMoradaAluno As Telerik.Reporting.Panel

    Friend WithEvents PTelefoneAluno As Telerik.Reporting.Panel

    Friend WithEvents PDocValidEmail As Telerik.Reporting.Panel

    Friend WithEvents PDocAluno As Telerik.Reporting.Panel

    Friend WithEvents PDataValiDocAlunoAct As Telerik.Reporting.Panel

    Friend WithEvents PEmailAlunoAct As Telerik.Reporting.Panel

    Friend WithEvents SubRepActDados As Telerik.Reporting.SubReport

    Friend WithEvents Panel2 As Telerik.Reporting.Panel

    '''<summary>
    '''groupHeaderSection11 section.
    '''</summary>
    Friend WithEvents groupHeaderSection11 As Telerik.Reporting.GroupHeaderSection

    '''<summary>
    '''groupFooterSection10 section.
    '''</summary>
    Friend WithEvents groupFooterSection10 As Telerik.Reporting.GroupFooterSection

    '''<summary>
    '''grpCursoPretendido section.
    '''</summary>
    Friend WithEvents grpCursoPretendido As Telerik.Reporting.GroupHeaderSection

    '''<summary>
    '''groupFooterSection11 section.
    '''</summary>
    Friend WithEvents groupFooterSection11 As Telerik.Reporting.GroupFooterSection

    '''<summary>
    '''grpDisciplinasSec section.
    '''</summary>
    Friend WithEvents grpDisciplinasSec As Telerik.Reporting.GroupHeaderSection

    '''<summary>
    '''groupFooterSection12 section.
    '''</summary>
    Friend WithEvents groupFooterSection12 As Telerik.Reporting.GroupFooterSection

    Friend WithEvents Panel10 As Telerik.Reporting.Panel

    Friend WithEvents subReportMudancaEscolaExtra As Telerik.Reporting.SubReport

    Friend WithEvents subReportFreqFacultativa As Telerik.Reporting.SubReport

    Friend WithEvents subReportCursoPret As Telerik.Reporting.SubReport

    Friend WithEvents subReportDisciplinasSecExtra As Telerik.Reporting.SubReport

    Friend WithEvents Panel12 As Telerik.Reporting.Panel

    '''<summary>
    '''groupHeaderSection4 section.
    '''</summary>
    Friend WithEvents groupHeaderSection4 As Telerik.Reporting.GroupHeaderSection

    '''<summary>
    '''groupFooterSection21 section.
    '''</summary>
    Friend WithEvents groupFooterSection21 As Telerik.Reporting.GroupFooterSection

    '''<summary>
    '''groupHeaderSection5 section.
    '''</summary>
    Friend WithEvents groupHeaderSection5 As Telerik.Reporting.GroupHeaderSection

    '''<summary>
    '''groupFooterSection22 section.
    '''</summary>
    Friend WithEvents groupFooterSection22 As Telerik.Reporting.GroupFooterSection

    '''<summary>
    '''grpSituacaoUltMatricula section.
    '''</summary>
    Friend WithEvents grpSituacaoUltMatricula As Telerik.Reporting.GroupHeaderSection

    Friend WithEvents pNEE As Telerik.Reporting.Panel

    Friend WithEvents Panel3 As Telerik.Reporting.Panel

    Friend WithEvents Panel8 As Telerik.Reporting.Panel

    Friend WithEvents Panel7 As Telerik.Reporting.Panel

    Friend WithEvents Panel9 As Telerik.Reporting.Panel

    Friend WithEvents Panel13 As Telerik.Reporting.Panel

    Friend WithEvents Panel14 As Telerik.Reporting.Panel

    Friend WithEvents Panel15 As Telerik.Reporting.Panel

    Friend WithEvents Panel16 As Telerik.Reporting.Panel

    Friend WithEvents Panel11 As Telerik.Reporting.Panel

    Friend WithEvents Panel17 As Telerik.Reporting.Panel

    Friend WithEvents Panel18 As Telerik.Reporting.Panel

    Friend WithEvents txtObservacoesDisSec As Telerik.Reporting.TextBox

    Friend WithEvents TextBox170 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox171 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox173 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox175 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox177 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox179 As Telerik.Reporting.TextBox

    Friend WithEvents GroupOutrosDados As Telerik.Reporting.GroupHeaderSection

    Friend WithEvents TextBox182 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox45 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox56 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox86 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox57 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox83 As Telerik.Reporting.TextBox

    Friend WithEvents PB_Fotografia As Telerik.Reporting.PictureBox

    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection

    Friend WithEvents Panel19 As Telerik.Reporting.Panel

    Friend WithEvents pAEC As Telerik.Reporting.Panel

    Friend WithEvents Panel20 As Telerik.Reporting.Panel

    Friend WithEvents Panel21 As Telerik.Reporting.Panel

    Friend WithEvents PageHeaderSection1 As Telerik.Reporting.PageHeaderSection

    '''<summary>
    '''groupFooterSection9 section.
    '''</summary>
    Friend WithEvents groupFooterSection9 As Telerik.Reporting.GroupFooterSection

    '''<summary>
    '''groupHeaderSection10 section.
    '''</summary>
    Friend WithEvents groupHeaderSection10 As Telerik.Reporting.GroupHeaderSection

    '''<summary>
    '''groupFooterSection19 section.
    '''</summary>
    Friend WithEvents groupFooterSection19 As Telerik.Reporting.GroupFooterSection

    '''<summary>
    '''groupHeaderSection20 section.
    '''</summary>
    Friend WithEvents groupHeaderSection20 As Telerik.Reporting.GroupHeaderSection

    '''<summary>
    '''groupFooterSection16 section.
    '''</summary>
    Friend WithEvents groupFooterSection16 As Telerik.Reporting.GroupFooterSection

    '''<summary>
    '''grpMudancaEscolaExtra section.
    '''</summary>
    Friend WithEvents grpMudancaEscolaExtra As Telerik.Reporting.GroupHeaderSection

    '''<summary>
    '''groupFooterSection20 section.
    '''</summary>
    Friend WithEvents groupFooterSection20 As Telerik.Reporting.GroupFooterSection

    '''<summary>
    '''groupHeaderSection21 section.
    '''</summary>
    Friend WithEvents groupHeaderSection21 As Telerik.Reporting.GroupHeaderSection

    '''<summary>
    '''groupFooterSection18 section.
    '''</summary>
    Friend WithEvents groupFooterSection18 As Telerik.Reporting.GroupFooterSection

    '''<summary>
    '''groupHeaderSection19 section.
    '''</summary>
    Friend WithEvents groupHeaderSection19 As Telerik.Reporting.GroupHeaderSection

    '''<summary>
    '''groupFooterSection17 section.
    '''</summary>
    Friend WithEvents groupFooterSection17 As Telerik.Reporting.GroupFooterSection

    '''<summary>
    '''groupHeaderSection18 section.
    '''</summary>
    Friend WithEvents groupHeaderSection18 As Telerik.Reporting.GroupHeaderSection

    '''<summary>
    '''groupFooterSection15 section.
    '''</summary>
    Friend WithEvents groupFooterSection15 As Telerik.Reporting.GroupFooterSection

    '''<summary>
    '''groupHeaderSection16 section.
    '''</summary>
    Friend WithEvents groupHeaderSection16 As Telerik.Reporting.GroupHeaderSection

    '''<summary>
    '''groupFooterSection14 section.
    '''</summary>
    Friend WithEvents groupFooterSection14 As Telerik.Reporting.GroupFooterSection

    '''<summary>
    '''groupHeaderSection15 section.
    '''</summary>
    Friend WithEvents groupHeaderSection15 As Telerik.Reporting.GroupHeaderSection

    '''<summary>
    '''groupFooterSection13 section.
    '''</summary>
    Friend WithEvents groupFooterSection13 As Telerik.Reporting.GroupFooterSection

    '''<summary>
    '''groupHeaderSection14 section.
    '''</summary>
    Friend WithEvents groupHeaderSection14 As Telerik.Reporting.GroupHeaderSection

    Friend WithEvents Panel23 As Telerik.Reporting.Panel

    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox103 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox110 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox111 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox112 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox113 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox36 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox101 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox104 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox102 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox105 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox106 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox135 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox132 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox130 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox121 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox120 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox134 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox133 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox76 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox63 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox127 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox128 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox136 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox137 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox138 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox139 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox140 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox141 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox142 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox143 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox161 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox155 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox156 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox157 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox158 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox159 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox160 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox163 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox169 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox172 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox174 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox176 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox178 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox180 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox181 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox84 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox85 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox89 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox88 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox93 As Telerik.Reporting.TextBox

    Friend WithEvents pLeII As Telerik.Reporting.Panel

    Friend WithEvents TextBox162 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox166 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox164 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox167 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox165 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox168 As Telerik.Reporting.TextBox

    Friend WithEvents pOfertaEscola As Telerik.Reporting.Panel

    Friend WithEvents TextBox129 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox53 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox54 As Telerik.Reporting.TextBox

    Friend WithEvents subReportDisciplinasOpc As Telerik.Reporting.SubReport

    Friend WithEvents Panel22 As Telerik.Reporting.Panel

    Friend WithEvents SubReportOutrosDados As Telerik.Reporting.SubReport
End Class
End Namespace

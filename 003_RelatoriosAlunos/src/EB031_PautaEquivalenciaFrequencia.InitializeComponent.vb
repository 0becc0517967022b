' Plain layout: no designer part of this report holds InitializeComponent, so each declared
' control is created here, named, placed in its section and, where its name shows a data field,
' bound to it.
Namespace Relatorios.Alunos
Partial Class EB031_PautaEquivalenciaFrequencia
    Private Sub InitializeComponent()
        Me.lblHeaderDisc7CF = New Telerik.Reporting.TextBox()
        Me.lblHeaderDisc7 = New Telerik.Reporting.TextBox()
        Me.lblHeaderDisc8PO = New Telerik.Reporting.TextBox()
        Me.lblHeaderDisc8CF = New Telerik.Reporting.TextBox()
        Me.lblHeaderDisc8 = New Telerik.Reporting.TextBox()
        Me.lblHeaderDisc9PO = New Telerik.Reporting.TextBox()
        Me.lblHeaderDisc9CF = New Telerik.Reporting.TextBox()
        Me.lblHeaderDisc9 = New Telerik.Reporting.TextBox()
        Me.lblHeaderDisc10PO = New Telerik.Reporting.TextBox()
        Me.lblHeaderDisc10CF = New Telerik.Reporting.TextBox()
        Me.lblHeaderDisc10 = New Telerik.Reporting.TextBox()
        Me.lblHeaderSituacao = New Telerik.Reporting.TextBox()
        Me.lblHeaderDisc2PE = New Telerik.Reporting.TextBox()
        Me.lblHeaderDisc2PP = New Telerik.Reporting.TextBox()
        Me.lblHeaderDisc3PE = New Telerik.Reporting.TextBox()
        Me.lblHeaderDisc3PP = New Telerik.Reporting.TextBox()
        Me.lblHeaderDisc4PE = New Telerik.Reporting.TextBox()
        Me.lblHeaderDisc4PP = New Telerik.Reporting.TextBox()
        Me.lblHeaderDisc5PE = New Telerik.Reporting.TextBox()
        Me.lblHeaderDisc6PE = New Telerik.Reporting.TextBox()
        Me.lblHeaderDisc6PP = New Telerik.Reporting.TextBox()
        Me.lblHeaderDisc7PE = New Telerik.Reporting.TextBox()
        Me.lblHeaderDisc7PP = New Telerik.Reporting.TextBox()
        Me.lblHeaderDisc8PE = New Telerik.Reporting.TextBox()
        Me.lblHeaderDisc8PP = New Telerik.Reporting.TextBox()
        Me.lblHeaderDisc9PE = New Telerik.Reporting.TextBox()
        Me.lblHeaderDisc9PP = New Telerik.Reporting.TextBox()
        Me.lblHeaderDisc10PE = New Telerik.Reporting.TextBox()
        Me.lblHeaderDisc10PP = New Telerik.Reporting.TextBox()
        Me.Group2 = New Telerik.Reporting.Group()
        Me.grupoSeparadorFooter = New Telerik.Reporting.GroupFooterSection()
        Me.grupoSeparadorHeader = New Telerik.Reporting.GroupHeaderSection()
        Me.Group3 = New Telerik.Reporting.Group()
        Me.Group4 = New Telerik.Reporting.Group()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.txtPauta = New Telerik.Reporting.TextBox()
        Me.txtTurma = New Telerik.Reporting.TextBox()
        Me.txtAnoLectivoFase = New Telerik.Reporting.TextBox()
        Me.lblEscola = New Telerik.Reporting.TextBox()
        Me.txtEscola = New Telerik.Reporting.TextBox()
        Me.lblAfixadoEm = New Telerik.Reporting.TextBox()
        Me.txtAfixadoEm = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.Group1 = New Telerik.Reporting.Group()
        Me.grupoDadosFooter = New Telerik.Reporting.GroupFooterSection()
        Me.grupoDadosHeader = New Telerik.Reporting.GroupHeaderSection()
        Me.txtNomeOrgaoGestao = New Telerik.Reporting.TextBox()
        Me.txtOrgaoGestao = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.tabelaDados = New Telerik.Reporting.Table()
        Me.txtNumero = New Telerik.Reporting.TextBox()
        Me.txtNome = New Telerik.Reporting.TextBox()
        Me.txtSituacao = New Telerik.Reporting.TextBox()
        Me.txtDisc1PE = New Telerik.Reporting.TextBox()
        Me.txtDisc1PO = New Telerik.Reporting.TextBox()
        Me.txtDisc1PP = New Telerik.Reporting.TextBox()
        Me.txtDisc2PE = New Telerik.Reporting.TextBox()
        Me.txtDisc2PO = New Telerik.Reporting.TextBox()
        Me.txtDisc2PP = New Telerik.Reporting.TextBox()
        Me.txtDisc3PE = New Telerik.Reporting.TextBox()
        Me.txtDisc3PO = New Telerik.Reporting.TextBox()
        Me.txtDisc3PP = New Telerik.Reporting.TextBox()
        Me.txtDisc4PE = New Telerik.Reporting.TextBox()
        Me.txtDisc4PO = New Telerik.Reporting.TextBox()
        Me.txtDisc4PP = New Telerik.Reporting.TextBox()
        Me.txtDisc5PE = New Telerik.Reporting.TextBox()
        Me.txtDisc5PO = New Telerik.Reporting.TextBox()
        Me.txtDisc5PP = New Telerik.Reporting.TextBox()
        Me.txtDisc6PE = New Telerik.Reporting.TextBox()
        Me.txtDisc6PO = New Telerik.Reporting.TextBox()
        Me.txtDisc6PP = New Telerik.Reporting.TextBox()
        Me.txtDisc7PE = New Telerik.Reporting.TextBox()
        Me.txtDisc7PO = New Telerik.Reporting.TextBox()
        Me.txtDisc7PP = New Telerik.Reporting.TextBox()
        Me.txtDisc8PE = New Telerik.Reporting.TextBox()
        Me.txtDisc8PO = New Telerik.Reporting.TextBox()
        Me.txtDisc8PP = New Telerik.Reporting.TextBox()
        Me.txtDisc9PE = New Telerik.Reporting.TextBox()
        Me.txtDisc9PO = New Telerik.Reporting.TextBox()
        Me.txtDisc9PP = New Telerik.Reporting.TextBox()
        Me.txtDisc10PE = New Telerik.Reporting.TextBox()
        Me.txtDisc10PO = New Telerik.Reporting.TextBox()
        Me.txtDisc10PP = New Telerik.Reporting.TextBox()
        Me.txtDisc1CF = New Telerik.Reporting.TextBox()
        Me.txtDisc2CF = New Telerik.Reporting.TextBox()
        Me.txtDisc3CF = New Telerik.Reporting.TextBox()
        Me.txtDisc4CF = New Telerik.Reporting.TextBox()
        Me.txtDisc5CF = New Telerik.Reporting.TextBox()
        Me.txtDisc6CF = New Telerik.Reporting.TextBox()
        Me.txtDisc7CF = New Telerik.Reporting.TextBox()
        Me.txtDisc8CF = New Telerik.Reporting.TextBox()
        Me.txtDisc9CF = New Telerik.Reporting.TextBox()
        Me.txtDisc10CF = New Telerik.Reporting.TextBox()
        Me.lblHeaderNumero = New Telerik.Reporting.TextBox()
        Me.lblHeaderNome = New Telerik.Reporting.TextBox()
        Me.lblHeaderDisc1PE = New Telerik.Reporting.TextBox()
        Me.lblHeaderDisc1PO = New Telerik.Reporting.TextBox()
        Me.lblHeaderDisc1PP = New Telerik.Reporting.TextBox()
        Me.lblHeaderDisc1CF = New Telerik.Reporting.TextBox()
        Me.lblHeaderDisc1 = New Telerik.Reporting.TextBox()
        Me.lblHeaderDisc2PO = New Telerik.Reporting.TextBox()
        Me.lblHeaderDisc2CF = New Telerik.Reporting.TextBox()
        Me.lblHeaderDisc2 = New Telerik.Reporting.TextBox()
        Me.lblHeaderDisc3PO = New Telerik.Reporting.TextBox()
        Me.lblHeaderDisc3CF = New Telerik.Reporting.TextBox()
        Me.lblHeaderDisc3 = New Telerik.Reporting.TextBox()
        Me.lblHeaderDisc4PO = New Telerik.Reporting.TextBox()
        Me.lblHeaderDisc4CF = New Telerik.Reporting.TextBox()
        Me.lblHeaderDisc4 = New Telerik.Reporting.TextBox()
        Me.lblHeaderDisc5PO = New Telerik.Reporting.TextBox()
        Me.lblHeaderDisc5PP = New Telerik.Reporting.TextBox()
        Me.lblHeaderDisc5CF = New Telerik.Reporting.TextBox()
        Me.lblHeaderDisc5 = New Telerik.Reporting.TextBox()
        Me.lblHeaderDisc6PO = New Telerik.Reporting.TextBox()
        Me.lblHeaderDisc6CF = New Telerik.Reporting.TextBox()
        Me.lblHeaderDisc6 = New Telerik.Reporting.TextBox()
        Me.lblHeaderDisc7PO = New Telerik.Reporting.TextBox()
        Me.pnlJuri = New Telerik.Reporting.Panel()
        Me.lblLinhaJuri3 = New Telerik.Reporting.TextBox()
        Me.lblLinhaJuri2 = New Telerik.Reporting.TextBox()
        Me.lblLinhaJuri1 = New Telerik.Reporting.TextBox()
        Me.lblJuri = New Telerik.Reporting.TextBox()
        Me.lblObservacoes = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lblHeaderDisc7CF.Name = "lblHeaderDisc7CF"
        Me.lblHeaderDisc7.Name = "lblHeaderDisc7"
        Me.lblHeaderDisc8PO.Name = "lblHeaderDisc8PO"
        Me.lblHeaderDisc8CF.Name = "lblHeaderDisc8CF"
        Me.lblHeaderDisc8.Name = "lblHeaderDisc8"
        Me.lblHeaderDisc9PO.Name = "lblHeaderDisc9PO"
        Me.lblHeaderDisc9CF.Name = "lblHeaderDisc9CF"
        Me.lblHeaderDisc9.Name = "lblHeaderDisc9"
        Me.lblHeaderDisc10PO.Name = "lblHeaderDisc10PO"
        Me.lblHeaderDisc10CF.Name = "lblHeaderDisc10CF"
        Me.lblHeaderDisc10.Name = "lblHeaderDisc10"
        Me.lblHeaderSituacao.Name = "lblHeaderSituacao"
        Me.lblHeaderDisc2PE.Name = "lblHeaderDisc2PE"
        Me.lblHeaderDisc2PP.Name = "lblHeaderDisc2PP"
        Me.lblHeaderDisc3PE.Name = "lblHeaderDisc3PE"
        Me.lblHeaderDisc3PP.Name = "lblHeaderDisc3PP"
        Me.lblHeaderDisc4PE.Name = "lblHeaderDisc4PE"
        Me.lblHeaderDisc4PP.Name = "lblHeaderDisc4PP"
        Me.lblHeaderDisc5PE.Name = "lblHeaderDisc5PE"
        Me.lblHeaderDisc6PE.Name = "lblHeaderDisc6PE"
        Me.lblHeaderDisc6PP.Name = "lblHeaderDisc6PP"
        Me.lblHeaderDisc7PE.Name = "lblHeaderDisc7PE"
        Me.lblHeaderDisc7PP.Name = "lblHeaderDisc7PP"
        Me.lblHeaderDisc8PE.Name = "lblHeaderDisc8PE"
        Me.lblHeaderDisc8PP.Name = "lblHeaderDisc8PP"
        Me.lblHeaderDisc9PE.Name = "lblHeaderDisc9PE"
        Me.lblHeaderDisc9PP.Name = "lblHeaderDisc9PP"
        Me.lblHeaderDisc10PE.Name = "lblHeaderDisc10PE"
        Me.lblHeaderDisc10PP.Name = "lblHeaderDisc10PP"
        Me.Group2.Name = "Group2"
        Me.grupoSeparadorFooter.Name = "grupoSeparadorFooter"
        Me.grupoSeparadorHeader.Name = "grupoSeparadorHeader"
        Me.Group3.Name = "Group3"
        Me.Group4.Name = "Group4"
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.txtPauta.Name = "txtPauta"
        Me.txtTurma.Name = "txtTurma"
        Me.txtTurma.Value = "= Fields.Turma"
        Me.txtAnoLectivoFase.Name = "txtAnoLectivoFase"
        Me.lblEscola.Name = "lblEscola"
        Me.lblEscola.Value = "= Fields.Escola"
        Me.txtEscola.Name = "txtEscola"
        Me.txtEscola.Value = "= Fields.Escola"
        Me.lblAfixadoEm.Name = "lblAfixadoEm"
        Me.txtAfixadoEm.Name = "txtAfixadoEm"
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        Me.detail.Name = "detail"
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.TextBox2.Name = "TextBox2"
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.Group1.Name = "Group1"
        Me.grupoDadosFooter.Name = "grupoDadosFooter"
        Me.grupoDadosHeader.Name = "grupoDadosHeader"
        Me.txtNomeOrgaoGestao.Name = "txtNomeOrgaoGestao"
        Me.txtNomeOrgaoGestao.Value = "= Fields.NomeOrgaoGestao"
        Me.txtOrgaoGestao.Name = "txtOrgaoGestao"
        Me.txtOrgaoGestao.Value = "= Fields.OrgaoGestao"
        Me.tabelaDados.Name = "tabelaDados"
        Me.txtNumero.Name = "txtNumero"
        Me.txtNome.Name = "txtNome"
        Me.txtSituacao.Name = "txtSituacao"
        Me.txtDisc1PE.Name = "txtDisc1PE"
        Me.txtDisc1PO.Name = "txtDisc1PO"
        Me.txtDisc1PP.Name = "txtDisc1PP"
        Me.txtDisc2PE.Name = "txtDisc2PE"
        Me.txtDisc2PO.Name = "txtDisc2PO"
        Me.txtDisc2PP.Name = "txtDisc2PP"
        Me.txtDisc3PE.Name = "txtDisc3PE"
        Me.txtDisc3PO.Name = "txtDisc3PO"
        Me.txtDisc3PP.Name = "txtDisc3PP"
        Me.txtDisc4PE.Name = "txtDisc4PE"
        Me.txtDisc4PO.Name = "txtDisc4PO"
        Me.txtDisc4PP.Name = "txtDisc4PP"
        Me.txtDisc5PE.Name = "txtDisc5PE"
        Me.txtDisc5PO.Name = "txtDisc5PO"
        Me.txtDisc5PP.Name = "txtDisc5PP"
        Me.txtDisc6PE.Name = "txtDisc6PE"
        Me.txtDisc6PO.Name = "txtDisc6PO"
        Me.txtDisc6PP.Name = "txtDisc6PP"
        Me.txtDisc7PE.Name = "txtDisc7PE"
        Me.txtDisc7PO.Name = "txtDisc7PO"
        Me.txtDisc7PP.Name = "txtDisc7PP"
        Me.txtDisc8PE.Name = "txtDisc8PE"
        Me.txtDisc8PO.Name = "txtDisc8PO"
        Me.txtDisc8PP.Name = "txtDisc8PP"
        Me.txtDisc9PE.Name = "txtDisc9PE"
        Me.txtDisc9PO.Name = "txtDisc9PO"
        Me.txtDisc9PP.Name = "txtDisc9PP"
        Me.txtDisc10PE.Name = "txtDisc10PE"
        Me.txtDisc10PO.Name = "txtDisc10PO"
        Me.txtDisc10PP.Name = "txtDisc10PP"
        Me.txtDisc1CF.Name = "txtDisc1CF"
        Me.txtDisc2CF.Name = "txtDisc2CF"
        Me.txtDisc3CF.Name = "txtDisc3CF"
        Me.txtDisc4CF.Name = "txtDisc4CF"
        Me.txtDisc5CF.Name = "txtDisc5CF"
        Me.txtDisc6CF.Name = "txtDisc6CF"
        Me.txtDisc7CF.Name = "txtDisc7CF"
        Me.txtDisc8CF.Name = "txtDisc8CF"
        Me.txtDisc9CF.Name = "txtDisc9CF"
        Me.txtDisc10CF.Name = "txtDisc10CF"
        Me.lblHeaderNumero.Name = "lblHeaderNumero"
        Me.lblHeaderNome.Name = "lblHeaderNome"
        Me.lblHeaderDisc1PE.Name = "lblHeaderDisc1PE"
        Me.lblHeaderDisc1PO.Name = "lblHeaderDisc1PO"
        Me.lblHeaderDisc1PP.Name = "lblHeaderDisc1PP"
        Me.lblHeaderDisc1CF.Name = "lblHeaderDisc1CF"
        Me.lblHeaderDisc1.Name = "lblHeaderDisc1"
        Me.lblHeaderDisc2PO.Name = "lblHeaderDisc2PO"
        Me.lblHeaderDisc2CF.Name = "lblHeaderDisc2CF"
        Me.lblHeaderDisc2.Name = "lblHeaderDisc2"
        Me.lblHeaderDisc3PO.Name = "lblHeaderDisc3PO"
        Me.lblHeaderDisc3CF.Name = "lblHeaderDisc3CF"
        Me.lblHeaderDisc3.Name = "lblHeaderDisc3"
        Me.lblHeaderDisc4PO.Name = "lblHeaderDisc4PO"
        Me.lblHeaderDisc4CF.Name = "lblHeaderDisc4CF"
        Me.lblHeaderDisc4.Name = "lblHeaderDisc4"
        Me.lblHeaderDisc5PO.Name = "lblHeaderDisc5PO"
        Me.lblHeaderDisc5PP.Name = "lblHeaderDisc5PP"
        Me.lblHeaderDisc5CF.Name = "lblHeaderDisc5CF"
        Me.lblHeaderDisc5.Name = "lblHeaderDisc5"
        Me.lblHeaderDisc6PO.Name = "lblHeaderDisc6PO"
        Me.lblHeaderDisc6CF.Name = "lblHeaderDisc6CF"
        Me.lblHeaderDisc6.Name = "lblHeaderDisc6"
        Me.lblHeaderDisc7PO.Name = "lblHeaderDisc7PO"
        Me.pnlJuri.Name = "pnlJuri"
        Me.lblLinhaJuri3.Name = "lblLinhaJuri3"
        Me.lblLinhaJuri2.Name = "lblLinhaJuri2"
        Me.lblLinhaJuri1.Name = "lblLinhaJuri1"
        Me.lblJuri.Name = "lblJuri"
        Me.lblObservacoes.Name = "lblObservacoes"
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.lblHeaderDisc7CF, Me.lblHeaderDisc7, Me.lblHeaderDisc8PO, Me.lblHeaderDisc8CF, Me.lblHeaderDisc8, Me.lblHeaderDisc9PO, Me.lblHeaderDisc9CF, Me.lblHeaderDisc9, Me.lblHeaderDisc10PO, Me.lblHeaderDisc10CF, Me.lblHeaderDisc10, Me.lblHeaderSituacao, Me.lblHeaderDisc2PE, Me.lblHeaderDisc2PP, Me.lblHeaderDisc3PE, Me.lblHeaderDisc3PP, Me.lblHeaderDisc4PE, Me.lblHeaderDisc4PP, Me.lblHeaderDisc5PE, Me.lblHeaderDisc6PE, Me.lblHeaderDisc6PP, Me.lblHeaderDisc7PE, Me.lblHeaderDisc7PP, Me.lblHeaderDisc8PE, Me.lblHeaderDisc8PP, Me.lblHeaderDisc9PE, Me.lblHeaderDisc9PP, Me.lblHeaderDisc10PE, Me.lblHeaderDisc10PP, Me.pbLogoEsquerda, Me.pbLogoDireita, Me.txtPauta, Me.txtTurma, Me.txtAnoLectivoFase, Me.lblEscola, Me.txtEscola, Me.lblAfixadoEm, Me.txtAfixadoEm, Me.TextBox2, Me.pbLogoCentral, Me.txtNomeEscola, Me.txtNomeOrgaoGestao, Me.txtOrgaoGestao, Me.tabelaDados, Me.lblHeaderNumero, Me.lblHeaderNome, Me.lblHeaderDisc1PE, Me.lblHeaderDisc1PO, Me.lblHeaderDisc1PP, Me.lblHeaderDisc1CF, Me.lblHeaderDisc1, Me.lblHeaderDisc2PO, Me.lblHeaderDisc2CF, Me.lblHeaderDisc2, Me.lblHeaderDisc3PO, Me.lblHeaderDisc3CF, Me.lblHeaderDisc3, Me.lblHeaderDisc4PO, Me.lblHeaderDisc4CF, Me.lblHeaderDisc4, Me.lblHeaderDisc5PO, Me.lblHeaderDisc5PP, Me.lblHeaderDisc5CF, Me.lblHeaderDisc5, Me.lblHeaderDisc6PO, Me.lblHeaderDisc6CF, Me.lblHeaderDisc6, Me.lblHeaderDisc7PO, Me.pnlJuri, Me.lblLinhaJuri3, Me.lblLinhaJuri2, Me.lblLinhaJuri1, Me.lblJuri, Me.lblObservacoes})
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Me.Group2, Me.Group3, Me.Group4, Me.Group1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.grupoSeparadorFooter, Me.grupoSeparadorHeader, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.grupoDadosFooter, Me.grupoDadosHeader})
        Me.Name = "EB031_PautaEquivalenciaFrequencia"
        'the header: the school year and phase, the year and level, the report's id, the legend
        Me.txtAnoLectivoFase.Value = "{Fields.AnoLetivo} {Fields.Fase}"
        Me.txtPauta.Value = "{Fields.Ano} {Fields.NivelEnsino}"
        Me.TextBox2.Value = "= Fields.IDRelatorio"
        Me.lblObservacoes.Value = "= Fields.Legenda"
        'tabelaDados: one row per Nota in the cells the layout declares (none for subjects 11 and 12), each
        'subject's marks headed by its name
        Dim celulas = {Me.txtNumero, Me.txtNome, Me.txtDisc1PE, Me.txtDisc1PO, Me.txtDisc1PP, Me.txtDisc1CF, Me.txtDisc2PE, Me.txtDisc2PO, Me.txtDisc2PP, Me.txtDisc2CF, Me.txtDisc3PE, Me.txtDisc3PO, Me.txtDisc3PP, Me.txtDisc3CF, Me.txtDisc4PE, Me.txtDisc4PO, Me.txtDisc4PP, Me.txtDisc4CF, Me.txtDisc5PE, Me.txtDisc5PO, Me.txtDisc5PP, Me.txtDisc5CF, Me.txtDisc6PE, Me.txtDisc6PO, Me.txtDisc6PP, Me.txtDisc6CF, Me.txtDisc7PE, Me.txtDisc7PO, Me.txtDisc7PP, Me.txtDisc7CF, Me.txtDisc8PE, Me.txtDisc8PO, Me.txtDisc8PP, Me.txtDisc8CF, Me.txtDisc9PE, Me.txtDisc9PO, Me.txtDisc9PP, Me.txtDisc9CF, Me.txtDisc10PE, Me.txtDisc10PO, Me.txtDisc10PP, Me.txtDisc10CF, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Me.txtSituacao}
        Me.tabelaDados.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.Notas"))
        LayoutSimples.Colunas(Me.tabelaDados, {"NumIdentificacao", "Nome"}.Concat(Enumerable.Range(1, 12).SelectMany(Function(i) {"PE" & i, "PO" & i, "PP" & i, "CF" & i})).Concat({"Situacao"}), Function(campo) If(campo Like "PE#*", "= Fields.Disc" & campo.Substring(2) & "doCabecalho", ""), celulas)
        'the management's signature does not print when the constructor says to hide it (EscondeDiretor)
        For Each assinatura In {Tuple.Create(Me.txtNomeOrgaoGestao, "EscondeDiretor"), Tuple.Create(Me.txtOrgaoGestao, "EscondeDiretor")}
            Dim esconde As New Telerik.Reporting.Drawing.FormattingRule()
            esconde.Filters.Add(New Telerik.Reporting.Filter("= Fields." & assinatura.Item2, Telerik.Reporting.FilterOperator.Equal, "True"))
            esconde.Style.Visible = False
            assinatura.Item1.ConditionalFormatting.Add(esconde)
        Next
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
End Namespace

Imports System.Net
Imports System.Net.Sockets
Imports MilaLia.Core.Extensions.Data

Public Class ServicosExternosTests
    Private Shared Function PortaLivre() As Integer
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start()
        Dim porta = CType(l.LocalEndpoint, IPEndPoint).Port
        l.Stop()
        Return porta
    End Function

    <Theory>
    <InlineData(0, "")>
    <InlineData(1, "Nova transferência de aluno|Existe 1 aluno disponível")>
    <InlineData(2, "Novas transferências de alunos|Existem 2 alunos disponíveis")>
    Public Sub NotificacoesTransferenciaAlunos_AvisaDosAlunosParaTransferir(alunos As Integer, esperado As String)
        Dim bd As New Bd(NotificacoesTests.Escola, "create table D_Mensagem (PK_Mensagem integer primary key, Titulo text, Mensagem text, Sistema int, Remetente text, IP text, CreatedOn datetime, CreatedBy text)")
        bd.X("insert into D_Escola (PK_Escola, Nome, CodigoEscola) values (1, 'Escola', '123456')")
        Directory.CreateDirectory(Path.Combine(bd.Directorio, "nuvem", "123456"))
        Directory.CreateDirectory(Path.Combine(bd.Directorio, "nuvem", "654321"))
        File.WriteAllText(Path.Combine(bd.Directorio, "nuvem", "654321", "outro.xml"), "")
        For i = 1 To alunos
            File.WriteAllText(Path.Combine(bd.Directorio, "nuvem", "123456", "aluno" & i & ".xml"), "")
        Next
        Using servidor As New WebServicesStandIn.TransferenciaNaNuvem(PortaLivre(), Path.Combine(bd.Directorio, "nuvem"))
            bd.UsarConfig("TransferenciaNaNuvem.Via", servidor.Url)
            Dim tarefa As New RalreBex.NotificacoesTransferenciaAlunos()
            tarefa.SetupDataConnections(bd.Ligacoes())

            tarefa.Run()
        End Using

        Dim mensagens = bd.Q("select Titulo, Mensagem, Remetente from D_Mensagem").Rows.Cast(Of DataRow).ToList()
        If alunos = 0 Then
            Assert.Empty(mensagens)
        Else
            Dim m = Assert.Single(mensagens)
            Assert.Equal(esperado.Split("|"c)(0), m("Titulo"))
            Assert.StartsWith(esperado.Split("|"c)(1), m("Mensagem").ToString())
            Assert.Equal("Notificação Transferências", m("Remetente"))
        End If
    End Sub

    Private Shared ReadOnly Sase As String() = {
        "create table D_Configuracao (PK integer primary key, Sige3WebServiceURL text, UsaContabilidade int)",
        "create table S_Log (PK_Log integer primary key, DescricaoLog text, FK_TabelaRegisto int, ValorInicial text, Alteracoes text, AnoEconomcio int, AnoLetivo int, NomeFicheiro text, Ficheiro blob, CreatedOn datetime, CreatedBy text)",
        "create table P_Produto (PK_Produto integer primary key, NomeProduto text, FK_ProdutoOutroPrograma int)",
        "create table P_ProdutoConfiguracao (PK_ProdutoConfiguracao integer primary key, FK_Produto int, FK_Sector int)",
        "create table P_ProdutoSaida (PK_ProdutoSaida integer primary key, FK_ProdutoConfiguracao int, DataSaida datetime, Quantidade real, Documento text, ComunicarContabilidade int, CreatedBy text, CreatedOn datetime)"}

    <Fact>
    Public Sub SincronizacaoSige_SemLigacaoRegistaOErroSemEmail()
        Dim bd As New Bd(Sase)
        bd.X("insert into D_Configuracao values (1, 'http://127.0.0.1:" & PortaLivre() & "/SIGE3/webservice.asmx', 0)")

        Call New RalreBex.SincronizacaoSigeExistencias().Run("ana", "ana (127.0.0.1)", New ProgressReporter())

        Assert.Equal("ERRO SINCRONIZAÇÃO SIGE ana| » ana (127.0.0.1)", bd.Q("select DescricaoLog || '|' || CreatedBy from S_Log").FirstCell(""))
        Assert.StartsWith("Não foi possível Ligar ao WebService.", bd.Q("select Alteracoes from S_Log").FirstCell(""))
        Assert.Empty(bd.Emails())
    End Sub

    ''' <summary>
    ''' The products list joins D_Armazem to (P_Produto join P_ProdutoConfiguracao), as SQL Server reads the nested
    ''' joins: only milk, configured for a warehouse's sector other than 20, is synchronised. It goes to accounting only
    ''' when the school uses accounting and its database answers.
    ''' </summary>
    <Theory>
    <InlineData(0, True)>
    <InlineData(1, False)>
    Public Sub SincronizacaoSige_SincronizaOsProdutosDosArmazens(usaContabilidade As Integer, ligacaoContabilidade As Boolean)
        Dim bd As New Bd(Sase.Concat({"create table D_Armazem (PK_Armazem integer primary key, FK_Setor int)", "create table D_AnoLectivo (PK_AnoLectivo integer primary key, Ano int, Activo int)"}).ToArray())
        If Not ligacaoContabilidade Then SQL.SetConnectionString(BdItem.Sage, "")
        bd.X("insert into D_AnoLectivo values (1, 2024, 1)", "insert into D_Armazem values (1, 3)", "insert into D_Armazem values (2, 20)",
             "insert into P_Produto values (1, 'Leite', 77)", "insert into P_Produto values (2, 'Pão', 78)", "insert into P_Produto values (3, 'Sumo', 79)",
             "insert into P_ProdutoConfiguracao values (6, 1, 3)", "insert into P_ProdutoConfiguracao values (7, 2, 20)", "insert into P_ProdutoConfiguracao values (8, 3, 4)")
        File.WriteAllLines(Path.Combine(bd.Directorio, "saidas.csv"), {"77;2024-10-02;2.5;GS 2", "78;2024-10-02;9;GS 3", "79;2024-10-03;1;GS 4"})
        Using servidor As New WebServicesStandIn.Sige3(PortaLivre(), bd.Directorio)
            bd.X("insert into D_Configuracao values (1, '" & servidor.Url & "', " & usaContabilidade & ")")

            Call New RalreBex.SincronizacaoSigeExistencias().Run("ana", "ana (127.0.0.1)", New ProgressReporter())
        End Using

        Assert.Equal({"6 GS 2 0"}, bd.Q("select FK_ProdutoConfiguracao || ' ' || Documento || ' ' || ComunicarContabilidade from P_ProdutoSaida").Distinct(Of String)())
    End Sub

    <Fact>
    Public Sub Sige3Service_TrazAsSaidasNovasDoProduto()
        Dim bd As New Bd(Sase)
        bd.X("insert into P_Produto values (1, 'Leite', 77)", "insert into P_ProdutoConfiguracao values (5, 1, 20)", "insert into P_ProdutoConfiguracao values (6, 1, 3)",
             "insert into P_ProdutoSaida (FK_ProdutoConfiguracao, DataSaida, Quantidade, Documento) values (6, '2024-10-01', 4, 'GS 1')")
        File.WriteAllLines(Path.Combine(bd.Directorio, "saidas.csv"), {"77;2024-10-01;4;GS 1", "77;2024-10-02;2.5;GS 2", "78;2024-10-02;9;GS 3", "77;2024-11-20;1;GS 4"})
        Using servidor As New WebServicesStandIn.Sige3(PortaLivre(), bd.Directorio)
            Dim cliente = New GalmelioServices.SIGE3WebServiceConn.Sige3Connection().OpenConnection(servidor.Url)
            Dim servico As New GalmelioServices.SASE.Sige3Service(servidor.Url)

            Assert.Equal(Tuple.Create(True, "SIGE3 3.7"), servico.CheckExisteLigacaoSige3(cliente))
            Assert.Equal(1, servico.SincronizeSaidaProdutoSige3_37(1, #9/30/2024#, #10/31/2024#, cliente, "ana", False, True, "ana"))
        End Using

        Assert.Equal({"2024-10-01 GS 1 0", "2024-10-02 GS 2 1"}, bd.Q("select substr(DataSaida, 1, 10) || ' ' || Documento || ' ' || ifnull(ComunicarContabilidade, 0) from P_ProdutoSaida where FK_ProdutoConfiguracao = 6 order by 1").Distinct(Of String)())
        Assert.Equal(2.5, bd.Q("select Quantidade from P_ProdutoSaida where Documento = 'GS 2'").FirstCell(0.0))
    End Sub
End Class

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
End Class

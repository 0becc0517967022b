' Asks the remote transfer web service which student files are waiting for this school and, if
' there are any, posts a system notification with their count. Run loads the school and calls the
' service with its code. It then builds a singular or plural title and message from the list size
' and hands them to MensagensService. SetupDataConnections sets the IDENT connection for SubSonic
' and the SQL helper, while the parameterless overload only copies the SubSonic IDENT default into
' the SQL helper.
Imports GalmelioDal.DALIDENT
Imports GalmelioDal.SubSonicHelper.Provider
Imports MilaLia.Core
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Shared
Imports GalmelioServices.GLOBAL_.Mensagens
Imports GalmelioServices.MilaLiaWS.TransferenciaNaNuvem

Public Class NotificacoesTransferenciaAlunos
    Implements ITaskGalmelio

    ReadOnly Property Application As AppItem Implements ITaskGalmelio.Application
        Get
            Return AppItem.SISTEMA
        End Get
    End Property
    ReadOnly Property Description As String Implements ITaskGalmelio.Description
        Get
            Return "Notificação Transferências"
        End Get
    End Property
    '------------------------------------------------------------------------
    Public Sub Run() Implements ITaskGalmelio.Run

        Dim serv As New GalmelioWebServiceSoapClient
        ' The address set here replaces whatever endpoint the client's configuration holds.
        serv.Endpoint.Address = New System.ServiceModel.EndpointAddress("https://services.example/TransferirAlunos/webservice.asmx")
        Dim escola As New Escola(1)
        Dim l As ArrayOfString
        ' The client is closed on success. On any failure it is aborted and the exception
        ' rethrown, so no notification is sent.
        Try
            l = serv.GetListOfStudentFileNamesToCallingSchool(escola.CodigoEscola)
            serv.Close()
        Catch
            serv.Abort()
            Throw
        End Try
        Dim titulo As String = ""
        Dim msg As String = ""

        ' Zero files ends the run silently, one gives the singular text and more give the plural.
        ' For example, 3 files yield "Existem 3 alunos disponíveis..." followed by the current
        ' time.
        Select Case l.Count
            Case Is = 0
                Return
            Case Is = 1
                titulo = "Nova transferência de aluno"
                msg = "Existe 1 aluno disponível para transferência a " & Now.To_ddmmyyyyhhmmss & "."
            Case Is > 1

                titulo = "Novas transferências de alunos"
                msg = "Existem " & l.Count & " alunos disponíveis para transferência a " & Now.To_ddmmyyyyhhmmss & "."

        End Select

        Dim mensagens As New MensagensService
        mensagens.EnviaNotificacaoSistema(titulo, msg, MensagensService.CriaUtilizadorLOG("", Me.TaskName))

    End Sub

    Public Sub SetupDataConnections(connections As Dictionary(Of BdItem, String)) Implements ITaskGalmelio.SetupDataConnections

        'Ident
        SubsonicProviderHelpers.Ident.SetDefaultConnectionString(connections(BdItem.IDENT))
        'Ident
        SQL.SetConnectionString(BdItem.IDENT, connections(BdItem.IDENT))
    End Sub

    ''' <summary>
    ''' Reads the SubSonic IDENT default, so it only works after that default has been set, e.g. by
    ''' the other overload.
    ''' </summary>
    Public Sub SetupDataConnections()
        'Ident
        SQL.SetConnectionString(BdItem.IDENT, SubsonicProviderHelpers.Ident.DefaultConnectionString)
    End Sub

    Public ReadOnly Property TaskName As String Implements ITaskGalmelio.TaskName
        Get
            Return "Notificação Transferências"
        End Get
    End Property
End Class

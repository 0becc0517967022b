' Scheduled task that emails a warning when the Ident table AnosCriteriosAvaliacaoStructure holds
' 25000 rows or more. SetupDataConnections supplies the connection strings that the count query
' relies on. Run asks LogService whether the task may run, calls ForceRun, and then records the
' run. ForceRun skips both the gate and the log, so calling it directly performs the check on
' every call.
Imports InovarDal
Imports MilaLia.Core
Imports MilaLia.Core.Extensions.Data
Imports MilaLia.Core.Shared
Imports InovarServices
Imports InovarServices.EnsinoBasico

Public Class NotificarCriteriosDuplicados
    Implements ITaskInovar

    Public ReadOnly Property Application As MilaLia.Core.Shared.AppItem Implements ITaskInovar.Application
        Get
            Return AppItem.Basico
        End Get
    End Property

    Public ReadOnly Property Description As String Implements ITaskInovar.Description
        Get
            Return "Notificar critérios duplicados"
        End Get
    End Property

    ''' <summary>
    ''' Identifier passed to LogService both for the run gate and for the log entry; it is not part
    ''' of ITaskInovar.
    ''' </summary>
    Public ReadOnly Property TaskID As String
        Get
            Return "d643c382-e2e9-4638-8e94-5b5ecedfafeb"
        End Get
    End Property

    Public Sub Run() Implements ITaskInovar.Run

        Dim logHandler As New LogService(TaskID, "")

        ' What the 30 means is decided inside LogService; when it answers False, nothing is
        ' checked and no log is written.
        If (logHandler.CanRunTask(TaskID, 30) = False) Then
            Exit Sub
        End If

        ForceRun()

        ' Reached only after ForceRun returns, so an exception there leaves no log entry for this
        ' run.
        logHandler.SetLog(TaskID)

    End Sub

    Public Sub ForceRun()

        ' count(*) always yields one row, so the count is read from the first cell.
        Dim numCrits = SQL.Q(BdItem.Ident, "SELECT count(*) from AnosCriteriosAvaliacaoStructure", SQL.EmptyParam).FirstCell(Of Integer)(0)

        Dim esc As New DALIDENT.Escola(1)

        ' Threshold: 24999 rows returns quietly, while 25000 or more sends the email.
        If numCrits < 25000 Then
            Exit Sub
        End If

        ' The subject is TaskName, which has the same text as Description.
        Email.Send(Me.TaskName, "Existe um numero de critérios de avaliação elevado nesta escola.", Email.EMAILS.RalmeNix)
    End Sub

    ''' <summary>
    ''' Each of the ten BdItem keys must be in the dictionary; Item throws KeyNotFoundException for
    ''' a missing one, possibly after some providers are already set.
    ''' </summary>
    Public Sub SetupDataConnections(connections As Dictionary(Of BdItem, String)) Implements ITaskInovar.SetupDataConnections

        InovarDal.SubSonicHelper.Provider.SubsonicProviderHelpers.Basico.SetDefaultConnectionString(connections.Item(BdItem.Basico))
        InovarDal.SubSonicHelper.Provider.SubsonicProviderHelpers.Ident.SetDefaultConnectionString(connections.Item(BdItem.Ident))
        InovarDal.SubSonicHelper.Provider.SubsonicProviderHelpers.Efa.SetDefaultConnectionString(connections.Item(BdItem.Efa))
        InovarDal.SubSonicHelper.Provider.SubsonicProviderHelpers.FModulares.SetDefaultConnectionString(connections.Item(BdItem.FModulares))
        InovarDal.SubSonicHelper.Provider.SubsonicProviderHelpers.Imagens.SetDefaultConnectionString(connections.Item(BdItem.Imagens))
        InovarDal.SubSonicHelper.Provider.SubsonicProviderHelpers.Misi.SetDefaultConnectionString(connections.Item(BdItem.Misi))
        InovarDal.SubSonicHelper.Provider.SubsonicProviderHelpers.Pessoal.SetDefaultConnectionString(connections.Item(BdItem.Pessoal))
        InovarDal.SubSonicHelper.Provider.SubsonicProviderHelpers.Profissional.SetDefaultConnectionString(connections.Item(BdItem.Profissional))
        InovarDal.SubSonicHelper.Provider.SubsonicProviderHelpers.Recorrente.SetDefaultConnectionString(connections.Item(BdItem.Recorrente))
        InovarDal.SubSonicHelper.Provider.SubsonicProviderHelpers.Sase.SetDefaultConnectionString(connections.Item(BdItem.Sase))

        ' ForceRun queries through MilaLia SQL, so its count depends on these settings rather than
        ' on the SubSonic ones above.
        MilaLia.Core.SQL.SetConnectionString(BdItem.Basico, connections.Item(BdItem.Basico))
        MilaLia.Core.SQL.SetConnectionString(BdItem.Ident, connections.Item(BdItem.Ident))
        MilaLia.Core.SQL.SetConnectionString(BdItem.Efa, connections.Item(BdItem.Efa))
        MilaLia.Core.SQL.SetConnectionString(BdItem.FModulares, connections.Item(BdItem.FModulares))
        MilaLia.Core.SQL.SetConnectionString(BdItem.Imagens, connections.Item(BdItem.Imagens))
        MilaLia.Core.SQL.SetConnectionString(BdItem.Misi, connections.Item(BdItem.Misi))
        MilaLia.Core.SQL.SetConnectionString(BdItem.Pessoal, connections.Item(BdItem.Pessoal))
        MilaLia.Core.SQL.SetConnectionString(BdItem.Profissional, connections.Item(BdItem.Profissional))
        MilaLia.Core.SQL.SetConnectionString(BdItem.Recorrente, connections.Item(BdItem.Recorrente))
        MilaLia.Core.SQL.SetConnectionString(BdItem.Sase, connections.Item(BdItem.Sase))
    End Sub

    Public ReadOnly Property TaskName As String Implements ITaskInovar.TaskName
        Get
            Return "Notificar critérios duplicados"
        End Get
    End Property
End Class

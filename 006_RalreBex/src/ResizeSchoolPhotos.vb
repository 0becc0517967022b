' Resizes two report logos for the basic-education application by calling the inherited Resize
' twice. It also supplies the task metadata and connection setup that the task interface asks for.
' Both calls pass the same PK_LogotipoRelatorioEnsinoBasico and LogotiposRelatoriosEnsinoBasico
' arguments and False, differing only in the id string and in LogotipoEscola versus
' LogotipoMinisterio.
Imports MilaLia.Core
Imports MilaLia.Core.[Shared]
Imports InovarDal.SubSonicHelper.Provider

Public Class ResizeSchoolPhotos
    Inherits ResizePhotos
    Implements MilaLia.Core.[Shared].ITaskInovar

    Public ReadOnly Property Application As [Shared].AppItem Implements [Shared].ITaskInovar.Application
        Get
            Return [Shared].AppItem.Inovar_Basico
        End Get
    End Property

    Public ReadOnly Property Description As String Implements [Shared].ITaskInovar.Description
        Get
            Return "Redimensiona as fotos da escola do regular"
        End Get
    End Property

    Public Sub Run() Implements [Shared].ITaskInovar.Run
        ' The calls run in sequence with no error handling, so if the first throws, the second
        ' logo is not processed.
        Resize("1425A8B9-CDEA-4F38-9788-64049E6C1CF5", "PK_LogotipoRelatorioEnsinoBasico", "LogotipoEscola", "LogotiposRelatoriosEnsinoBasico", False)
        Resize("2465F50C-DEFC-4338-9BD2-4F8A11277E2A", "PK_LogotipoRelatorioEnsinoBasico", "LogotipoMinisterio", "LogotiposRelatoriosEnsinoBasico", False)

    End Sub

    ''' <summary>
    ''' All ten BdItem keys read here must be present; a missing key throws KeyNotFoundException
    ''' after the earlier assignments have already taken effect.
    ''' </summary>
    Public Sub SetupDataConnections(connections As Dictionary(Of [Shared].BdItem, String)) Implements [Shared].ITaskInovar.SetupDataConnections
        SubsonicProviderHelpers.Basico.SetDefaultConnectionString(connections([Shared].BdItem.Basico))
        SubsonicProviderHelpers.Ident.SetDefaultConnectionString(connections([Shared].BdItem.Ident))
        SubsonicProviderHelpers.Efa.SetDefaultConnectionString(connections([Shared].BdItem.Efa))
        SubsonicProviderHelpers.FModulares.SetDefaultConnectionString(connections([Shared].BdItem.FModulares))
        ' Imagens is the one provider whose name differs from its key: it receives the FilesDB
        ' connection string.
        SubsonicProviderHelpers.Imagens.SetDefaultConnectionString(connections([Shared].BdItem.FilesDB))
        SubsonicProviderHelpers.Misi.SetDefaultConnectionString(connections([Shared].BdItem.Misi))
        SubsonicProviderHelpers.Pessoal.SetDefaultConnectionString(connections([Shared].BdItem.Pessoal))
        SubsonicProviderHelpers.Profissional.SetDefaultConnectionString(connections([Shared].BdItem.Profissional))
        SubsonicProviderHelpers.Recorrente.SetDefaultConnectionString(connections([Shared].BdItem.Recorrente))
        SubsonicProviderHelpers.Sase.SetDefaultConnectionString(connections([Shared].BdItem.Sase))
        ' The SQL registry is keyed by BdItem and set separately from the SubSonic providers, with
        ' the same strings, so both data paths reach the same databases.
        SQL.SetConnectionString([Shared].BdItem.Basico, connections([Shared].BdItem.Basico))
        SQL.SetConnectionString([Shared].BdItem.Ident, connections([Shared].BdItem.Ident))
        SQL.SetConnectionString([Shared].BdItem.Efa, connections([Shared].BdItem.Efa))
        SQL.SetConnectionString([Shared].BdItem.FModulares, connections([Shared].BdItem.FModulares))
        SQL.SetConnectionString([Shared].BdItem.FilesDB, connections([Shared].BdItem.FilesDB))
        SQL.SetConnectionString([Shared].BdItem.Misi, connections([Shared].BdItem.Misi))
        SQL.SetConnectionString([Shared].BdItem.Pessoal, connections([Shared].BdItem.Pessoal))
        SQL.SetConnectionString([Shared].BdItem.Profissional, connections([Shared].BdItem.Profissional))
        SQL.SetConnectionString([Shared].BdItem.Recorrente, connections([Shared].BdItem.Recorrente))
        SQL.SetConnectionString([Shared].BdItem.Sase, connections([Shared].BdItem.Sase))
    End Sub

    Public ReadOnly Property TaskName As String Implements [Shared].ITaskInovar.TaskName
        Get
            Return "Redimensionar logotipos"
        End Get
    End Property

End Class

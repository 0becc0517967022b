' Rebuilds the tracking structure for the school year marked as active. Run loads the AnoLectivo
' row whose Activo column is 1 and passes its Ano to TrackingService.BuildTrackingStucture. Any
' exception is caught and its full text written through LogService under Description. It is not
' rethrown, so the caller sees the run end normally. SetupDataConnections has to run first; it
' registers all ten databases both as SubSonic defaults and for the SQL helper.
Imports GalmelioDal.DALIDENT
Imports GalmelioDal.SubSonicHelper.Provider
Imports MilaLia.Core
Imports MilaLia.Core.Shared
Imports GalmelioServices
Imports LogService = GalmelioServices.EnsinoBasico.LogService

Public Class RecalcularPlanificacao
    Implements ITaskGalmelio

    ReadOnly Property Application As AppItem Implements ITaskGalmelio.Application
        Get
            Return AppItem.SISTEMA
        End Get
    End Property

    ReadOnly Property Description As String Implements ITaskGalmelio.Description
        Get
            Return "Recalcular planificação"
        End Get
    End Property

    Public Sub Run() Implements ITaskGalmelio.Run
        Try

            ' The year is looked up by the value 1 in the Activo column, so the result depends on
            ' which row carries that flag.
            Dim ano As New AnoLectivo(AnoLectivo.Columns.Activo, 1)
            Dim p As New TrackingService
            p.BuildTrackingStucture(ano.Ano)

        Catch ex As Exception
            ' The log is named with Description rather than TaskName, which has different wording.
            Dim j As New LogService(Me.Description, "")
            j.SetLog(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Every BdItem key read below must be in the dictionary. Otherwise the indexer throws
    ''' KeyNotFoundException and the connections after it stay unset.
    ''' </summary>
    Public Sub SetupDataConnections(connections As Dictionary(Of BdItem, String)) Implements ITaskGalmelio.SetupDataConnections
        'Basico
        SubsonicProviderHelpers.Basico.SetDefaultConnectionString(connections(BdItem.BASICO))
        'Ident
        SubsonicProviderHelpers.Ident.SetDefaultConnectionString(connections(BdItem.IDENT))
        'Efa
        SubsonicProviderHelpers.Efa.SetDefaultConnectionString(connections(BdItem.EFA))
        'Formacao Modular
        SubsonicProviderHelpers.FModulares.SetDefaultConnectionString(connections(BdItem.FMODULARES))
        'Imagens
        SubsonicProviderHelpers.Imagens.SetDefaultConnectionString(connections(BdItem.IMAGENS))
        'Misi
        SubsonicProviderHelpers.Misi.SetDefaultConnectionString(connections(BdItem.MISI))
        'Pessoal
        SubsonicProviderHelpers.Pessoal.SetDefaultConnectionString(connections(BdItem.PESSOAL))
        'Profissional
        SubsonicProviderHelpers.Profissional.SetDefaultConnectionString(connections(BdItem.PROFISSIONAL))
        'Recorrente
        SubsonicProviderHelpers.Recorrente.SetDefaultConnectionString(connections(BdItem.RECORRENTE))
        'Sase
        SubsonicProviderHelpers.Sase.SetDefaultConnectionString(connections(BdItem.SASE))

        '--------------- Scripts utilizados
        'Basico
        SQL.SetConnectionString(BdItem.BASICO, connections(BdItem.BASICO))
        'Ident
        SQL.SetConnectionString(BdItem.IDENT, connections(BdItem.IDENT))
        'Efa
        SQL.SetConnectionString(BdItem.EFA, connections(BdItem.EFA))
        'Formacao Modular
        SQL.SetConnectionString(BdItem.FMODULARES, connections(BdItem.FMODULARES))
        'Imagens
        SQL.SetConnectionString(BdItem.IMAGENS, connections(BdItem.IMAGENS))

        'Misi
        SQL.SetConnectionString(BdItem.MISI, connections(BdItem.MISI))
        'Pessoal
        SQL.SetConnectionString(BdItem.PESSOAL, connections(BdItem.PESSOAL))
        'Profissional
        SQL.SetConnectionString(BdItem.PROFISSIONAL, connections(BdItem.PROFISSIONAL))
        'Recorrente
        SQL.SetConnectionString(BdItem.RECORRENTE, connections(BdItem.RECORRENTE))

        'Sase
        SQL.SetConnectionString(BdItem.SASE, connections(BdItem.SASE))
    End Sub

    ReadOnly Property TaskName As String Implements ITaskGalmelio.TaskName
        Get
            Return "Recalcular da planificação"
        End Get
    End Property
End Class

' Prepares the in-memory warehouse cache for the active school year of school record 1, then makes
' every concrete IResetable type found in the InovarServices assembly rebuild itself. Run reads
' the year, the Azores flag and the school NIF once. It initialises and resets the cache, then
' reflects over the assembly and calls Init followed by Reset on a fresh instance of each matching
' type. SetupDataConnections fills both the SubSonic providers and the SQL connection registry
' from one dictionary, and the remaining properties return fixed task metadata.
Imports MilaLia.Core
Imports MilaLia.Core.Extensions
Imports InovarDal.SubSonicHelper.Provider

Public Class RecalcularGraficos
    Implements MilaLia.Core.[Shared].ITaskInovar
    Public ReadOnly Property Application As [Shared].AppItem Implements [Shared].ITaskInovar.Application
        Get
            Return [Shared].AppItem.Inovar_Basico
        End Get
    End Property

    Public ReadOnly Property Description As String Implements [Shared].ITaskInovar.Description
        Get
            Return "Recalcular gráficos"
        End Get
    End Property

    Sub Run() Implements [Shared].ITaskInovar.Run

        Dim AlService As New InovarServices.EnsinoBasico.AnoLectivoService
        Dim EscolaService As New InovarServices.GLOBAL_.EscolaService
        ' All three lookups use record id 1, so the year, the Azores flag and the NIF passed to
        ' the cache and to every IResetable come from the same school.
        Dim AnoLectivo = AlService.GetAnoLectivoActivo(1)
        Dim isAcores = EscolaService.VerificaEscolaAcores(1)
        Dim Escola = EscolaService.Get_DadosEscola(1)
        ' The cache gets Init before Reset, the same order used below for each IResetable
        ' instance.
        InovarServices.DataWareHouseMemoryCache.Init(AnoLectivo, isAcores, Escola.Nif, False)
        InovarServices.DataWareHouseMemoryCache.Reset(isAcores, AnoLectivo)

        Dim servicesAssembly = Reflection.Assembly.Load("InovarServices")
        Dim tipos As IEnumerable(Of Type)

        ' When some types cannot load, GetTypes throws ReflectionTypeLoadException, and ex.Types
        ' still returns the array with Nothing in place of each type that failed; that is why the
        ' loop skips Nothing.
        Try
            tipos = servicesAssembly.GetTypes()
        Catch ex As System.Reflection.ReflectionTypeLoadException
            tipos = ex.Types
        End Try
        servicesAssembly.TryDispose()

        For Each tp In tipos
            If tp Is Nothing Then Continue For
            ' Interfaces and abstract classes both report IsAbstract, so IResetable itself is
            ' skipped and Activator.CreateInstance is reached only for concrete types, which need
            ' a public parameterless constructor.
            If tp.IsAbstract Then Continue For

            If tp.Implements(GetType(InovarServices.IResetable)) Then
                Dim Resetable As InovarServices.IResetable = TryCast(Activator.CreateInstance(tp), InovarServices.IResetable)
                Resetable.Init(AnoLectivo, isAcores, Escola.Nif)
                Resetable.Reset()
                Resetable.TryDispose()
                Resetable = Nothing
            End If
        Next
    End Sub

    ''' <summary>
    ''' Each BdItem read here must be a key in connections; a missing one throws
    ''' KeyNotFoundException and leaves the earlier providers already set. The Imagens provider
    ''' takes the FilesDB string.
    ''' </summary>
    Public Sub SetupDataConnections(connections As Dictionary(Of [Shared].BdItem, String)) Implements [Shared].ITaskInovar.SetupDataConnections
        SubsonicProviderHelpers.Basico.SetDefaultConnectionString(connections([Shared].BdItem.Basico))
        SubsonicProviderHelpers.Ident.SetDefaultConnectionString(connections([Shared].BdItem.Ident))
        SubsonicProviderHelpers.Efa.SetDefaultConnectionString(connections([Shared].BdItem.Efa))
        SubsonicProviderHelpers.FModulares.SetDefaultConnectionString(connections([Shared].BdItem.FModulares))
        SubsonicProviderHelpers.Imagens.SetDefaultConnectionString(connections([Shared].BdItem.FilesDB))
        SubsonicProviderHelpers.Misi.SetDefaultConnectionString(connections([Shared].BdItem.Misi))
        SubsonicProviderHelpers.Pessoal.SetDefaultConnectionString(connections([Shared].BdItem.Pessoal))
        SubsonicProviderHelpers.Profissional.SetDefaultConnectionString(connections([Shared].BdItem.Profissional))
        SubsonicProviderHelpers.Recorrente.SetDefaultConnectionString(connections([Shared].BdItem.Recorrente))
        SubsonicProviderHelpers.Sase.SetDefaultConnectionString(connections([Shared].BdItem.Sase))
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
            Return "Recalcular gráficos"
        End Get
    End Property
End Class

' Rebuilds the stored data warehouse for every school year that already has one saved in the files
' database. Run reads the school's NIF and Azores flag once. For each year it builds a fresh
' warehouse, serialises it to JSON, deletes the year's stored copy and saves the new JSON, resets
' professional statistics when that subsystem is present, and logs each step through one
' LogService. A failure in one year is logged with its full inner-exception chain and the loop
' moves to the next year; afterwards all in-memory warehouses are cleared.
Imports InovarServices
Imports MilaLia.Core
Imports SubSonic
Imports MilaLia.Core.SQL
Imports MilaLia.Core.[Shared]
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data
Imports InovarServices.Docente
Imports System.Text
Imports InovarServices.EnsinoBasico
Imports InovarDal
Imports InovarDal.SubSonicHelper.Provider
Imports ServiceStack.Text

Public Class RecarregaDataWareHouse
    Implements MilaLia.Core.[Shared].ITaskInovar

    Public ReadOnly Property Application As [Shared].AppItem Implements [Shared].ITaskInovar.Application
        Get
            Return [Shared].AppItem.Inovar_Basico
        End Get
    End Property

    Public ReadOnly Property Description As String Implements [Shared].ITaskInovar.Description
        Get
            Return "Recarregar DataWareHouse"
        End Get
    End Property

    Public ReadOnly Property TaskID As String
        Get
            Return "4B8ED4E5-6E74-4093-8B76-FA6954D31205"
        End Get
    End Property

    Public Sub Run() Implements [Shared].ITaskInovar.Run
        Dim escola = New DALIDENT.Escola(1)
        Dim isAcores As Boolean = (escola.Fk_Dre = 6)
        Dim nif = escola.Nif


        'Alterei para ir buscar a base de dados de arquivos de imagens
        Dim lstAnosLectivos = Q([Shared].BdItem.FilesDB, "SELECT CAST( SUBSTRING ( id ,15 , len(id) ) AS INT ) ano  " & _
               " FROM Ficheiros where id like '%DataWareHouse#%'",
         EmptyParam).Distinct("ano")


        Dim logser As InovarServices.EnsinoBasico.LogService = New LogService("TaskUpdater", "")

        ' Years come from file ids containing DataWareHouse#: the query casts everything from
        ' character 15 on, just past that 14-character prefix, so an id DataWareHouse#123 yields
        ' 123, and Distinct leaves one entry per year. A year with no saved file is never rebuilt
        ' here.
        For Each AnoLectivo In lstAnosLectivos
            ' The try is per year, so an exception is logged and the loop continues with the next
            ' year instead of ending the task.
            Try

                logser.SetLog("Recalculo ", "Inicio o recalculo", Nothing, "")

                Dim wh As New DataWareHouseLoader(AnoLectivo, isAcores, nif, Nothing)

                Dim Warehouse As DW.WareHouse = wh.GetWareHouse()

                ' The warehouse is built and serialised before anything is deleted, so if loading
                ' or ToJson throws, the year's stored copy is left untouched.
                Dim json As String = Warehouse.ToJson

                'Apagar pastas


                logser.SetLog("Recalculo ", "Inicia o apagar", Nothing, "")
                FilesDataWareHouse.Delete(AnoLectivo)
                logser.SetLog("Recalculo ", "Guarda DW", Nothing, "")
                ' Delete runs before SaveDB; if SaveDB throws, the year has no stored file, and
                ' because the year list is read from those files, later runs will not pick that
                ' year up again.
                FilesDataWareHouse.SaveDB(AnoLectivo, json)

                Dim isProfissional = SubSistema.TemProfissional(False)
                logser.SetLog("Recalculo ", "Calcula Profissional - " & isProfissional, Nothing, "")

                ' Professional statistics have their own try, so a failure there is logged without
                ' skipping the closing log entries or reaching the outer catch.
                Try
                    If isProfissional Then
                        InovarProfissionalDAL.EstatisticaProfissional.ResetAll(AnoLectivo)
                    End If
                Catch ex As Exception
                    logser.SetLog("Recalculo ", "Erro Profissional » " & ex.ToString, Nothing, "")
                End Try
                logser.SetLog("Recalculo ", "Terminou Profissional", Nothing, "")

                logser.SetLog("Recalculo ", "Termina tarefa", Nothing, "")
            Catch ex As Exception
                Dim ex2 As Exception = ex.InnerException
                ' Each exception in the InnerException chain adds its message and stack trace,
                ' separated by a blank line, into a single log entry.
                Dim sb As New StringBuilder()
                sb.AppendLine(ex.Message).AppendLine(ex.StackTrace)
                While ex2 IsNot Nothing
                    sb.AppendLine().AppendLine(ex2.Message).AppendLine(ex2.StackTrace)
                    ex2 = ex2.InnerException
                End While
                logser.SetLog("Recalculo ", sb.ToString, Nothing, "")
            End Try
        Next

        ' Runs once after the loop, even when no year was found, so cached warehouses are dropped
        ' after the stored ones change.
        DataWareHouseMemoryCache.ClearAllWareHouses()
    End Sub
    ''' <summary>
    ''' Every BdItem read below must be a key in connections; the log entry lists every key before
    ''' any of them is set.
    ''' </summary>
    Public Sub SetupDataConnections(connections As Dictionary(Of BdItem, String)) Implements ITaskInovar.SetupDataConnections

        Dim ser As New InovarServices.EnsinoBasico.LogService("TaskUpdater", "")
        Dim bui As New StringBuilder()

        For Each cone In connections
            bui.AppendLine(cone.Key.GetDescription)
        Next
        ser.SetLog("Recalculo ", bui.ToString, Nothing, "")
        SubsonicProviderHelpers.Basico.SetDefaultConnectionString(connections(BdItem.Basico))
        SubsonicProviderHelpers.Ident.SetDefaultConnectionString(connections(BdItem.Ident))
        SubsonicProviderHelpers.Efa.SetDefaultConnectionString(connections(BdItem.Efa))
        SubsonicProviderHelpers.FModulares.SetDefaultConnectionString(connections(BdItem.FModulares))
        ' The Imagens provider is pointed at the FilesDB string, the same database the year list
        ' is queried from.
        SubsonicProviderHelpers.Imagens.SetDefaultConnectionString(connections(BdItem.FilesDB))
        SubsonicProviderHelpers.Misi.SetDefaultConnectionString(connections(BdItem.Misi))
        SubsonicProviderHelpers.Pessoal.SetDefaultConnectionString(connections(BdItem.Pessoal))
        SubsonicProviderHelpers.Profissional.SetDefaultConnectionString(connections(BdItem.Profissional))
        SubsonicProviderHelpers.Recorrente.SetDefaultConnectionString(connections(BdItem.Recorrente))
        SubsonicProviderHelpers.Sase.SetDefaultConnectionString(connections(BdItem.Sase))
        SQL.SetConnectionString(BdItem.Basico, connections(BdItem.Basico))
        SQL.SetConnectionString(BdItem.Ident, connections(BdItem.Ident))
        SQL.SetConnectionString(BdItem.Efa, connections(BdItem.Efa))
        SQL.SetConnectionString(BdItem.FModulares, connections(BdItem.FModulares))
        SQL.SetConnectionString(BdItem.FilesDB, connections(BdItem.FilesDB))
        SQL.SetConnectionString(BdItem.Misi, connections(BdItem.Misi))
        SQL.SetConnectionString(BdItem.Pessoal, connections(BdItem.Pessoal))
        SQL.SetConnectionString(BdItem.Profissional, connections(BdItem.Profissional))
        SQL.SetConnectionString(BdItem.Recorrente, connections(BdItem.Recorrente))
        SQL.SetConnectionString(BdItem.Sase, connections(BdItem.Sase))
    End Sub

    Public ReadOnly Property TaskName As String Implements [Shared].ITaskInovar.TaskName
        Get
            Return "Recarregar DataWareHouse"
        End Get
    End Property


End Class

' Moves rows of D_Log older than NUMBER_DAYS_LOGS_TO_STAY days from the Basico database into the
' Log table of the FilesDB database, 50 rows at a time. Run loops: it reads the oldest dated log
' entry and stops once that entry is newer than the cut-off. Otherwise it runs one DELETE whose
' OUTPUT clause inserts the removed rows into the archive table. Description and TaskName embed
' the same day count.
Imports System.Data.SqlClient
Imports MilaLia.Core
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data
Imports MilaLia.Core.[Shared]
Imports InovarDal.SubSonicHelper.Provider

Public Class SendOldLogsToArchiveDataBase
    Implements MilaLia.Core.[Shared].ITaskInovar

    ''' <summary>
    ''' Used both for the cut-off and for the text of Description and TaskName, so changing it
    ''' changes both.
    ''' </summary>
    Private Const NUMBER_DAYS_LOGS_TO_STAY As Integer = 15

    Public ReadOnly Property Application As [Shared].AppItem Implements [Shared].ITaskInovar.Application
        Get
            Return [Shared].AppItem.Inovar_Basico
        End Get
    End Property

    Public ReadOnly Property Description As String Implements [Shared].ITaskInovar.Description
        Get
            Return "Mover logs da base de dados do alunos para a de arquivos (imagens) com mais de {0} dias".FormatWith(NUMBER_DAYS_LOGS_TO_STAY)
        End Get
    End Property

    ''' <summary>
    ''' Apaga blocos de 50 do log, inserindo na base de dados de arquivos, 
    ''' até chegar a um que tenha menos dias que o valor de NUMBER_DAYS_LOGS_TO_STAY.
    ''' </summary>
    Sub Run() Implements [Shared].ITaskInovar.Run

        Dim dataLogaMover As String
        While True
            ' Style 120 gives yyyy-mm-dd hh:mi:ss text, which CDate parses on the next line. Rows
            ' with a null CreatedOn are ignored here and by the DELETE, so they are never moved.
            dataLogaMover = SQL.Q([Shared].BdItem.Basico, "select top 1 convert(varchar, CreatedOn, 120) from D_Log where CreatedOn is not null order by CreatedOn", SQL.EmptyParam).FirstCell(Of String)(Now.To_yyyymmdd_ZeroPadded)
            ' Example: with a 15-day limit, an oldest entry 20 days old is older than the cut-off,
            ' so a batch is moved and the oldest entry is read again; an entry 10 days old ends
            ' the loop.
            If CDate(dataLogaMover) > Now.AddDays(-NUMBER_DAYS_LOGS_TO_STAY) Then Exit While
            ' DELETE with OUTPUT INTO removes and inserts in one statement, so the removal and
            ' insertion succeed or fail together. The nine output values, including getdate() and
            ' an empty string, must match the archive Log columns in order, and the three-part
            ' name needs both databases on the same server.
            SQL.X([Shared].BdItem.Basico,
    "DELETE TOP (50) " _
    & "FROM D_Log OUTPUT " _
        & "deleted.IP, " _
        & "deleted.Tipo, " _
        & "deleted.Descricao, " _
        & "deleted.Ficheiro, " _
        & "deleted.NomeFicheiro, " _
        & "deleted.CreatedOn, " _
        & "deleted.CreatedBy, " _
        & "getdate(), " _
        & "'' " _
        & "INTO {0}.dbo.Log".FormatWith(SQL.GetBdName([Shared].BdItem.FilesDB)) _
        & " WHERE CreatedOn <= @limite", 600, New List(Of SqlParameter) From {New SqlParameter("@limite", Now.AddDays(-NUMBER_DAYS_LOGS_TO_STAY))})
        End While
    End Sub

    Public ReadOnly Property TaskName As String Implements [Shared].ITaskInovar.TaskName
        Get
            Return "Mover logs com mais de {0} dias".FormatWith(NUMBER_DAYS_LOGS_TO_STAY)
        End Get
    End Property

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

End Class

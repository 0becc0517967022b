' Normalises the HoraInicio and HoraTermo time columns of seven tables, three in the IDENT
' database and four in BASICO, by rewriting each filled pair through UtilService.ListarHora. Run
' asks LogService whether the task may run and then calls PreencheTabela once per table, passing
' that table's key column and database. It records the run only after every table has been
' processed. PreencheTabela selects just the rows whose trimmed values are not five characters
' long and updates them one at a time by primary key. SetupDataConnections has to be called before
' Run so the SQL helper has connection strings for IDENT and BASICO.
Imports System.Data
Imports GalmelioDal.SubSonicHelper.Provider
Imports MilaLia.Core
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data
Imports MilaLia.Core.Shared
Imports DALIDENT = GalmelioDal.DALIDENT
Imports DALENSINOBASICO = GalmelioDal.DALENSINOBASICO
Imports UtilService = GalmelioServices.GLOBAL_.UtilService
Imports LogService = GalmelioServices.EnsinoBasico.LogService

Public Class Colocar5DigitosNosCamposHoraInicioHoraTermo
    Implements ITaskGalmelio

    ReadOnly Property Application As AppItem Implements ITaskGalmelio.Application
        Get
            Return AppItem.SISTEMA
        End Get
    End Property

    ReadOnly Property Description As String Implements ITaskGalmelio.Description
        Get
            Return "Colocar os campos 'HoraInicio' e 'HoraTermo' com 5 digitos caso esteja preenchido"
        End Get
    End Property

    ''' <summary>
    ''' Run passes this fixed key to both CanRunTask and SetLog, so the gate and the recorded run
    ''' refer to the same entry.
    ''' </summary>
    Public ReadOnly Property TaskID As String
        Get
            Return "CE4B80E9-19B0-402E-908C-B3A4D4D5BBF5"
        End Get
    End Property

    Public Sub Run() Implements ITaskGalmelio.Run
        Dim logService As New LogService(Me.TaskName, "")
        ' Returns before touching any table when CanRunTask reports False.
        If Not logService.CanRunTask(Me.TaskID, 30) Then Return

        ' The tables are processed in sequence. An exception in any call stops the remaining
        ' tables and skips SetLog, so a partly processed run is not recorded.
        PreencheTabela(DALIDENT.AnoLectivoGrelha.Columns.Pk_AnoLectivoGrelha, DALIDENT.Tables.AnoLectivoGrelha, BdItem.IDENT)
        PreencheTabela(DALIDENT.AnoLectivoTempoLectivo.Columns.Pk_AnoLectivoTempoLectivo, DALIDENT.Tables.AnoLectivoTempoLectivo, BdItem.IDENT)
        PreencheTabela(DALIDENT.Horario.Columns.Pk_Horario, DALIDENT.Tables.Horario, BdItem.IDENT)
        PreencheTabela(DALENSINOBASICO.MatriculaFaltum.Columns.Pk_MatriculaFalta, DALENSINOBASICO.Tables.MatriculaFaltum, BdItem.BASICO)
        PreencheTabela(DALENSINOBASICO.ProfessorSumario.Columns.Pk_ProfessorSumario, DALENSINOBASICO.Tables.ProfessorSumario, BdItem.BASICO)
        PreencheTabela(DALENSINOBASICO.SumariosNaoIntegrado.Columns.Pk_SumarioNaoIntegrado, DALENSINOBASICO.Tables.SumariosNaoIntegrado, BdItem.BASICO)
        PreencheTabela(DALENSINOBASICO.TempoLectivoTurma.Columns.Pk_TempoLectivoTurma, DALENSINOBASICO.Tables.TempoLectivoTurma, BdItem.BASICO)

        logService.SetLog(Me.TaskID)
    End Sub

    Private Sub PreencheTabela(columnID As String, ByVal table As String, ByVal bd As BdItem)
        Dim u As New UtilService
        Dim logService As New LogService(Me.TaskName, "")
        ' A row is selected when either trimmed column is not exactly 5 characters, e.g. '8:30'
        ' (4) or '08:30:00' (8). ISNULL turns NULL into '00:00', which has length 5, so a NULL
        ' column never selects a row on its own. The key column is aliased PK so the loop can read
        ' it without knowing its real name.
        Using dt = SQL.Q(bd, "SELECT " & String.Join(", ", {String.Concat(columnID, " PK"), "HoraInicio", "HoraTermo"}) & " FROM " & table & " WHERE LEN(LTRIM(RTRIM(ISNULL(HoraInicio, '00:00')))) <> 5 OR LEN(LTRIM(RTRIM(ISNULL(HoraTermo, '00:00')))) <> 5", SQL.EmptyParam)
            ' Logs the table name and the selected rows under a fixed message identifier before
            ' any update runs.
            logService.SetLog("962AD3AF-5389-4F19-8992-C9DAC8720961", table, dt)
            For Each row As DataRow In dt.Rows
                Dim hI As String = DataRows.Try(row, "HoraInicio")
                Dim hT As String = DataRows.Try(row, "HoraTermo")
                ' Rows where both values trim to empty, e.g. '' and ' ', are returned by the query
                ' because their length is not 5, but they are left unchanged here.
                If hI.Trim = "" AndAlso hT.Trim = "" Then
                    'there is no reason to update
                Else
                    ' Both columns are rewritten with ListarHora's output even when only one was
                    ' off. FormatWith places the values into the SQL text, and the row is matched
                    ' on the PK alias, read with a default of 0.
                    SQL.X(bd, "UPDATE {0} SET HoraInicio = '{1}', HoraTermo = '{2}' WHERE {3} = {4}".FormatWith(
                          {table, u.ListarHora(hI), u.ListarHora(hT), columnID, DataRows.Try(row, "PK", 0)}), SQL.EmptyParam)
                End If
            Next
        End Using
    End Sub

    ''' <summary>
    ''' Registers each connection string twice, once as the SubSonic default and once for the SQL
    ''' helper. The dictionary needs all ten BdItem keys; otherwise its indexer throws
    ''' KeyNotFoundException and the later databases stay unset.
    ''' </summary>
    Public Sub SetupDataConnections(connections As Dictionary(Of BdItem, String)) Implements ITaskGalmelio.SetupDataConnections
        '--------------- Bases de dados utilizadas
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

    ''' <summary>
    ''' Also used as the name of the LogService instances created in Run and PreencheTabela.
    ''' </summary>
    Public ReadOnly Property TaskName As String Implements ITaskGalmelio.TaskName
        Get
            Return "Colocar 5 digitos nos campos 'HoraInicio' e 'HoraTermo'"
        End Get
    End Property
End Class

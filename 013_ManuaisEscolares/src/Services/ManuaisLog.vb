' Records an audit entry in one of two log stores, chosen by the TipoPrograma given at
' construction. A constructor captures the context (log data, economic and school year, IP, user,
' optional table id) and serialises the log data to JSON at once. SaveLog then routes to the SASE
' or ALUNOS writer, and each maps those fields onto its own Log record and saves it with a user
' identifier. Both writers catch and discard any exception, so SaveLog returns normally whether or
' not the record was stored.
Imports ManuaisEscolares.Models
Imports MilaLia.Controls.Web
Imports MilaLia.Web
Imports GalmelioDal
Imports GalmelioDal.DALSASE
Imports System.Linq.Enumerable
Imports System.Web
Imports Gizmox.WebGUI.Forms
Imports Gizmox.WebGUI.Common
Imports GalmelioProfissionalDAL
Imports System.Math
Imports PrintProcess = System.Diagnostics.Process
Imports ServiceStack.Text

Namespace Services
#Region "Log"
    Public Enum TipoPrograma
        SASE
        ALUNOS
    End Enum

    Public Class ManuaisLog
        Private Ip As String
        Private User As String
        Private Prog As TipoPrograma
        Private MsgLog As DadosLog
        Private MsgLogJSON As String
        Private AnoEconomico As Integer
        Private AnoLetivo As String
        Private IdTabela As Integer

        Sub New(Programa As TipoPrograma, MsgLog As DadosLog, AnoEconomico As Integer, AnoLetivo As String, Ip As String, User As String)
            Prog = Programa
            Me.Ip = Ip
            Me.User = User
            Me.MsgLog = MsgLog
            ' The JSON is produced once here, so the ALUNOS writer stores the data as it stood at
            ' construction, while the SASE writer reads MsgLog's fields only when SaveLog runs.
            Me.MsgLogJSON = MsgLog.ToJson
            Me.AnoEconomico = AnoEconomico
            Me.AnoLetivo = AnoLetivo
            ' Without a table id, the SASE record's Fk_TabelaRegisto is saved as 0.
            Me.IdTabela = 0
        End Sub
        Sub New(Programa As TipoPrograma, IdTabela As Integer, MsgLog As DadosLog, AnoEconomico As Integer, AnoLetivo As String, Ip As String, User As String)
            Prog = Programa
            Me.Ip = Ip
            Me.User = User
            Me.MsgLog = MsgLog
            Me.MsgLogJSON = MsgLog.ToJson
            Me.AnoEconomico = AnoEconomico
            Me.AnoLetivo = AnoLetivo
            Me.IdTabela = IdTabela
        End Sub

        Private Sub SaveLogSASE(DescricaoLog As String)
            Try
                Dim log As DALSASE.Log

                Dim OBS As String = ""
                Dim IDUtilizador As String = String.Empty

                log = New DALSASE.Log(0)
                log.DescricaoLog = DescricaoLog
                log.Fk_TabelaRegisto = IdTabela 'Codigo do Manual
                log.ValorInicial = MsgLog.ValorInicial
                log.Alteracoes = MsgLog.Alteracoes
                log.AnoEconomcio = AnoEconomico
                log.AnoLetivo = AnoLetivo
                log.NomeFicheiro = MsgLog.NomeFicheiro
                log.Ficheiro = MsgLog.Ficheiro

                ' The SASE store receives address and user joined into one string, Ip then " » "
                ' then User, whereas the ALUNOS writer stores them separately.
                IDUtilizador = Ip + " » " + User

                log.Save(IDUtilizador)

            Catch ex As Exception

            End Try
        End Sub

        ''' <summary>
        ''' DescricaoLog has no declared type, so it arrives as Object and goes into Tipo, while
        ''' Descricao holds the JSON.
        ''' </summary>
        Private Sub SaveLogAlunos(DescricaoLog)
            Try
                Dim log As New DALENSINOBASICO.Log
                log.Ip = Ip
                log.Tipo = DescricaoLog
                log.Descricao = MsgLogJSON
                log.Ficheiro = MsgLog.Ficheiro
                log.NomeFicheiro = MsgLog.NomeFicheiro
                log.Save(User)
            Catch

            End Try
        End Sub

        Public Sub SaveLog(DescricaoLog As String)
            Select Case Prog
                Case TipoPrograma.SASE
                    SaveLogSASE(DescricaoLog)
                Case TipoPrograma.ALUNOS
                    SaveLogAlunos(DescricaoLog)
                ' Any other TipoPrograma value writes nothing.
                Case Else
                    'Nada
            End Select
        End Sub

    End Class

#End Region

    Partial Public Class ManuaisGeral

    End Class
End Namespace

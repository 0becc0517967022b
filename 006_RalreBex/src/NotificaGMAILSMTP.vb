' Emails the SMTP server value from d_configuracao once and records a d_log row under a fixed
' marker so later runs skip it; past a fixed cut-off date Run does nothing.
Imports System.Data.SqlClient
Imports MilaLia.Core.Shared
Imports MilaLia.Core
Imports MilaLia.Core.Extensions.Data

Public Class NotificaGMAILSMTP



    Public Sub Run()
        If Now > #8/31/2022# Then
            Exit Sub
        End If

        Dim tipoEmail As String = "4d981fa4-d32b-4210-be40-4d164ff56da2"

        Dim dtLogCheck = sql.Q(BdItem.Basico, "select * from d_log where tipo = '" & tipoEmail & "'", SQL.EmptyParam)

        If (dtLogCheck.Rows.Count > 0) Then
            Exit Sub
        End If

        Dim dtCheck = sql.Q(BdItem.Basico, "select smtp from d_configuracao", SQL.EmptyParam)

        If (dtCheck.Rows.Count = 0) Then
            Exit Sub
        End If

        Dim smtpPath As String = dtCheck.FirstCell(Of String)("")
        Email.Send("SMTP", "Servidor: " & smtpPath, Email.EMAILS.RalmeNix)
        ' The marker is logged only after the send, so if Email.Send throws, no marker is written
        ' and the next run tries again.
        sql.X(BdItem.Basico, "insert into d_log (tipo) values ('" & tipoEmail & "')", SQL.EmptyParam)
    End Sub
End Class

' Builds the data for a bar-chart page from chart settings cached in the session under the ID_Graf
' query-string value. It exposes title, colour, a CSS size and a JavaScript array literal as
' properties for the markup. When the key is missing, Page_Load returns and leaves them all empty.
Imports System.Web

Partial Public Class GraficoBarrasAnalogoEscolaSecundaria
    Inherits System.Web.UI.Page

    Public Property Titutlo As String
    Public Property Cor As String
    Public Property TheData As String
    Public Property style As String

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        Dim ID_Graf As String = Request.QueryString("ID_Graf")
        If Not SessionH.GrafSession.ContainsKey(ID_Graf) Then
            Exit Sub
        End If
        Dim Info As GraphCashe = SessionH.GrafSession(ID_Graf)
        Titutlo = Info.Titutlo
        Cor = Info.Cor

        ' Leaves room inside the chart box, e.g. 400x300 gives "width:380px; height:265px;".
        style = "width:" & (Info.GWidth - 20) & "px; height:" & (Info.GHeight - 35) & "px;"

        BuildMulti(Info)

    End Sub
    Private Sub BuildMulti(ByVal g As GraphCashe)
        Dim ListRows As New List(Of String)

        If g.DataSource.Count = 0 Then
            Exit Sub
        End If

        If g.DataSource.First.DicValues.Count = 0 Then
            Exit Sub
        End If

        ' The header row is the title and then the first series' keys. Each series writes values
        ' in its own dictionary order, so columns match only when all series share that key order.
        ListRows.Add("[" & "'" & HttpUtility.JavaScriptStringEncode(g.Titutlo) & "'" & "," & _
                     String.Join(",", g.DataSource.First.DicValues.Keys.Select(Function(x) "'" & HttpUtility.JavaScriptStringEncode(x) & "'")) & "]")

        For Each Linha In g.DataSource.OrderBy(Function(x) x.SerieName)
            Dim ListRowF As New List(Of String)
            For Each kv As KeyValuePair(Of String, Double) In Linha.DicValues
                ' Replacing the comma makes cultures with a decimal comma still emit valid
                ' JavaScript numbers, e.g. "12,5" becomes "12.5".
                ListRowF.Add(Math.Round(kv.Value, 2, MidpointRounding.AwayFromZero).ToString.Replace(",", "."))
            Next
            ListRows.Add("[" & "'" & HttpUtility.JavaScriptStringEncode(Linha.SerieName) & "'" & "," & _
                     String.Join(",", ListRowF) & "]")
        Next

        TheData = "[" & String.Join(",", ListRows) & "]"

    End Sub

End Class

' Reports curriculum matrices of official courses whose type-3 disciplines include a discipline
' other than one excluded id per course code. The results of three queries are merged with UNION,
' one row per matrix and discipline, and each row becomes one line of an HTML email. Nothing is
' sent when the query returns no rows.
Imports MilaLia.Core
Imports MilaLia.Core.[Shared]
Imports MilaLia.Core.Extensions.Data

Public Class NotificaDL55

    Public Sub Run()
        ' Each branch pairs course codes with the single discipline id it ignores: 635 and 636
        ' ignore 202, 637 ignores 208, and 638 ignores 214. UNION, unlike UNION ALL, also removes
        ' duplicate rows across the branches.
        Dim query = "select PK_MatrizCurricular, NomeExtenso, Codigo_Interno, Nome " &
            "from C_Curso join " &
            "C_MatrizCurricular on PK_Curso = FK_Curso join " &
            "C_CorrespondenciaTipoDisciplinasSecundario on PK_MatrizCurricular = Fk_MatrizCurricular join " &
            "C_Disciplina on FK_Disciplina = PK_Disciplina " &
            "where CursoOficial = 1 and Codigo_Interno in (635, 636) and Fk_TipoDisciplina = 3 and FK_Disciplina <> 202 " &
            "union " &
            "select PK_MatrizCurricular, NomeExtenso, Codigo_Interno, Nome " &
            "from C_Curso join " &
            "C_MatrizCurricular on PK_Curso = FK_Curso join " &
            "C_CorrespondenciaTipoDisciplinasSecundario on PK_MatrizCurricular = Fk_MatrizCurricular join " &
            "C_Disciplina on FK_Disciplina = PK_Disciplina " &
            "where CursoOficial = 1 and Codigo_Interno = 637 and Fk_TipoDisciplina = 3 and FK_Disciplina <> 208 " &
            "union " &
            "select PK_MatrizCurricular, NomeExtenso, Codigo_Interno, Nome " &
            "from C_Curso join " &
            "C_MatrizCurricular on PK_Curso = FK_Curso join " &
            "C_CorrespondenciaTipoDisciplinasSecundario on PK_MatrizCurricular = Fk_MatrizCurricular join " &
            "C_Disciplina on FK_Disciplina = PK_Disciplina  " &
            "where CursoOficial = 1 and Codigo_Interno = 638 and Fk_TipoDisciplina = 3 and FK_Disciplina <> 214 "

        Dim dt = SQL.Q(BdItem.Utils, query, SQL.EmptyParam)

        ' An empty result ends the run here, so no empty email is ever sent.
        If dt.Rows.Count = 0 Then
            Return
        End If

        Dim lista As New List(Of String)

        For Each row As DataRow In dt.Rows
            Dim pk = row.Try("PK_MatrizCurricular", 0)
            Dim nomeExt = row.Try("NomeExtenso")
            Dim codInterno = row.Try("Codigo_Interno", 0)
            Dim nomeCurso = row.Try("Nome")

            ' A row becomes a line such as "PK_MatrizCurricular: 41 | NomeExtenso: ... |
            ' Codigo_Interno: 636 | Curso: ...".
            lista.Add("PK_MatrizCurricular: " & pk & " | NomeExtenso: " & nomeExt & " | Codigo_Interno: " & codInterno & " | Curso: " & nomeCurso)
        Next

        ' The lines are joined with "<br />" so each matrix shows on its own line in the HTML
        ' body.
        Email.Send("DL55 info", String.Join("<br />", lista), Email.EMAILS.MisaRix)
    End Sub

End Class

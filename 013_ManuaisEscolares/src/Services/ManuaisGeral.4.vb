' Reads textbook data from two databases and turns the rows into Models.Manual and
' Models.ManuaisAlunos objects. The textbook queries join the textbook table to its
' per-school-year table and to the year-name table, then append hand-written WHERE and ORDER BY
' text that uses named parameters. The student-textbook methods read assignment rows from the
' DALSASE database and collect the distinct school-year textbook ids. They fetch those textbooks
' in one call to the GetManuaisEscolares overload that takes a list of ids, then pair each row
' with its textbook by matching ID_ManualEscolarAnoLetivo. The mapping methods pass their result
' tables through UnNullify before reading rows with row.Try fallbacks.
Imports System.Web
Imports InovarDal
Imports MilaLia.Core
Imports MilaLia.Core.Extensions.Data

Namespace Services
    Partial Public Class ManuaisGeral

#Region "Manuais"


        ''' <summary>
        ''' Returns the textbooks offered in one school year, filtered by their active flag and
        ''' optionally by school year level, sorted by title and then subject. Each textbook-year
        ''' link produces one Manual, so a textbook linked more than once to the same year appears
        ''' more than once.
        ''' </summary>
        Public Function GetManuaisEscolares(ByVal FKAno As Integer, ByVal Ativos As Boolean, ByVal AnoLetivo As Integer) As List(Of Models.Manual)
            Dim lista As New List(Of Models.Manual)
            Dim whereAno As String
            ' The active filter is always present, which is why the other conditions below can be
            ' appended with a leading " and ".
            Dim where = DALIDENT.ManualEscolarAnoLetivo.Columns.Ativo + "=@Ativos "
            Dim strSql As String
            whereAno = ""

            ' A FKAno of zero or less adds no level filter. For example, FKAno = 0 leaves whereAno
            ' empty, and only Ativo and AnoLectivo restrict the rows.
            If (FKAno > 0) Then
                whereAno = " and " + DALIDENT.ManualEscolarAnoLetivo.Columns.Fk_AnoEscolar + " = @FKAno "
            End If

            ' The builder produces only the SELECT, FROM and two INNER JOIN parts. Filters and
            ' ordering are concatenated as text afterwards, and values reach the query only as @
            ' parameters.
            strSql = DALIDENT.DB.Select(
                    DALIDENT.ManualEscolar.Columns.Pk_ManualEscolar,
                    DALIDENT.ManualEscolar.Columns.Titulo, DALIDENT.ManualEscolar.Columns.Editora,
                    DALIDENT.ManualEscolar.Columns.Isbn, DALIDENT.ManualEscolar.Columns.Autores,
                    DALIDENT.ManualEscolar.Columns.Codigo, DALIDENT.ManualEscolar.Columns.PrecoReferencia,
                    DALIDENT.ManualEscolar.Columns.Disciplina, DALIDENT.ManualEscolar.Columns.Fk_AnoEscolarRefer,
                                    DALIDENT.ManualEscolarAnoLetivo.Columns.Fk_EscolaAgrupamento,
                                    DALIDENT.ManualEscolarAnoLetivo.Columns.AnoLectivo,
                                     DALIDENT.ManualEscolarAnoLetivo.Columns.UnidadesIniciais,
                                     DALIDENT.ManualEscolar.Columns.EstaDisponivel,
                                      DALIDENT.ManualEscolarAnoLetivo.Columns.Profissional,
                                       DALIDENT.ManualEscolarAnoLetivo.Columns.Recorrente,
                                       DALIDENT.ManualEscolarAnoLetivo.Columns.Pk_ManualEscolarAnoLetivo,
                                      DALIDENT.NomeAnoEscolar.Columns.Designacao,
                                       DALIDENT.ManualEscolarAnoLetivo.Columns.Fk_AnoEscolar,
                                       DALIDENT.ManualEscolarAnoLetivo.Columns.Preco,
                                    DALIDENT.ManualEscolarAnoLetivo.Columns.Ativo).
                                    From(DALIDENT.ManualEscolar.Schema).
            InnerJoin(DALIDENT.ManualEscolarAnoLetivo.Fk_ManualEscolarColumn, DALIDENT.ManualEscolar.Pk_ManualEscolarColumn).
           InnerJoin(DALIDENT.NomeAnoEscolar.Pk_NomeAnoEscolarColumn, DALIDENT.ManualEscolarAnoLetivo.Fk_AnoEscolarColumn).BuildSqlStatement()
            ' The order matters: WHERE must come first, then the optional level condition, then
            ' the year condition, and ORDER BY must be last.
            strSql += "WHERE (" + where + ")"
            strSql += whereAno
            strSql += " and " + DALIDENT.ManualEscolarAnoLetivo.Columns.AnoLectivo + "=@AnoLetivo "
            strSql = strSql +
                     " ORDER BY " + DALIDENT.ManualEscolar.Columns.Titulo + " asc, " + DALIDENT.ManualEscolar.Columns.Disciplina + " asc"


            ' The parameter names must match the @ placeholders in the text. FKAno is passed even
            ' when whereAno is empty and the query does not reference it.
            Dim dtManuais As DataTable = SQL.Q(BdItem.Inovar, strSql, SQL.Parameter("Ativos", Ativos), SQL.Parameter("FKAno", FKAno), SQL.Parameter("AnoLetivo", AnoLetivo))
            ' The second argument of each row.Try below is the fallback value used for that column
            ' (0, empty string, 0D or False).
            dtManuais.UnNullify()

            Dim item As Models.Manual
            For Each row As DataRow In dtManuais.Rows
                ' The arguments are positional and must follow the Models.Manual constructor
                ' order: the ten textbook and link fields, then EstaDisponivel, the link key,
                ' Profissional, Recorrente, the level, the year price and Ativo. That makes 19 in
                ' all, matching the placeholder built further down.
                item = New Models.Manual(
                    row.Try(DALIDENT.ManualEscolar.Columns.Pk_ManualEscolar, 0), row.Try(Of String)(DALIDENT.ManualEscolar.Columns.Titulo, ""), row.Try(Of String)(DALIDENT.ManualEscolar.Columns.Editora, ""), row.Try(Of String)(DALIDENT.ManualEscolar.Columns.Isbn, ""), row.Try(Of String)(DALIDENT.ManualEscolar.Columns.Autores, ""), row.Try(Of String)(DALIDENT.ManualEscolar.Columns.Codigo, ""), row.Try(Of Double)(DALIDENT.ManualEscolar.Columns.PrecoReferencia, 0D), row.Try(Of String)(DALIDENT.ManualEscolar.Columns.Disciplina, ""), row.Try(DALIDENT.ManualEscolar.Columns.Fk_AnoEscolarRefer, 0), row.Try(DALIDENT.ManualEscolarAnoLetivo.Columns.Fk_EscolaAgrupamento, 0), row.Try(DALIDENT.ManualEscolarAnoLetivo.Columns.AnoLectivo, 0), row.Try(DALIDENT.ManualEscolarAnoLetivo.Columns.UnidadesIniciais, 0),
                    row.Try(Of Boolean)(DALIDENT.ManualEscolar.Columns.EstaDisponivel, False), row.Try(DALIDENT.ManualEscolarAnoLetivo.Columns.Pk_ManualEscolarAnoLetivo, 0), row.Try(Of Boolean)(DALIDENT.ManualEscolarAnoLetivo.Columns.Profissional, False), row.Try(Of Boolean)(DALIDENT.ManualEscolarAnoLetivo.Columns.Recorrente, False), row.Try(DALIDENT.ManualEscolarAnoLetivo.Columns.Fk_AnoEscolar, 0), row.Try(Of Double)(DALIDENT.ManualEscolarAnoLetivo.Columns.Preco, 0D), row.Try(Of Boolean)(DALIDENT.ManualEscolarAnoLetivo.Columns.Ativo, False))

                ' The level name comes from the NomeAnoEscolar join. It is set after construction
                ' and has no fallback value.
                item.DescAno = row.Try(DALIDENT.NomeAnoEscolar.Columns.Designacao)
                lista.Add(item)
            Next
            Return lista

        End Function
        ''' <summary>
        ''' Same query and mapping as the overload above, but without the active filter. Active and
        ''' inactive links for the year are both returned.
        ''' </summary>
        Public Function GetManuaisEscolares(ByVal FKAno As Integer, ByVal AnoLetivo As Integer) As List(Of Models.Manual)
            Dim lista As New List(Of Models.Manual)
            Dim where As String
            Dim strSql As String
            ' "1=1" gives a WHERE clause that is always true, so the year condition appended below
            ' can always begin with " and ".
            where = " where 1=1 "

            If (FKAno > 0) Then
                ' With a level given, the whole clause is replaced rather than extended, and the
                ' level condition takes the place of "1=1".
                where = " where " + DALIDENT.ManualEscolarAnoLetivo.Columns.Fk_AnoEscolar + " = @FKAno "
            End If

            strSql = DALIDENT.DB.Select(
                    DALIDENT.ManualEscolar.Columns.Pk_ManualEscolar,
                    DALIDENT.ManualEscolar.Columns.Titulo, DALIDENT.ManualEscolar.Columns.Editora,
                    DALIDENT.ManualEscolar.Columns.Isbn, DALIDENT.ManualEscolar.Columns.Autores,
                    DALIDENT.ManualEscolar.Columns.Codigo, DALIDENT.ManualEscolar.Columns.PrecoReferencia,
                    DALIDENT.ManualEscolar.Columns.Disciplina, DALIDENT.ManualEscolar.Columns.Fk_AnoEscolarRefer,
                                   DALIDENT.ManualEscolarAnoLetivo.Columns.Fk_EscolaAgrupamento,
                                   DALIDENT.ManualEscolarAnoLetivo.Columns.AnoLectivo,
                                    DALIDENT.ManualEscolarAnoLetivo.Columns.UnidadesIniciais,
                                     DALIDENT.ManualEscolar.Columns.EstaDisponivel,
                                      DALIDENT.ManualEscolarAnoLetivo.Columns.Profissional,
                                       DALIDENT.ManualEscolarAnoLetivo.Columns.Recorrente,
                                       DALIDENT.ManualEscolarAnoLetivo.Columns.Pk_ManualEscolarAnoLetivo,
                                      DALIDENT.NomeAnoEscolar.Columns.Designacao,
                                       DALIDENT.ManualEscolarAnoLetivo.Columns.Fk_AnoEscolar,
                                       DALIDENT.ManualEscolarAnoLetivo.Columns.Preco,
                                    DALIDENT.ManualEscolarAnoLetivo.Columns.Ativo).
                                    From(DALIDENT.ManualEscolar.Schema).
           InnerJoin(DALIDENT.ManualEscolarAnoLetivo.Fk_ManualEscolarColumn, DALIDENT.ManualEscolar.Pk_ManualEscolarColumn).
          InnerJoin(DALIDENT.NomeAnoEscolar.Pk_NomeAnoEscolarColumn, DALIDENT.ManualEscolarAnoLetivo.Fk_AnoEscolarColumn).BuildSqlStatement()
            ' where already includes the WHERE keyword and its leading space, unlike the first
            ' overload, which adds them itself.
            strSql += where

            strSql += " and " + DALIDENT.ManualEscolarAnoLetivo.Columns.AnoLectivo + "=@AnoLetivo "
            strSql = strSql +
                 " ORDER BY " + DALIDENT.ManualEscolar.Columns.Titulo + " asc, " + DALIDENT.ManualEscolar.Columns.Disciplina + " asc"

            ' Only FKAno and AnoLetivo are bound here, because this query text has no @Ativos
            ' placeholder.
            Dim dtManuais As DataTable = SQL.Q(BdItem.Inovar, strSql, SQL.Parameter("FKAno", FKAno), SQL.Parameter("AnoLetivo", AnoLetivo))
            dtManuais.UnNullify()

            Dim item As Models.Manual
            For Each row As DataRow In dtManuais.Rows
                item = New Models.Manual(
                    row.Try(DALIDENT.ManualEscolar.Columns.Pk_ManualEscolar, 0), row.Try(Of String)(DALIDENT.ManualEscolar.Columns.Titulo, ""), row.Try(Of String)(DALIDENT.ManualEscolar.Columns.Editora, ""), row.Try(Of String)(DALIDENT.ManualEscolar.Columns.Isbn, ""), row.Try(Of String)(DALIDENT.ManualEscolar.Columns.Autores, ""), row.Try(Of String)(DALIDENT.ManualEscolar.Columns.Codigo, ""), row.Try(Of Double)(DALIDENT.ManualEscolar.Columns.PrecoReferencia, 0D), row.Try(Of String)(DALIDENT.ManualEscolar.Columns.Disciplina, ""), row.Try(DALIDENT.ManualEscolar.Columns.Fk_AnoEscolarRefer, 0), row.Try(DALIDENT.ManualEscolarAnoLetivo.Columns.Fk_EscolaAgrupamento, 0), row.Try(DALIDENT.ManualEscolarAnoLetivo.Columns.AnoLectivo, 0), row.Try(DALIDENT.ManualEscolarAnoLetivo.Columns.UnidadesIniciais, 0),
                    row.Try(Of Boolean)(DALIDENT.ManualEscolar.Columns.EstaDisponivel, False), row.Try(DALIDENT.ManualEscolarAnoLetivo.Columns.Pk_ManualEscolarAnoLetivo, 0), row.Try(Of Boolean)(DALIDENT.ManualEscolarAnoLetivo.Columns.Profissional, False), row.Try(Of Boolean)(DALIDENT.ManualEscolarAnoLetivo.Columns.Recorrente, False), row.Try(DALIDENT.ManualEscolarAnoLetivo.Columns.Fk_AnoEscolar, 0), row.Try(Of Double)(DALIDENT.ManualEscolarAnoLetivo.Columns.Preco, 0D), row.Try(Of Boolean)(DALIDENT.ManualEscolarAnoLetivo.Columns.Ativo, False))
                item.DescAno = row.Try(DALIDENT.NomeAnoEscolar.Columns.Designacao)
                lista.Add(item)
            Next

            Return lista

        End Function

#End Region


        ''' <summary>
        ''' Lists every textbook assignment recorded for one application. Each assignment is paired
        ''' with its textbook data, or with an empty placeholder textbook when no textbook matches
        ''' the link id.
        ''' </summary>
        Public Function GetManuaisAlunoPelaCandidatura(ByVal idcandidatura As Integer) As List(Of Models.ManuaisAlunos)
            Dim lista As New List(Of Models.ManuaisAlunos)
            ' Tables(0) is the single result set of this one SELECT filtered by Fk_Candidatura.
            Dim dtManuaisAluno As DataTable = DALSASE.DB.Select(DALSASE.ManualEscolarAluno.Columns.Pk_ManualEscolarAluno, DALSASE.ManualEscolarAluno.Columns.Fk_ManualEscolarAnoLetivo, DALSASE.ManualEscolarAluno.Columns.Data, DALSASE.ManualEscolarAluno.Columns.Turma, DALSASE.ManualEscolarAluno.Columns.Fk_Estado, DALSASE.ManualEscolarAluno.Columns.Valor, DALSASE.ManualEscolarAluno.Columns.Subsidio, DALSASE.ManualEscolarAluno.Columns.Devolucao, DALSASE.ManualEscolarAluno.Columns.NRegisto, DALSASE.ManualEscolarAluno.Columns.Bolsa).From(DALSASE.ManualEscolarAluno.Schema).Where(DALSASE.ManualEscolarAluno.Columns.Fk_Candidatura).IsEqualTo(idcandidatura).ExecuteDataSet().Tables(0)
            dtManuaisAluno.UnNullify()
            ' With no assignment rows the textbook lookup is skipped, and an empty list is
            ' returned.
            If dtManuaisAluno.Rows.Count > 0 Then
                ' Distinct requests each link id only once. For example, rows with link ids 5, 5
                ' and 8 give [5, 8].
                Dim listasids As List(Of Integer) = (From row As DataRow In dtManuaisAluno.Select() Select row.Try(Of Integer)(DALSASE.ManualEscolarAluno.Columns.Fk_ManualEscolarAnoLetivo)).Distinct().ToList()
                ' One batched lookup for all ids replaces a separate query for each assignment
                ' row.
                Dim lsmanuais As List(Of Models.Manual) = GetManuaisEscolares(listasids)
                For Each row As DataRow In dtManuaisAluno.Rows
                    Dim idmanualanoletivo = row.Try(DALSASE.ManualEscolarAluno.Columns.Fk_ManualEscolarAnoLetivo, 0)
                    ' Find returns the first textbook whose link id matches, or Nothing when none
                    ' matches.
                    Dim manual As Models.Manual = lsmanuais.Find(Function(x) x.ID_ManualEscolarAnoLetivo = idmanualanoletivo)
                    If manual Is Nothing Then
                        ' The placeholder keeps the result free of Nothing. It has zeros and empty
                        ' strings, with EstaDisponivel and Ativo set to True.
                        manual = New Models.Manual(0, "", "", "", "", "", 0D, "", 0, 0, 0, 0D, True, 0, False, False, 0, 0D, True)
                    End If
                    ' The application id comes from the parameter, not the row, and the link id
                    ' comes from the matched textbook. Missing Data and Devolucao values fall back
                    ' to 1 January 1900.
                    lista.Add(New Models.ManuaisAlunos(row.Try(DALSASE.ManualEscolarAluno.Columns.Pk_ManualEscolarAluno, 0), row.Try(Of Integer)(DALSASE.ManualEscolarAluno.Columns.NRegisto, 0), row.Try(Of DateTime)(DALSASE.ManualEscolarAluno.Columns.Data, New DateTime(1900, 1, 1)), manual, row.Try(Of String)(DALSASE.ManualEscolarAluno.Columns.Turma, ""), row.Try(Of Integer)(DALSASE.ManualEscolarAluno.Columns.Fk_Estado, 0), row.Try(Of Double)(DALSASE.ManualEscolarAluno.Columns.Valor, 0D), row.Try(Of Boolean)(DALSASE.ManualEscolarAluno.Columns.Subsidio, False), row.Try(Of DateTime)(DALSASE.ManualEscolarAluno.Columns.Devolucao, New DateTime(1900, 1, 1)), idcandidatura, manual.ID_ManualEscolarAnoLetivo, row.Try(Of Boolean)(DALSASE.ManualEscolarAluno.Columns.Bolsa, False)))
                Next
            End If
            Return lista
        End Function

        ''' <summary>
        ''' Returns the ids of the applications for a school year that have at least one textbook
        ''' assignment.
        ''' </summary>
        Public Function GetCandidaturasAseComManuais(ByVal AnoLetivo As Integer) As List(Of Integer)
            Dim lsids As New List(Of Integer)
            ' "DISTINCT " is put in front of the column expression so that the database returns
            ' each application once. The join restricts rows to applications whose AnoLectivo
            ' equals AnoLetivo.
            Dim dtcandids As DataTable = DALSASE.DB.Select("DISTINCT " & DALSASE.ManualEscolarAluno.Columns.Fk_Candidatura).From(DALSASE.ManualEscolarAluno.Schema).InnerJoin(DALSASE.Candidatura.Pk_CandidaturaColumn, DALSASE.ManualEscolarAluno.Fk_CandidaturaColumn).Where(DALSASE.Candidatura.Columns.AnoLectivo).IsEqualTo(AnoLetivo).ExecuteDataSet().Tables(0)
            ' DataTables.Distinct is given the column by the literal name "Fk_Candidatura", so
            ' that name must match the column returned by the query. The result is cast to
            ' IEnumerable(Of Integer) before ToList.
            lsids = CType(DataTables.Distinct(dtcandids, "Fk_Candidatura"), IEnumerable(Of Integer)).ToList()
            Return lsids
        End Function

        ''' <summary>
        ''' Lists the textbook assignments of every application in a school year, with each paired
        ''' to its textbook the same way as in GetManuaisAlunoPelaCandidatura, plus class, level and
        ''' student ids taken from the application.
        ''' </summary>
        Public Function GetManuaisAlunos(ByVal AnoLetivo As Integer) As List(Of Models.ManuaisAlunos)
            Dim lista As New List(Of Models.ManuaisAlunos)
            ' The Candidatura join both filters rows by school year and supplies Fk_Turma, Fk_Ano
            ' and Fk_Aluno for each assignment.
            Dim dtManuaisAluno As DataTable = DALSASE.DB.Select(DALSASE.ManualEscolarAluno.Columns.Pk_ManualEscolarAluno, DALSASE.ManualEscolarAluno.Columns.Fk_ManualEscolarAnoLetivo, DALSASE.ManualEscolarAluno.Columns.Data, DALSASE.ManualEscolarAluno.Columns.Turma, DALSASE.ManualEscolarAluno.Columns.Fk_Estado, DALSASE.ManualEscolarAluno.Columns.Valor, DALSASE.ManualEscolarAluno.Columns.Subsidio, DALSASE.ManualEscolarAluno.Columns.Devolucao, DALSASE.ManualEscolarAluno.Columns.NRegisto, DALSASE.Candidatura.Columns.Fk_Turma, DALSASE.Candidatura.Columns.Fk_Ano, DALSASE.Candidatura.Columns.Fk_Aluno, DALSASE.ManualEscolarAluno.Columns.Fk_Candidatura, DALSASE.ManualEscolarAluno.Columns.Bolsa).From(DALSASE.ManualEscolarAluno.Schema).InnerJoin(DALSASE.Candidatura.Pk_CandidaturaColumn, DALSASE.ManualEscolarAluno.Fk_CandidaturaColumn).Where(DALSASE.Candidatura.Columns.AnoLectivo).IsEqualTo(AnoLetivo).ExecuteDataSet().Tables(0)
            dtManuaisAluno.UnNullify()
            If dtManuaisAluno.Rows.Count > 0 Then
                Dim listasids As List(Of Integer) = (From row As DataRow In dtManuaisAluno.Select() Select row.Try(Of Integer)(DALSASE.ManualEscolarAluno.Columns.Fk_ManualEscolarAnoLetivo)).Distinct().ToList()
                Dim lsmanuais As List(Of Models.Manual) = GetManuaisEscolares(listasids)
                For Each row As DataRow In dtManuaisAluno.Rows
                    Dim idmanualanoletivo = row.Try(DALSASE.ManualEscolarAluno.Columns.Fk_ManualEscolarAnoLetivo, 0)
                    Dim manual As Models.Manual = lsmanuais.Find(Function(x) x.ID_ManualEscolarAnoLetivo = idmanualanoletivo)
                    If manual Is Nothing Then
                        manual = New Models.Manual(0, "", "", "", "", "", 0D, "", 0, 0, 0, 0D, True, 0, False, False, 0, 0D, True)
                    End If
                    ' Unlike the single-application method, the application id is read from each
                    ' row, because this result spans many applications.
                    Dim item As New Models.ManuaisAlunos(row.Try(DALSASE.ManualEscolarAluno.Columns.Pk_ManualEscolarAluno, 0), row.Try(Of Integer)(DALSASE.ManualEscolarAluno.Columns.NRegisto, 0), row.Try(Of DateTime)(DALSASE.ManualEscolarAluno.Columns.Data, New DateTime(1900, 1, 1)), manual, row.Try(Of String)(DALSASE.ManualEscolarAluno.Columns.Turma, ""), row.Try(Of Integer)(DALSASE.ManualEscolarAluno.Columns.Fk_Estado, 0), row.Try(Of Double)(DALSASE.ManualEscolarAluno.Columns.Valor, 0D), row.Try(Of Boolean)(DALSASE.ManualEscolarAluno.Columns.Subsidio, False), row.Try(Of DateTime)(DALSASE.ManualEscolarAluno.Columns.Devolucao, New DateTime(1900, 1, 1)), row.Try(Of Integer)(DALSASE.ManualEscolarAluno.Columns.Fk_Candidatura, 0), manual.ID_ManualEscolarAnoLetivo, row.Try(Of Boolean)(DALSASE.ManualEscolarAluno.Columns.Bolsa, False))
                    ' These application fields are not constructor arguments, so they are set
                    ' after construction, with 0 as the fallback value.
                    item.FK_Turma = row.Try(DALSASE.Candidatura.Columns.Fk_Turma, 0)
                    item.FK_Ano = row.Try(DALSASE.Candidatura.Columns.Fk_Ano, 0)
                    item.FK_Aluno = row.Try(DALSASE.Candidatura.Columns.Fk_Aluno, 0)
                    lista.Add(item)
                Next
            End If
            Return lista
        End Function
    End Class
End Namespace

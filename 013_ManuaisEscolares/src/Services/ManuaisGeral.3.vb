' Lists the students linked to school manuals, records and removes stock entry/exit movements for
' a manual's academic-year record, and lists manuals by academic year or by school year and school
' group. Most queries are built as SQL text with the SubSonic select builder, given raw WHERE and
' ORDER BY text afterwards, and run through SQL.Q against BdItem.BDAlunos or BdItem.BDIdentidade.
' For the two Dev...ComEsteManual methods, ProcuraManuaisIguais first widens one academic-year id
' into the ids of the manuals it returns, and the student lookup then runs over that whole set.
' Movement records are written and read through the RegistoManualEntradaSaida entity, keyed by the
' academic-year record id, the date and the movement type.
Imports InovarDal
Imports InovarDal.DALIDENT
Imports InovarDal.DALSASE
Imports MilaLia.Core
Imports MilaLia.Core.[Shared]
Imports MilaLia.Core.Extensions.Data
Imports ManuaisEscolares.Models
Imports SubSonic
Imports System.Data.SqlClient

Namespace Services
    Partial Public Class ManuaisGeral
        ''' <summary>
        ''' Maps a set of manual academic-year ids to student data, keyed as
        ''' GetDicDadosAlunosPorCandidaturas returns it. It does this by first collecting the
        ''' distinct Fk_Aluno values of the candidatures joined to matching ManualEscolarAluno rows.
        ''' Only the Fk_Aluno column of the selected four is read here.
        ''' </summary>
        Public Function GetDadosAlunosComEstesManuais(LidsManualEscolarAnoLetivo As List(Of Int32)) As Dictionary(Of Int32, DadosAluno)
            Dim dic As New Dictionary(Of Int32, DadosAluno)
            Dim strSql As String

            ' BuildSqlStatement only produces the SELECT/FROM/INNER JOIN text without running it,
            ' so the WHERE clause can be appended as plain text below.
            strSql = DALSASE.DB.Select(Candidatura.Columns.Fk_Aluno, Candidatura.Columns.Fk_Turma, Candidatura.Columns.MatriculaInovarAlunos, Candidatura.Columns.MatriculaInovarProfissional) _
               .From(ManualEscolarAluno.Schema) _
               .InnerJoin(Candidatura.Pk_CandidaturaColumn, ManualEscolarAluno.Fk_CandidaturaColumn) _
               .BuildSqlStatement()


            ' An empty id list returns an empty dictionary without touching the database.
            If LidsManualEscolarAnoLetivo.Count = 0 Then
                Return dic
            End If

            ' The ids are written straight into the SQL text as an IN list by Utils.BuildIN, so no
            ' parameters are needed for them.
            strSql &= " Where " & ManualEscolarAluno.Columns.Fk_ManualEscolarAnoLetivo & " in " & Utils.BuildIN(LidsManualEscolarAnoLetivo)

            ' Runs on the students database with no parameters, since every filter value is
            ' already inline.
            Dim dt As DataTable = SQL.Q(BdItem.BDAlunos, strSql, SQL.EmptyParam)

            Dim idcan As Int32
            Dim lids As New List(Of Int32)
            If dt.Rows.Count > 0 Then
                For Each r As DataRow In dt.Rows
                    ' A missing Fk_Aluno becomes 0 and is kept like any other value. A student
                    ' holding several matching manuals yields several rows, which the Contains
                    ' check collapses: rows with 5, 5, 8 give lids = [5, 8].
                    idcan = DataRows.Try(r, Candidatura.Columns.Fk_Aluno, 0)
                    If Not lids.Contains(idcan) Then
                        lids.Add(idcan)
                    End If
                Next
            End If

            ' Student data is gathered per distinct Fk_Aluno value, so each student appears once
            ' however many of the manuals they hold.
            Return GetDicDadosAlunosPorCandidaturas(lids)
        End Function


        ''' <summary>
        ''' Returns the students holding the given manual or any manual ProcuraManuaisIguais returns
        ''' for it. The academic-year ids are de-duplicated before GetAlunosComEstesManuais is
        ''' called.
        ''' </summary>
        Public Function DevAlunosComEsteManual(IdManualEscolarAnoLetivo As Integer) As Dictionary(Of Int32, String)

            Dim listaManuais As List(Of Manual) = ProcuraManuaisIguais(IdManualEscolarAnoLetivo)
            Dim lids As List(Of Int32) = (From c As Manual In listaManuais Select IdMEAL = c.ID_ManualEscolarAnoLetivo).Distinct.ToList
            Dim lalunos As Dictionary(Of Int32, String) = GetAlunosComEstesManuais(lids)
            Return lalunos
        End Function

        ''' <summary>
        ''' Same widening as DevAlunosComEsteManual, but returns full DadosAluno records. If
        ''' ProcuraManuaisIguais returns nothing, lids is empty and the result is an empty
        ''' dictionary, with no query run.
        ''' </summary>
        Public Function DevDadosAlunosComEsteManual(IdManualEscolarAnoLetivo As Integer) As Dictionary(Of Int32, DadosAluno)

            Dim listaManuais As List(Of Manual) = ProcuraManuaisIguais(IdManualEscolarAnoLetivo)
            Dim lids As List(Of Int32) = (From c As Manual In listaManuais Select IdMEAL = c.ID_ManualEscolarAnoLetivo).Distinct.ToList
            Dim lalunos As Dictionary(Of Int32, DadosAluno) = GetDadosAlunosComEstesManuais(lids)
            Return lalunos
        End Function


        ''' <summary>
        ''' Turns the six special codes into 14, 15 or 16 and returns every other value unchanged.
        ''' For example, 99915 gives 15, 99016 gives 16 and 10 gives 10.
        ''' </summary>
        Function DevIdAnoPeloCodigo(CodigoId As Integer) As Integer

            Select Case CodigoId
                Case 99014, 99914
                    Return 14
                Case 99015, 99915
                    Return 15
                Case 99016, 99916
                    Return 16
                Case Else
                    Return CodigoId
            End Select


        End Function


        ''' <summary>
        ''' True when at least one movement row matches all three of the manual academic-year id,
        ''' the date and the movement type. Data is compared as passed in, while
        ''' GravaRegistoEntradaSaidaManual stores only the date part, so callers matching saved
        ''' records should pass a date without a time of day.
        ''' </summary>
        Public Function ExisteRegistoManualDataN(Data As Date, tipoMov As String, ID_ManualEscolarAnoLetivo As Integer) As Boolean

            Dim dtRegistos As DataTable = DALSASE.DB.Select(RegistoManualEntradaSaida.Columns.Fk_ManualEscolarAnoLetivo).
                From(RegistoManualEntradaSaida.Schema).
                Where(RegistoManualEntradaSaida.Columns.Fk_ManualEscolarAnoLetivo).IsEqualTo(ID_ManualEscolarAnoLetivo).
                And(RegistoManualEntradaSaida.Columns.DataMovimento).IsEqualTo(Data).
                And(RegistoManualEntradaSaida.Columns.TipoMovimento).IsEqualTo(tipoMov).
                ExecuteDataSet().Tables(0)


            Return dtRegistos.Rows.Count > 0

        End Function

        ''' <summary>
        ''' Creates and saves one movement row and returns the saved entity. Any exception,
        ''' including a failed Save, is swallowed and Nothing is returned, so callers must check for
        ''' Nothing instead of catching errors.
        ''' </summary>
        Public Function GravaRegistoEntradaSaidaManual(Data As Date, tipo As String, qt As Double, ID_ManualEscolarAnoLetivo As Integer) As RegistoManualEntradaSaida
            Try

                Dim r As New RegistoManualEntradaSaida
                r.Fk_ManualEscolarAnoLetivo = ID_ManualEscolarAnoLetivo
                r.TipoMovimento = tipo
                r.Quantidade = qt
                ' The time of day is dropped, so every movement is stored at midnight of its day.
                r.DataMovimento = Data.Date
                r.Save()

                Return r

            Catch ex As Exception
                Return Nothing
            End Try

        End Function

        ''' <summary>
        ''' Deletes a movement row by primary key. True means only that no exception was thrown; it
        ''' does not prove a row with that key existed.
        ''' </summary>
        Public Function RemoveRegEntradaSaidasMan(PK_RegistoManual As Integer) As Boolean


            Try
                RegistoManualEntradaSaida.Delete(PK_RegistoManual)
                Return True

            Catch ex As Exception
                Return False
            End Try


        End Function

        ''' <summary>
        ''' Lists every manual/academic-year pairing for one academic year, ordered by title and
        ''' then subject. Each joined row becomes its own Manual, so a manual with several
        ''' academic-year records in that year, for instance for different school groups, appears
        ''' once per record.
        ''' </summary>
        Public Function GetManuaisAnoLetivo(AnoLetivo As Integer) As List(Of Manual)
            Dim ls As New List(Of Manual)


            ' Built with the DALIDENT provider, and the text is executed below against the
            ' identity database.
            Dim strSql As String = DALIDENT.DB.Select(ManualEscolar.Columns.Pk_ManualEscolar,
                                         ManualEscolar.Columns.Titulo,
                                         ManualEscolar.Columns.Editora,
                                         ManualEscolar.Columns.Isbn,
                                         ManualEscolar.Columns.Autores,
                                         ManualEscolar.Columns.Codigo,
                                         ManualEscolar.Columns.PrecoReferencia,
                                         ManualEscolar.Columns.Disciplina,
                                         ManualEscolar.Columns.Fk_AnoEscolarRefer,
                                         ManualEscolarAnoLetivo.Columns.Fk_EscolaAgrupamento,
                                         ManualEscolarAnoLetivo.Columns.AnoLectivo,
                                         ManualEscolarAnoLetivo.Columns.UnidadesIniciais,
                                         ManualEscolar.Columns.EstaDisponivel,
                                         ManualEscolarAnoLetivo.Columns.Profissional,
                                         ManualEscolarAnoLetivo.Columns.Recorrente,
                                         ManualEscolarAnoLetivo.Columns.Pk_ManualEscolarAnoLetivo,
                                         ManualEscolarAnoLetivo.Columns.Fk_AnoEscolar,
                                         ManualEscolarAnoLetivo.Columns.Preco,
                                         ManualEscolarAnoLetivo.Columns.Ativo) _
                .From(ManualEscolar.Schema) _
                .InnerJoin(ManualEscolarAnoLetivo.Fk_ManualEscolarColumn, ManualEscolar.Pk_ManualEscolarColumn) _
                .BuildSqlStatement()

            ' The year is bound through the @AnoLetivo parameter given to SQL.Q below, not written
            ' inline.
            strSql += " WHERE " & ManualEscolarAnoLetivo.Columns.AnoLectivo & " = @AnoLetivo "
            strSql &= " ORDER BY " & ManualEscolar.Columns.Titulo & " asc, " & ManualEscolar.Columns.Disciplina & " asc"

            Dim dt As DataTable = SQL.Q(BdItem.BDIdentidade, strSql, SQL.Parameter("AnoLetivo", AnoLetivo))
            dt.UnNullify()

            Dim IdManualEscolarAnoLetivo As Int32
            Dim m As Manual
            For Each r As DataRow In dt.Rows
                IdManualEscolarAnoLetivo = DataRows.Try(r, ManualEscolarAnoLetivo.Columns.Pk_ManualEscolarAnoLetivo, 0)
                ' The Manual constructor takes its values by position, so this argument order must
                ' follow the constructor's signature, not the SELECT order; for example,
                ' Pk_ManualEscolarAnoLetivo comes before Profissional here. DataRows.Try supplies
                ' 0, "", 0.0 or False when a value cannot be read.
                m = New Manual(DataRows.Try(r, ManualEscolar.Columns.Pk_ManualEscolar, 0),
                                                DataRows.Try(r, ManualEscolar.Columns.Titulo, ""),
                                                DataRows.Try(r, ManualEscolar.Columns.Editora, ""),
                                                DataRows.Try(r, ManualEscolar.Columns.Isbn, ""),
                                                DataRows.Try(r, ManualEscolar.Columns.Autores, ""),
                                                DataRows.Try(r, ManualEscolar.Columns.Codigo, ""),
                                                DataRows.Try(r, ManualEscolar.Columns.PrecoReferencia, 0.0),
                                                DataRows.Try(r, ManualEscolar.Columns.Disciplina, ""),
                                                DataRows.Try(r, ManualEscolar.Columns.Fk_AnoEscolarRefer, 0),
                                                DataRows.Try(r, ManualEscolarAnoLetivo.Columns.Fk_EscolaAgrupamento, 0),
                                                DataRows.Try(r, ManualEscolarAnoLetivo.Columns.AnoLectivo, 0),
                                                DataRows.Try(r, ManualEscolarAnoLetivo.Columns.UnidadesIniciais, 0),
                                                DataRows.Try(r, ManualEscolar.Columns.EstaDisponivel, False),
                                                DataRows.Try(r, ManualEscolarAnoLetivo.Columns.Pk_ManualEscolarAnoLetivo, 0),
                                                DataRows.Try(r, ManualEscolarAnoLetivo.Columns.Profissional, False),
                                                DataRows.Try(r, ManualEscolarAnoLetivo.Columns.Recorrente, False),
                                                DataRows.Try(r, ManualEscolarAnoLetivo.Columns.Fk_AnoEscolar, 0),
                                                DataRows.Try(r, ManualEscolarAnoLetivo.Columns.Preco, 0.0),
                                                DataRows.Try(r, ManualEscolarAnoLetivo.Columns.Ativo, False))

                ls.Add(m)
            Next

            Return ls
        End Function

        ''' <summary>
        ''' Lists the manuals of one school year and one school group, ordered by title and then
        ''' subject. Ativos = True returns only active records and Ativos = False returns only
        ''' inactive ones; there is no option for both.
        ''' </summary>
        Public Function GetManuaisEscolares(FKAno As Integer, FKEscolaAgrupamento As Integer, Ativos As Boolean) As List(Of Manual)
            Dim ls As New List(Of Manual)


            Dim strSql As String = DALIDENT.DB.Select(ManualEscolar.Columns.Pk_ManualEscolar,
                                            ManualEscolar.Columns.Titulo,
                                            ManualEscolar.Columns.Editora,
                                            ManualEscolar.Columns.Isbn,
                                            ManualEscolar.Columns.Autores,
                                            ManualEscolar.Columns.Codigo,
                                            ManualEscolar.Columns.PrecoReferencia,
                                            ManualEscolar.Columns.Disciplina,
                                            ManualEscolar.Columns.Fk_AnoEscolarRefer,
                                            ManualEscolarAnoLetivo.Columns.Fk_EscolaAgrupamento,
                                            ManualEscolarAnoLetivo.Columns.AnoLectivo,
                                            ManualEscolarAnoLetivo.Columns.UnidadesIniciais,
                                            ManualEscolar.Columns.EstaDisponivel,
                                            ManualEscolarAnoLetivo.Columns.Profissional,
                                            ManualEscolarAnoLetivo.Columns.Recorrente,
                                            ManualEscolarAnoLetivo.Columns.Pk_ManualEscolarAnoLetivo,
                                            ManualEscolarAnoLetivo.Columns.Fk_AnoEscolar,
                                            ManualEscolarAnoLetivo.Columns.Preco,
                                            ManualEscolarAnoLetivo.Columns.Ativo) _
                    .From(ManualEscolar.Schema) _
                    .InnerJoin(ManualEscolarAnoLetivo.Fk_ManualEscolarColumn, ManualEscolar.Pk_ManualEscolarColumn) _
                    .BuildSqlStatement()

            ' The Ativo filter is written as the text literal 'true' or 'false' and added after
            ' the parameterised conditions, so it must start with AND.
            Dim campoAtivo As String = "AND " & ManualEscolarAnoLetivo.Columns.Ativo & "='true' "

            If Not Ativos Then
                campoAtivo = "and " & ManualEscolarAnoLetivo.Columns.Ativo & "='false' "
            End If

            ' Each fragment ends with a space so the WHERE, AND and ORDER BY pieces join into
            ' valid SQL; the year and school group are bound as @FKAno and @FKEscolaAgrupamento.
            strSql = strSql & "WHERE (" & ManualEscolarAnoLetivo.Columns.Fk_AnoEscolar & " = @FKAno ) AND (" & ManualEscolarAnoLetivo.Columns.Fk_EscolaAgrupamento & " = @FKEscolaAgrupamento ) "
            strSql = strSql & campoAtivo
            strSql = strSql & "ORDER BY " & ManualEscolar.Columns.Titulo & " asc , " & ManualEscolar.Columns.Disciplina & " asc"

            Dim dt As DataTable = SQL.Q(BdItem.BDIdentidade, strSql, SQL.Parameter("FKAno", FKAno), SQL.Parameter("FKEscolaAgrupamento", FKEscolaAgrupamento))
            dt.UnNullify()

            For Each r As DataRow In dt.Rows
                ' Same positional mapping as GetManuaisAnoLetivo; a change to the Manual
                ' constructor must be made in both places.
                ls.Add(New Manual(DataRows.Try(r, ManualEscolar.Columns.Pk_ManualEscolar, 0),
                                                DataRows.Try(r, ManualEscolar.Columns.Titulo, ""),
                                                DataRows.Try(r, ManualEscolar.Columns.Editora, ""),
                                                DataRows.Try(r, ManualEscolar.Columns.Isbn, ""),
                                                DataRows.Try(r, ManualEscolar.Columns.Autores, ""),
                                                DataRows.Try(r, ManualEscolar.Columns.Codigo, ""),
                                                DataRows.Try(r, ManualEscolar.Columns.PrecoReferencia, 0.0),
                                                DataRows.Try(r, ManualEscolar.Columns.Disciplina, ""),
                                                DataRows.Try(r, ManualEscolar.Columns.Fk_AnoEscolarRefer, 0),
                                                DataRows.Try(r, ManualEscolarAnoLetivo.Columns.Fk_EscolaAgrupamento, 0),
                                                DataRows.Try(r, ManualEscolarAnoLetivo.Columns.AnoLectivo, 0),
                                                DataRows.Try(r, ManualEscolarAnoLetivo.Columns.UnidadesIniciais, 0),
                                                DataRows.Try(r, ManualEscolar.Columns.EstaDisponivel, False),
                                                DataRows.Try(r, ManualEscolarAnoLetivo.Columns.Pk_ManualEscolarAnoLetivo, 0),
                                                DataRows.Try(r, ManualEscolarAnoLetivo.Columns.Profissional, False),
                                                DataRows.Try(r, ManualEscolarAnoLetivo.Columns.Recorrente, False),
                                                DataRows.Try(r, ManualEscolarAnoLetivo.Columns.Fk_AnoEscolar, 0),
                                                DataRows.Try(r, ManualEscolarAnoLetivo.Columns.Preco, 0.0),
                                                DataRows.Try(r, ManualEscolarAnoLetivo.Columns.Ativo, False)))
            Next
            ' Returns an empty list when no record matches the year, group and Ativo filter.
            Return ls
        End Function


    End Class


End Namespace

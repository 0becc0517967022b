' Reads and writes school textbook records: student textbook links (ManualEscolarAluno joined to
' Candidatura), textbook catalogue entries and per-tier distribution settings. Each read method
' runs one query and calls UnNullify on the table. It then loads the referenced manuals in one
' batch (GetManuaisEscolares or GetManuaisIdManuais) and matches each row to its manual by ID.
' SaveManuaisAlunos numbers new records after the highest stored NRegisto from
' DevMaxNRegistoManualAluno and sets the application's EmprestimoLivros flag.
' RetiraLigacaoAlunoManual deletes a link and can clear that flag through
' RetiraEmprestimoLivrosCandidatura once no link remains.
#Region "Imports"

Imports ManuaisEscolares.Models
Imports GalmelioDal
Imports GalmelioDal.DALSASE
Imports GalmelioDal.DALIDENT
Imports SubSonic
Imports MilaLia.Core
Imports MilaLia.Core.[Shared]
Imports MilaLia.Core.Extensions.Data
Imports GalmelioProfissionalDAL


#End Region

Namespace Services
Partial Public Class ManuaisGeral

    ''' <summary>
    ''' Returns every textbook link of every application belonging to the student; the inner join on
    ''' Candidatura is what lets the filter use Candidatura's Fk_Aluno.
    ''' </summary>
    Public Function GetManuaisAlunoPeloAluno(idAluno As Integer) As List(Of ManuaisAlunos)

        Dim lretorno As New List(Of ManuaisAlunos)
        Dim dt As DataTable = DALSASE.DB.Select(ManualEscolarAluno.Columns.Pk_ManualEscolarAluno, ManualEscolarAluno.Columns.Fk_ManualEscolarAnoLetivo, ManualEscolarAluno.Columns.Data, ManualEscolarAluno.Columns.Turma,
                                        ManualEscolarAluno.Columns.Fk_Estado, ManualEscolarAluno.Columns.Valor, ManualEscolarAluno.Columns.Subsidio, ManualEscolarAluno.Columns.Devolucao, ManualEscolarAluno.Columns.NRegisto, ManualEscolarAluno.Columns.Fk_Candidatura, Candidatura.Columns.Fk_Aluno, ManualEscolarAluno.Columns.Bolsa).From(ManualEscolarAluno.Schema).InnerJoin(Candidatura.Pk_CandidaturaColumn, ManualEscolarAluno.Fk_CandidaturaColumn).Where(Candidatura.Columns.Fk_Aluno).IsEqualTo(idAluno).ExecuteDataSet().Tables(0)
        dt.UnNullify()

        If dt.Rows.Count > 0 Then
            ' The distinct textbook-year IDs are gathered first so the manuals are loaded with a
            ' single call rather than one lookup per row.
            Dim lidmanuais As List(Of Integer) = dt.Select.Distinct(ManualEscolarAluno.Columns.Fk_ManualEscolarAnoLetivo).ToList
            Dim lmanuais As List(Of Manual) = GetManuaisEscolares(lidmanuais)

            For Each drrow As DataRow In dt.Rows
                Dim idanoletivo As Integer = drrow.Try(ManualEscolarAluno.Columns.Fk_ManualEscolarAnoLetivo, 0)
                Dim nmanual As Manual = lmanuais.Find(Function(x) x.ID_ManualEscolarAnoLetivo = idanoletivo)
                If nmanual Is Nothing Then
                    ' An unmatched row is kept with this placeholder manual, so the result has one
                    ' entry per row; GetManuaisTotaisEmAnoLectivo drops such rows instead.
                    nmanual = New Manual(0, "", "", "", "", "", 0, "", 0)
                End If

                Dim Pk_ManualEscolarAluno = drrow.Try(ManualEscolarAluno.Columns.Pk_ManualEscolarAluno, 0)
                Dim NRegisto = drrow.Try(ManualEscolarAluno.Columns.NRegisto, 0)
                ' The second argument of Try is the fallback; 1900-01-01 stands for a missing date
                ' here and for Devolucao below.
                Dim Data = drrow.Try(Of DateTime)(ManualEscolarAluno.Columns.Data, #01/01/1900#)
                Dim Manual = nmanual
                Dim Turma = drrow.Try(Of String)(ManualEscolarAluno.Columns.Turma, "")
                Dim Estado = drrow.Try(ManualEscolarAluno.Columns.Fk_Estado, 0)
                Dim Valor = drrow.Try(Of Double)(ManualEscolarAluno.Columns.Valor, 0)
                Dim Subs = drrow.Try(Of Boolean)(ManualEscolarAluno.Columns.Subsidio, False)
                Dim Devolucao = drrow.Try(Of DateTime)(ManualEscolarAluno.Columns.Devolucao, #01/01/1900#)
                Dim Idcandidatura = drrow.Try(ManualEscolarAluno.Columns.Fk_Candidatura, 0)
                ' The year ID comes from the matched manual, not from the row's own foreign key,
                ' so for a placeholder it is whatever that empty Manual holds.
                Dim IDAnoleclivo = nmanual.ID_ManualEscolarAnoLetivo
                Dim Bolsa = drrow.Try(Of Boolean)(ManualEscolarAluno.Columns.Bolsa, False)
                Dim nman As New ManuaisAlunos(Pk_ManualEscolarAluno, NRegisto, Data, Manual, Turma, Estado, Valor, Subs, Devolucao, Idcandidatura, IDAnoleclivo, Bolsa)
                ' FK_Aluno is set after construction because the constructor takes no student;
                ' only this method selects Candidatura's Fk_Aluno, so the other list method leaves
                ' it unset.
                nman.FK_Aluno = drrow.Try(Of Integer)(Candidatura.Columns.Fk_Aluno, 0)
                lretorno.Add(nman)
            Next
        End If

        Return lretorno
    End Function

    ''' <summary>
    ''' Lists the textbook links of all applications in a school year; an idanoescolarfiltro of 0
    ''' means no school-year (Fk_Ano) filter.
    ''' </summary>
    Public Function GetManuaisTotaisEmAnoLectivo(anolectivo As Integer, idanoescolarfiltro As Integer) As List(Of ManuaisAlunos)
        Dim lretorno As New List(Of ManuaisAlunos)
        Dim strsql As String = DALSASE.DB.Select(ManualEscolarAluno.Columns.Pk_ManualEscolarAluno, ManualEscolarAluno.Columns.Fk_ManualEscolarAnoLetivo, ManualEscolarAluno.Columns.Data, ManualEscolarAluno.Columns.Turma,
                                        ManualEscolarAluno.Columns.Fk_Estado, ManualEscolarAluno.Columns.Valor, ManualEscolarAluno.Columns.Subsidio, ManualEscolarAluno.Columns.Devolucao, ManualEscolarAluno.Columns.NRegisto, ManualEscolarAluno.Columns.Fk_Candidatura, ManualEscolarAluno.Columns.Bolsa).From(ManualEscolarAluno.Schema).InnerJoin(Candidatura.Pk_CandidaturaColumn, ManualEscolarAluno.Fk_CandidaturaColumn).BuildSqlStatement
        ' The WHERE clause is appended to the built SQL text; column names come from the schema
        ' constants and the values go in as bound parameters.
        strsql = strsql & " WHERE " & Candidatura.Columns.AnoLectivo & " = @anolectivo "
        If idanoescolarfiltro <> 0 Then
            strsql = strsql & " AND " & Candidatura.Columns.Fk_Ano & " = @idanoescolarfiltro "
        End If


        ' Both parameters are always passed, even when the Fk_Ano condition was not appended and
        ' @idanoescolarfiltro is unused.
        Dim dt As DataTable = SQL.Q(BdItem.SASE, strsql, SQL.Parameter("anolectivo", anolectivo), SQL.Parameter("idanoescolarfiltro", idanoescolarfiltro))
        dt.UnNullify()

        If dt.Rows.Count > 0 Then
            Dim lidmanuais As List(Of Integer) = dt.Select.Distinct(ManualEscolarAluno.Columns.Fk_ManualEscolarAnoLetivo).ToList
            Dim lmanuais As List(Of Manual) = GetManuaisEscolares(lidmanuais)
            For Each drrow As DataRow In dt.Rows

                Dim idanoletivo As Integer = drrow.Try(ManualEscolarAluno.Columns.Fk_ManualEscolarAnoLetivo, 0)
                Dim nmanual As Manual = lmanuais.Find(Function(x) x.ID_ManualEscolarAnoLetivo = idanoletivo)

                If nmanual Is Nothing Then
                    ' Rows whose textbook-year entry is not among the loaded manuals are left out
                    ' of the result.
                    Continue For
                End If

                Dim Pk_ManualEscolarAluno = drrow.Try(ManualEscolarAluno.Columns.Pk_ManualEscolarAluno, 0)
                Dim NRegisto = drrow.Try(ManualEscolarAluno.Columns.NRegisto, 0)
                Dim Data = drrow.Try(Of DateTime)(ManualEscolarAluno.Columns.Data, #01/01/1900#)
                Dim Manual = nmanual
                Dim Turma = drrow.Try(Of String)(ManualEscolarAluno.Columns.Turma, "")
                Dim Estado = drrow.Try(ManualEscolarAluno.Columns.Fk_Estado, 0)
                Dim Valor = drrow.Try(Of Double)(ManualEscolarAluno.Columns.Valor, 0)
                Dim Subs = drrow.Try(Of Boolean)(ManualEscolarAluno.Columns.Subsidio, False)
                Dim Devolucao = drrow.Try(Of DateTime)(ManualEscolarAluno.Columns.Devolucao, #01/01/1900#)
                Dim Idcandidatura = drrow.Try(ManualEscolarAluno.Columns.Fk_Candidatura, 0)
                Dim IDAnoleclivo = nmanual.ID_ManualEscolarAnoLetivo
                Dim Bolsa = drrow.Try(Of Boolean)(ManualEscolarAluno.Columns.Bolsa, False)
                lretorno.Add(New ManuaisAlunos(Pk_ManualEscolarAluno, NRegisto, Data, Manual, Turma, Estado, Valor, Subs, Devolucao, Idcandidatura, IDAnoleclivo, Bolsa))
            Next
        End If

        Return lretorno
    End Function

    ''' <summary>
    ''' Loads catalogue textbooks for the given IDs; an empty list adds no WHERE, so the whole
    ''' catalogue is returned.
    ''' </summary>
    Public Function GetManuaisIdManuais(lidsManualEscolar As List(Of Integer)) As List(Of Manual)
        Dim lretorno As New List(Of Manual)
        Dim strsql As String = DALIDENT.DB.Select(ManualEscolar.Columns.Pk_ManualEscolar, ManualEscolar.Columns.Titulo, ManualEscolar.Columns.Editora, ManualEscolar.Columns.Isbn, ManualEscolar.Columns.Autores, ManualEscolar.Columns.Codigo, ManualEscolar.Columns.PrecoReferencia, ManualEscolar.Columns.Disciplina, ManualEscolar.Columns.Fk_AnoEscolarRefer).From(ManualEscolar.Schema).BuildSqlStatement
        If lidsManualEscolar.Count > 0 Then
            ' BuildIN turns the ID list into the text of the IN clause that is joined onto the
            ' statement.
            strsql = strsql & "WHERE " & ManualEscolar.Columns.Pk_ManualEscolar & " IN " & lidsManualEscolar.BuildIN
        End If
        Dim dt As DataTable = SQL.Q(BdItem.IDENT, strsql, SQL.EmptyParam)
        dt.UnNullify()
        Dim idvar As Integer
        For Each drrow As DataRow In dt.Rows
            idvar = drrow.Try(ManualEscolar.Columns.Pk_ManualEscolar, 0)
            ' Repeats the IN filter on each row; with an empty list every row passes.
            If lidsManualEscolar.Count > 0 AndAlso Not lidsManualEscolar.Contains(idvar) Then Continue For
            Dim nman As New Manual(drrow.Try(ManualEscolar.Columns.Pk_ManualEscolar, 0), drrow.Try(Of String)(ManualEscolar.Columns.Titulo, ""), drrow.Try(Of String)(ManualEscolar.Columns.Editora, ""),
                                   drrow.Try(Of String)(ManualEscolar.Columns.Isbn, ""), drrow.Try(Of String)(ManualEscolar.Columns.Autores, ""), drrow.Try(Of String)(ManualEscolar.Columns.Codigo, ""),
                                   drrow.Try(Of Double)(ManualEscolar.Columns.PrecoReferencia, 0), drrow.Try(Of String)(ManualEscolar.Columns.Disciplina, ""), drrow.Try(ManualEscolar.Columns.Fk_AnoEscolarRefer, 0))
            lretorno.Add(nman)
        Next
        Return lretorno
    End Function

    ''' <summary>
    ''' Returns the tier flags (A, B, POPH A, POPH B) recorded for each textbook in the given school
    ''' year, each paired with its catalogue entry.
    ''' </summary>
    Public Function GetDistribuicaoManuaisEscolaresPorAnoLectivo(anolectivo As Integer) As List(Of DistribuicaoManualEscaloes)
        Dim dt As DataTable = DALSASE.DB.Select(DistribuicaoManuaisPorEscalo.Columns.Pk_DistribuicaoManuaisPorEscaloes,
                                        DistribuicaoManuaisPorEscalo.Columns.Fk_Manual, DistribuicaoManuaisPorEscalo.Columns.EscalaoA, DistribuicaoManuaisPorEscalo.Columns.EscalaoB,
                                        DistribuicaoManuaisPorEscalo.Columns.EscalaoPOPHA, DistribuicaoManuaisPorEscalo.Columns.EscalaoPOPHB).From(DistribuicaoManuaisPorEscalo.Schema) _
                                        .Where(DistribuicaoManuaisPorEscalo.Columns.AnoLectivo).IsEqualTo(anolectivo).ExecuteDataSet.Tables(0)
        dt.UnNullify()

        Dim lretorno As New List(Of DistribuicaoManualEscaloes)

        ' Returning early matters: an empty ID list passed to GetManuaisIdManuais would load the
        ' whole catalogue.
        If dt.Rows.Count = 0 Then
            Return lretorno
        End If

        Dim lidmanuaisrequesitados As List(Of Integer) = dt.Select.Distinct(DistribuicaoManuaisPorEscalo.Columns.Fk_Manual).ToList
        Dim listamanuais As List(Of Manual) = GetManuaisIdManuais(lidmanuaisrequesitados)


        For Each drrow As DataRow In dt.Rows
            Dim idman As Integer = drrow.Try(DistribuicaoManuaisPorEscalo.Columns.Fk_Manual, 0)
            Dim nmanual As Manual = listamanuais.Find(Function(x) x.IDManual = idman)
            ' Distribution rows whose textbook is not found in the catalogue are skipped.
            If nmanual Is Nothing Then Continue For
            Dim Pk_Distrib = drrow.Try(DistribuicaoManuaisPorEscalo.Columns.Pk_DistribuicaoManuaisPorEscaloes, 0)

            lretorno.Add(New DistribuicaoManualEscaloes(Pk_Distrib, nmanual, nmanual.IDManual, drrow.Try(Of Boolean)(DistribuicaoManuaisPorEscalo.Columns.EscalaoA, False), drrow.Try(Of Boolean)(DistribuicaoManuaisPorEscalo.Columns.EscalaoB, False), drrow.Try(Of Boolean)(DistribuicaoManuaisPorEscalo.Columns.EscalaoPOPHA, False), drrow.Try(Of Boolean)(DistribuicaoManuaisPorEscalo.Columns.EscalaoPOPHB, False)))
        Next

        Return lretorno
    End Function

    ''' <summary>
    ''' Distinct application IDs that hold the given textbook-year entry, limited to applications of
    ''' that school year through the join on Candidatura.
    ''' </summary>
    Public Function GetListaIdsCandidaturasRequisitantesManual(IdManualEscolarAnoLetivo As Integer, anolectivo As Integer) As List(Of Integer)
        Return DALSASE.DB.Select(ManualEscolarAluno.Columns.Fk_Candidatura).From(ManualEscolarAluno.Schema).InnerJoin(Candidatura.Pk_CandidaturaColumn, ManualEscolarAluno.Fk_CandidaturaColumn) _
            .Where(ManualEscolarAluno.Columns.Fk_ManualEscolarAnoLetivo).IsEqualTo(IdManualEscolarAnoLetivo).And(Candidatura.Columns.AnoLectivo).IsEqualTo(anolectivo).ExecuteDataSet.Tables(0).Distinct(Of Integer)(ManualEscolarAluno.Columns.Fk_Candidatura).ToList
    End Function

    ''' <summary>
    ''' True when at least one link row exists for this application and textbook-year pair.
    ''' </summary>
    Public Function AlunoTemManual(IdCandidatura As Integer, IdManualEscolarAnoLetivo As Integer) As Boolean
        Dim dts As DataTable = DALSASE.DB.Select(ManualEscolarAluno.Columns.Pk_ManualEscolarAluno).From(ManualEscolarAluno.Schema).Where(ManualEscolarAluno.Columns.Fk_ManualEscolarAnoLetivo).IsEqualTo(IdManualEscolarAnoLetivo).And(ManualEscolarAluno.Columns.Fk_Candidatura).IsEqualTo(IdCandidatura).ExecuteDataSet.Tables(0)
        Return dts.Rows.Count > 0
    End Function

    ''' <summary>
    ''' Deletes the link by primary key and, on request, clears the application's loan flag once it
    ''' has no links left.
    ''' </summary>
    Public Sub RetiraLigacaoAlunoManual(idalunomanual As Integer, verificaTiraEmprestimo As Boolean, idcandidatura As Integer)
        ManualEscolarAluno.Delete(idalunomanual)
        ' This check comes after the delete, so an ID of 0 still reaches Delete but skips the
        ' loan-flag step.
        If idalunomanual = 0 Then
            Exit Sub
        End If
        If verificaTiraEmprestimo Then RetiraEmprestimoLivrosCandidatura(idcandidatura)
    End Sub

    Public Sub SaveManuaisAlunos(lmanuais As List(Of ManuaisAlunos), Utilizador As String)
        ' nreg starts as the highest NRegisto already present in the incoming list.
        Dim nreg As Integer = 0
        For Each r In lmanuais
            If r.NRegisto > nreg Then nreg = r.NRegisto
        Next
        ' It is then raised to the highest number stored for the first record's application, so
        ' numbering covers only that application. Example: list values 3 and 0 with 8 stored gives
        ' nreg 8, and the zero record is saved as 9.
        If lmanuais.Count > 0 Then nreg = Math.Max(nreg, DevMaxNRegistoManualAluno(lmanuais(0).IdCandidatura))
        For Each registo In lmanuais
            Dim nmanualaluno As New ManualEscolarAluno(registo.IdManualAluno)
            Dim numReg = registo.NRegisto
            ' Only records arriving with NRegisto 0 are numbered. They get consecutive numbers in
            ' list order, after the highest number stored for the application or present in the
            ' list. For NRegisto values 5, 0, 0 with nothing stored the saved values are 5, 6, 7.
            If numReg = 0 Then
                numReg = nreg + 1
                nreg = numReg
                registo.NRegisto = numReg
            End If
            nmanualaluno.NRegisto = numReg
            nmanualaluno.Data = registo.Data
            nmanualaluno.Fk_Candidatura = registo.IdCandidatura
            nmanualaluno.Fk_ManualEscolarAnoLetivo = registo.FK_ManualEscolarAnoLetivo
            nmanualaluno.Turma = registo.Turma
            nmanualaluno.Fk_Estado = registo.IdEstado
            nmanualaluno.Valor = registo.Valor
            nmanualaluno.Subsidio = registo.Subsidio
            nmanualaluno.Devolucao = registo.Devolucao
            nmanualaluno.Bolsa = registo.Bolsa
            nmanualaluno.Save(Utilizador)
            ' The key after Save is written back into the caller's object, so repeated saves of
            ' the same list update the same rows.
            registo.IdManualAluno = nmanualaluno.Pk_ManualEscolarAluno
        Next

        ' The application of the first record gets EmprestimoLivros set to True; if that
        ' application does not load (IsNew), the method ends without saving it.
        Dim ncandidatura As New Candidatura(lmanuais(0).IdCandidatura)
        If ncandidatura.IsNew Then
            Exit Sub
        End If
        ncandidatura.EmprestimoLivros = True
        ncandidatura.Save(Utilizador)
    End Sub

    ''' <summary>
    ''' Returns the school (or school grouping) of a class, reading the professional-education turma
    ''' table or the basic-education one; 0 when no row is found.
    ''' </summary>
    Public Function DevIdEscolaPelaTurma(IdTurma As Integer, Profissional As Boolean) As Integer
        Dim retorno As Integer = 0
        Dim dt As New DataTable
        If Profissional Then
            Try
                ' Any exception here is swallowed, leaving the empty table so the method returns
                ' 0.
                dt = DAL.DB.Select(DAL.Turma.Columns.Fk_EscolaAgrupamento).From(DAL.Turma.Schema).Where(DAL.Turma.Columns.Pk_Turma).IsEqualTo(IdTurma).ExecuteDataSet.Tables(0)
            Catch ex As Exception

            End Try
        Else
            dt = DALENSINOBASICO.DB.Select(DALENSINOBASICO.Turma.Columns.Fk_Escola).From(DALENSINOBASICO.Turma.Schema).Where(DALENSINOBASICO.Turma.Columns.Pk_Turma).IsEqualTo(IdTurma).ExecuteDataSet.Tables(0)
        End If


        If dt.Rows.Count > 0 Then
            ' The first column of the first row is converted implicitly to Integer.
            retorno = dt.Rows(0).Item(0)
        End If
        Return retorno
    End Function

    ''' <summary>
    ''' Highest NRegisto stored for the application; with no rows MAX yields a null value, IsNumeric
    ''' fails and 0 is returned, so numbering starts at 1.
    ''' </summary>
    Public Function DevMaxNRegistoManualAluno(IdCandidatura As Integer) As Integer
        Dim dt As DataTable = DALSASE.DB.Select("MAX(" & ManualEscolarAluno.Columns.NRegisto & ")").From(ManualEscolarAluno.Schema).Where(ManualEscolarAluno.Columns.Fk_Candidatura).IsEqualTo(IdCandidatura).ExecuteDataSet.Tables(0)
        Dim Retorno As Integer = 0
        If dt.Rows.Count > 0 Then
            If IsNumeric(dt.Rows(0).Item(0)) Then Retorno = dt.Rows(0).Item(0)
        End If
        Return Retorno
    End Function

    ''' <summary>
    ''' Clears EmprestimoLivros only when the application has no textbook links left; unlike
    ''' SaveManuaisAlunos, it calls Save without a user name.
    ''' </summary>
    Private Sub RetiraEmprestimoLivrosCandidatura(idcandidatura As Integer)
        If AlunoTemManuais(idcandidatura) Then Exit Sub
        Dim ncandidatura As New Candidatura(idcandidatura)
        If ncandidatura.IsNew Then
            Exit Sub
        End If
        ncandidatura.EmprestimoLivros = False
        ncandidatura.Save()
    End Sub

    ''' <summary>
    ''' Any link row for the application counts, whatever its textbook or state.
    ''' </summary>
    Private Function AlunoTemManuais(idcandidatura As Integer) As Boolean
        Dim retorno As Boolean
        Dim dt As DataTable = DALSASE.DB.Select(ManualEscolarAluno.Columns.Fk_ManualEscolarAnoLetivo).From(ManualEscolarAluno.Schema).Where(ManualEscolarAluno.Columns.Fk_Candidatura).IsEqualTo(idcandidatura).ExecuteDataSet.Tables(0)
        retorno = dt.Rows.Count > 0
        Return retorno
    End Function


End Class
End Namespace

' Merges one subject into another across the 1st, 2nd and 3rd cycle grade tables and logs every
' row it touches. Run copies its arguments into fields that every private function reads, then
' calls the selected cycles' first passes and afterwards their second passes. A first pass merges
' a student's source-subject grade row into the matching target-subject row and deletes the source
' row. A second pass rewrites the remaining source rows to point at the target subject. Each pass
' returns text lines describing rows before they change, and Run joins them into one LogService
' entry.
Imports GalmelioDal
Imports MilaLia.Core
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data
Imports GalmelioServices
Imports GalmelioServices.EnsinoBasico
Imports GalmelioServices.GLOBAL_

Public Class UniaoDisciplinasNasHabilitacoes
    ''' <summary>
    ''' Source ("De") and target ("Para") subject keys and names, set only by Run and read by every
    ''' pass, so the private functions depend on Run having set them first.
    ''' </summary>
    Private pkDisciplinaDe As Integer, pkDisciplinaPara As Integer, disciplinaDe As String, disciplinaPara As String
    ''' <summary>
    ''' School year that limits which enrolments ListarAlunosXAnos considers in the second passes;
    ''' the first passes do not use it.
    ''' </summary>
    Private anoLectivo As Integer
    ''' <summary>
    ''' Optional class filter for ListarAlunosXAnos; the default 0 means no class filter.
    ''' </summary>
    Private pkTurma As Integer

    Sub Run(_pkDisciplinaDe As Integer, _disciplinaDe As String, _pkDisciplinaPara As Integer, _disciplinaPara As String, taskID As String, correrPriCilo As Boolean, correrSegCiclo As Boolean, correrTerCiclo As Boolean, _anoLectivo As Integer, Optional _pkTurma As Integer = 0)
        pkDisciplinaDe = _pkDisciplinaDe
        pkDisciplinaPara = _pkDisciplinaPara
        disciplinaPara = _disciplinaPara
        disciplinaDe = _disciplinaDe
        anoLectivo = _anoLectivo
        pkTurma = _pkTurma


        ' Built before any pass runs, but used only once, after all passes have returned their
        ' lines.
        Dim logService As New LogService("", "")

        Dim Bases As New List(Of String)
        ' All first passes run before any second pass. A first pass deletes the source row
        ' wherever a student also has a target row, so the later move of the remaining source rows
        ' cannot give those students two target rows.
        If correrTerCiclo Then Bases.AddRange(TerCiclo())
        If correrSegCiclo Then Bases.AddRange(SegCiclo())
        If correrPriCilo Then Bases.AddRange(PriCiclo())
        If correrTerCiclo Then Bases.AddRange(TerCiclo2Fase())
        If correrSegCiclo Then Bases.AddRange(SegCiclo2Fase())
        If correrPriCilo Then Bases.AddRange(PriCiclo2Fase())


        ' Writes one entry under taskID with the lines joined by newlines. The entry is written
        ' even when no cycle was selected or nothing matched.
        logService.SetLog(taskID, String.Join(vbNewLine, Bases), Nothing, "")
    End Sub


#Region " --- 3º CICLO "

    Private Function TerCiclo() As List(Of String)
        Dim Alunos = SQL.Q(SubsonicHelper.ConnString.SubsonicProviderHelpers.Ident, String.Format("Select FK_Aluno from D_Habilitacoes3Ciclo join D_Habilitacoes3CicloNotas on PK_Habilitacoes3Ciclo=FK_Habilitacoes3Ciclo where FK_Disciplina in ({0}, {1}) group by FK_Aluno having(count(fk_aluno) > 1)", pkDisciplinaDe, pkDisciplinaPara), MilaLia.Core.SQL.EmptyParam)
        Dim Bases As New List(Of String)

        For Each aRow As DataRow In Alunos.Rows
            ' Loads this student's rows for both subjects. Using disposes the table on every exit,
            ' including Continue For.
            Using Notas = SQL.Q(SubsonicHelper.ConnString.SubsonicProviderHelpers.Ident, String.Format("SELECT PK_Habilitacoes3CicloNotas, Nota7Ano, Nota8Ano, Nota9Ano, FK_Disciplina FROM D_Habilitacoes3CicloNotas JOIN D_Habilitacoes3Ciclo ON FK_Habilitacoes3Ciclo = PK_Habilitacoes3Ciclo WHERE FK_Disciplina IN ({0}, {1}) AND FK_Aluno = {2}", pkDisciplinaDe, pkDisciplinaPara, aRow.Try("FK_Aluno", 0)), MilaLia.Core.SQL.EmptyParam)
                ' Skips students whose rows all belong to one subject, so both Select(...).First
                ' calls below always find a row.
                If Notas.Distinct("FK_Disciplina").Count < 2 Then Continue For
                ' If a student has several rows for one subject, only the first returned is merged
                ' or deleted. The others are left to the second pass.
                Dim _noteDisciplinaDe = Notas.Select("FK_Disciplina = " & pkDisciplinaDe).First
                Dim _noteDisciplinaPara = Notas.Select("FK_Disciplina = " & pkDisciplinaPara).First

                ' Logged before the updates, so the entry keeps both rows' original grades.
                ' Placeholders: {0} student, {1}-{3} grades, {4} row key.
                Bases.Add("3º Ciclo -> " & disciplinaDe & " -> {0} -> PK_Habilitacoes3CicloNotas = {4} - 7Ano = {1} - 8Ano = {2} - 9Ano = {3}".FormatWith(aRow.Try("FK_Aluno", 0), _noteDisciplinaDe.Try("Nota7Ano"), _noteDisciplinaDe.Try("Nota8Ano"), _noteDisciplinaDe.Try("Nota9Ano"), _noteDisciplinaDe.Try("PK_Habilitacoes3CicloNotas", 0)))
                Bases.Add("3º Ciclo -> " & disciplinaPara & " -> {0} -> PK_Habilitacoes3CicloNotas = {4} - 7Ano = {1} - 8Ano = {2} - 9Ano = {3}".FormatWith(aRow.Try("FK_Aluno", 0), _noteDisciplinaPara.Try("Nota7Ano"), _noteDisciplinaPara.Try("Nota8Ano"), _noteDisciplinaPara.Try("Nota9Ano"), _noteDisciplinaPara.Try("PK_Habilitacoes3CicloNotas", 0)))

                ' Each UPDATE fills a target grade only if it is null or ''. Example: source
                ' Nota7Ano '4' with target null gives target '4'; target '5' stays '5'. Single
                ' quotes are doubled so the value stays one SQL string literal.
                SQL.X(SubsonicHelper.ConnString.SubsonicProviderHelpers.Ident, "UPDATE D_Habilitacoes3CicloNotas SET Nota7Ano = '" & Replace(_noteDisciplinaDe.Try("Nota7Ano"), "'", "''") & "' WHERE (Nota7Ano is null or nota7Ano = '') and (PK_Habilitacoes3CicloNotas = " & _noteDisciplinaPara.Try("PK_Habilitacoes3CicloNotas", 0) & ")", MilaLia.Core.SQL.EmptyParam)
                SQL.X(SubsonicHelper.ConnString.SubsonicProviderHelpers.Ident, "UPDATE D_Habilitacoes3CicloNotas SET Nota8Ano = '" & Replace(_noteDisciplinaDe.Try("Nota8Ano"), "'", "''") & "' WHERE (Nota8Ano is null or nota8Ano = '') and (PK_Habilitacoes3CicloNotas = " & _noteDisciplinaPara.Try("PK_Habilitacoes3CicloNotas", 0) & ")", MilaLia.Core.SQL.EmptyParam)
                SQL.X(SubsonicHelper.ConnString.SubsonicProviderHelpers.Ident, "UPDATE D_Habilitacoes3CicloNotas SET Nota9Ano = '" & Replace(_noteDisciplinaDe.Try("Nota9Ano"), "'", "''") & "' WHERE (Nota9Ano is null or nota9Ano = '') and (PK_Habilitacoes3CicloNotas = " & _noteDisciplinaPara.Try("PK_Habilitacoes3CicloNotas", 0) & ")", MilaLia.Core.SQL.EmptyParam)
                ' Deletes the source row whether or not any grade was copied. A source grade that
                ' met a non-blank target grade survives only in the log line above.
                SQL.X(SubsonicHelper.ConnString.SubsonicProviderHelpers.Ident, "delete D_Habilitacoes3CicloNotas where PK_Habilitacoes3CicloNotas = " & _noteDisciplinaDe.Try("PK_Habilitacoes3CicloNotas", 0), MilaLia.Core.SQL.EmptyParam)
            End Using
        Next
        Return Bases
    End Function

#End Region

#Region " --- 2º CICLO "

    ''' <summary>
    ''' Same merge as TerCiclo on the 2nd cycle tables, which hold the Nota5Ano and Nota6Ano grades.
    ''' </summary>
    Private Function SegCiclo() As List(Of String)
        Dim Alunos = SQL.Q(SubsonicHelper.ConnString.SubsonicProviderHelpers.Ident, String.Format("Select FK_Aluno from D_Habilitacoes2Ciclo join D_Habilitacoes2CicloNotas on PK_Habilitacoes2Ciclo=FK_Habilitacoes2Ciclo where FK_Disciplina in ({0}, {1}) group by FK_Aluno having(count(fk_aluno) > 1)", pkDisciplinaDe, pkDisciplinaPara), MilaLia.Core.SQL.EmptyParam)
        Dim Bases As New List(Of String)

        For Each aRow As DataRow In Alunos.Rows
            Using Notas = SQL.Q(SubsonicHelper.ConnString.SubsonicProviderHelpers.Ident, String.Format("SELECT PK_Habilitacoes2CicloNotas, Nota5Ano, Nota6Ano, FK_Disciplina FROM D_Habilitacoes2CicloNotas JOIN D_Habilitacoes2Ciclo ON FK_Habilitacoes2Ciclo = PK_Habilitacoes2Ciclo WHERE FK_Disciplina IN ({0}, {1}) AND FK_Aluno = {2}", pkDisciplinaDe, pkDisciplinaPara, aRow.Try("FK_Aluno", 0)), MilaLia.Core.SQL.EmptyParam)
                ' As in TerCiclo, this requires a row for each of the two subjects before .First
                ' is called.
                If Notas.Distinct("FK_Disciplina").Count < 2 Then Continue For
                Dim _noteDisciplinaDe = Notas.Select("FK_Disciplina = " & pkDisciplinaDe).First
                Dim _noteDisciplinaPara = Notas.Select("FK_Disciplina = " & pkDisciplinaPara).First

                Bases.Add("2º Ciclo -> " & disciplinaDe & " -> {0} -> PK_Habilitacoes2CicloNotas = {3} - 5Ano = {1} - 6Ano = {2}".FormatWith(aRow.Try("FK_Aluno", 0), _noteDisciplinaDe.Try("Nota5Ano"), _noteDisciplinaDe.Try("Nota6Ano"), _noteDisciplinaDe.Try("PK_Habilitacoes2CicloNotas", 0)))
                Bases.Add("2º Ciclo -> " & disciplinaPara & " -> {0} -> PK_Habilitacoes2CicloNotas = {3} - 5Ano = {1} - 6Ano = {2}".FormatWith(aRow.Try("FK_Aluno", 0), _noteDisciplinaPara.Try("Nota5Ano"), _noteDisciplinaPara.Try("Nota6Ano"), _noteDisciplinaPara.Try("PK_Habilitacoes2CicloNotas", 0)))

                SQL.X(SubsonicHelper.ConnString.SubsonicProviderHelpers.Ident, "UPDATE D_Habilitacoes2CicloNotas SET Nota5Ano = '" & Replace(_noteDisciplinaDe.Try("Nota5Ano"), "'", "''") & "' WHERE (Nota5Ano is null or nota5Ano = '') and (PK_Habilitacoes2CicloNotas = " & _noteDisciplinaPara.Try("PK_Habilitacoes2CicloNotas", 0) & ")", MilaLia.Core.SQL.EmptyParam)
                SQL.X(SubsonicHelper.ConnString.SubsonicProviderHelpers.Ident, "UPDATE D_Habilitacoes2CicloNotas SET Nota6Ano = '" & Replace(_noteDisciplinaDe.Try("Nota6Ano"), "'", "''") & "' WHERE (Nota6Ano is null or nota6Ano = '') and (PK_Habilitacoes2CicloNotas = " & _noteDisciplinaPara.Try("PK_Habilitacoes2CicloNotas", 0) & ")", MilaLia.Core.SQL.EmptyParam)
                SQL.X(SubsonicHelper.ConnString.SubsonicProviderHelpers.Ident, "delete D_Habilitacoes2CicloNotas where PK_Habilitacoes2CicloNotas = " & _noteDisciplinaDe.Try("PK_Habilitacoes2CicloNotas", 0), MilaLia.Core.SQL.EmptyParam)
            End Using
        Next
        Return Bases
    End Function

#End Region

#Region " --- 1º CICLO "

    ''' <summary>
    ''' Same merge as TerCiclo on the 1st cycle tables, where only Nota4Ano is copied.
    ''' </summary>
    Private Function PriCiclo() As List(Of String)
        Dim Alunos = SQL.Q(SubsonicHelper.ConnString.SubsonicProviderHelpers.Ident, String.Format("Select FK_Aluno from D_Habilitacoes1Ciclo join D_Habilitacoes1CicloNotas on PK_Habilitacoes1Ciclo=FK_Habilitacoes1Ciclo where FK_Disciplina in ({0}, {1}) group by FK_Aluno having(count(fk_aluno) > 1)", pkDisciplinaDe, pkDisciplinaPara), MilaLia.Core.SQL.EmptyParam)
        Dim Bases As New List(Of String)

        For Each aRow As DataRow In Alunos.Rows
            Using Notas = SQL.Q(SubsonicHelper.ConnString.SubsonicProviderHelpers.Ident, String.Format("SELECT PK_Habilitacoes1CicloNotas, Nota4Ano, FK_Disciplina FROM D_Habilitacoes1CicloNotas JOIN D_Habilitacoes1Ciclo ON FK_Habilitacoes1Ciclo = PK_Habilitacoes1Ciclo WHERE FK_Disciplina IN ({0}, {1}) AND FK_Aluno = {2}", pkDisciplinaDe, pkDisciplinaPara, aRow.Try("FK_Aluno", 0)), MilaLia.Core.SQL.EmptyParam)
                If Notas.Distinct("FK_Disciplina").Count < 2 Then Continue For
                Dim _noteDisciplinaDe = Notas.Select("FK_Disciplina = " & pkDisciplinaDe).First
                Dim _noteDisciplinaPara = Notas.Select("FK_Disciplina = " & pkDisciplinaPara).First

                ' Placeholder order differs from the other cycles: {1} is the row key and {2} the
                ' grade.
                Bases.Add("1º Ciclo -> " & disciplinaDe & " -> {0} -> PK_Habilitacoes1CicloNotas = {1} - 4Ano = {2}".FormatWith(aRow.Try("FK_Aluno", 0), _noteDisciplinaDe.Try("PK_Habilitacoes1CicloNotas", 0), _noteDisciplinaDe.Try("Nota4Ano")))
                Bases.Add("1º Ciclo -> " & disciplinaPara & " -> {0} -> PK_Habilitacoes1CicloNotas = {1} - 4Ano = {2}".FormatWith(aRow.Try("FK_Aluno", 0), _noteDisciplinaPara.Try("PK_Habilitacoes1CicloNotas", 0), _noteDisciplinaPara.Try("Nota4Ano")))

                ' Nota4Ano is copied only into a blank target grade. The source row is then
                ' deleted on the next line regardless.
                SQL.X(SubsonicHelper.ConnString.SubsonicProviderHelpers.Ident, "UPDATE D_Habilitacoes1CicloNotas SET Nota4Ano = '" & Replace(_noteDisciplinaDe.Try("Nota4Ano"), "'", "''") & "' WHERE (Nota4Ano is null or Nota4Ano = '') and (PK_Habilitacoes1CicloNotas = " & _noteDisciplinaPara.Try("PK_Habilitacoes1CicloNotas", 0) & ")", MilaLia.Core.SQL.EmptyParam)
                SQL.X(SubsonicHelper.ConnString.SubsonicProviderHelpers.Ident, "delete D_Habilitacoes1CicloNotas where PK_Habilitacoes1CicloNotas = " & _noteDisciplinaDe.Try("PK_Habilitacoes1CicloNotas", 0), MilaLia.Core.SQL.EmptyParam)
            End Using
        Next
        Return Bases
    End Function

#End Region

#Region " ---- 2 FASE ----- "

    ''' <summary>
    ''' Second pass for the 3rd cycle. It moves every source-subject row of students enrolled at the
    ''' listed levels in the chosen year, and the class when pkTurma &gt; 0.
    ''' </summary>
    Private Function TerCiclo2Fase() As List(Of String)
        Dim listAlunos = ListarAlunosXAnos({11, 12, 13})

        Dim Bases As New List(Of String)
        ' Returns with no query when no student matches, so no empty student list is sent to the
        ' IN clause.
        If listAlunos.Count = 0 Then Return Bases

        Dim uService As New UtilService

        ' The isnull wrappers turn NULLs into 0 or '', so CStr in the log line never receives
        ' DBNull, which it cannot convert.
        Using dtHabilitacoes = SQL.Q(SubsonicHelper.ConnString.SubsonicProviderHelpers.Ident, "select PK_Habilitacoes3CicloNotas, isnull(FK_Aluno,0) FK_Aluno, isnull(AnoLect7Ano, 0) AnoLect7Ano, isnull(Nota7Ano, '') Nota7Ano, isnull(AnoLect8Ano, 0) AnoLect8Ano, isnull(Nota8Ano, '') Nota8Ano, isnull(AnoLect9Ano, 0) AnoLect9Ano, isnull(Nota9Ano, '') Nota9Ano from D_Habilitacoes3Ciclo join D_Habilitacoes3CicloNotas on PK_Habilitacoes3Ciclo=FK_Habilitacoes3Ciclo where FK_Disciplina = " & pkDisciplinaDe & " and FK_Aluno in " & uService.BuildIN(listAlunos, ""), MilaLia.Core.SQL.EmptyParam)
            For c = 0 To dtHabilitacoes.Rows.Count - 1
                Dim dr = dtHabilitacoes.Rows(c)
                ' Logs every selected column as "name = value" joined by " -> ", e.g. "... ->
                ' PK_Habilitacoes3CicloNotas = 10 -> FK_Aluno = 5 -> ...".
                Bases.Add("3º ciclo -> Mudou " & disciplinaDe & " -> " & String.Join(" -> ", dtHabilitacoes.ColumnNames.Select(Function(x) x & " = " & CStr(dr(x)))))

                ' Moves the row by rewriting FK_Disciplina and NomeDisciplina only; its grades and
                ' year columns stay as they were.
                SQL.X(SubsonicHelper.ConnString.SubsonicProviderHelpers.Ident, "update D_Habilitacoes3CicloNotas set FK_Disciplina = " & pkDisciplinaPara & ", NomeDisciplina = '" & Replace(disciplinaPara, "'", "''") & "' where PK_Habilitacoes3CicloNotas = " & dr.Try("PK_Habilitacoes3CicloNotas", 0), MilaLia.Core.SQL.EmptyParam)
            Next
        End Using

        Return Bases
    End Function

    ''' <summary>
    ''' Second pass for the 2nd cycle, following TerCiclo2Fase step for step with the 5th- and
    ''' 6th-year columns.
    ''' </summary>
    Private Function SegCiclo2Fase() As List(Of String)
        Dim listAlunos = ListarAlunosXAnos({9, 10})

        Dim Bases As New List(Of String)
        If listAlunos.Count = 0 Then Return Bases

        Dim uService As New UtilService
        ' NULL-safe select for the CStr log line, limited to the source subject and the listed
        ' students.
        Using dtHabilitacoes = SQL.Q(SubsonicHelper.ConnString.SubsonicProviderHelpers.Ident, "select PK_Habilitacoes2CicloNotas, isnull(FK_Aluno,0) FK_Aluno, isnull(AnoLect5Ano, 0) AnoLect5Ano, isnull(Nota5Ano, '') Nota5Ano, isnull(AnoLect6Ano, 0) AnoLect6Ano, isnull(Nota6Ano, '') Nota6Ano from D_Habilitacoes2Ciclo join D_Habilitacoes2CicloNotas on PK_Habilitacoes2Ciclo=FK_Habilitacoes2Ciclo where FK_Disciplina = " & pkDisciplinaDe & " and FK_Aluno in " & uService.BuildIN(listAlunos, ""), MilaLia.Core.SQL.EmptyParam)
            For c = 0 To dtHabilitacoes.Rows.Count - 1
                Dim dr = dtHabilitacoes.Rows(c)
                Bases.Add("2º ciclo -> Mudou " & disciplinaDe & " -> " & String.Join(" -> ", dtHabilitacoes.ColumnNames.Select(Function(x) x & " = " & CStr(dr(x)))))

                ' Reassigns the row to the target subject and name, with the name's single quotes
                ' doubled.
                SQL.X(SubsonicHelper.ConnString.SubsonicProviderHelpers.Ident, "update D_Habilitacoes2CicloNotas set FK_Disciplina = " & pkDisciplinaPara & ", NomeDisciplina = '" & Replace(disciplinaPara, "'", "''") & "' where PK_Habilitacoes2CicloNotas = " & dr.Try("PK_Habilitacoes2CicloNotas", 0), MilaLia.Core.SQL.EmptyParam)
            Next
        End Using

        Return Bases
    End Function

    ''' <summary>
    ''' Second pass for the 1st cycle. The select also reads AnoLect1Ano to AnoLect4Ano, but only
    ''' for the log line.
    ''' </summary>
    Private Function PriCiclo2Fase() As List(Of String)
        Dim listAlunos = ListarAlunosXAnos({5, 6, 7, 8})

        Dim Bases As New List(Of String)
        If listAlunos.Count = 0 Then Return Bases

        Dim uService As New UtilService
        ' The query text is split across two concatenated strings. The leading space of the second
        ' part keeps "Nota4Ano" separate from the preceding comma.
        Using dtHabilitacoes = SQL.Q(SubsonicHelper.ConnString.SubsonicProviderHelpers.Ident, "select PK_Habilitacoes1CicloNotas, isnull(FK_Aluno,0) FK_Aluno, isnull(AnoLect1Ano, 0) AnoLect1Ano, isnull(AnoLect2Ano, 0) AnoLect2Ano, isnull(AnoLect3Ano, 0) AnoLect3Ano, isnull(AnoLect4Ano, 0) AnoLect4Ano, " &
                                     " isnull(Nota4Ano, '') Nota4Ano from D_Habilitacoes1Ciclo join D_Habilitacoes1CicloNotas on PK_Habilitacoes1Ciclo=FK_Habilitacoes1Ciclo where FK_Disciplina = " & pkDisciplinaDe & " and FK_Aluno in " & uService.BuildIN(listAlunos, ""), MilaLia.Core.SQL.EmptyParam)
            For c = 0 To dtHabilitacoes.Rows.Count - 1
                Dim dr = dtHabilitacoes.Rows(c)
                ' Every column from the select, including the four AnoLect values, goes into the
                ' log line.
                Bases.Add("1º ciclo -> Mudou " & disciplinaDe & " -> " & String.Join(" -> ", dtHabilitacoes.ColumnNames.Select(Function(x) x & " = " & CStr(dr(x)))))

                ' As in the other second passes, only the subject key and name change.
                SQL.X(SubsonicHelper.ConnString.SubsonicProviderHelpers.Ident, "update D_Habilitacoes1CicloNotas set FK_Disciplina = " & pkDisciplinaPara & ", NomeDisciplina = '" & Replace(disciplinaPara, "'", "''") & "' where PK_Habilitacoes1CicloNotas = " & dr.Try("PK_Habilitacoes1CicloNotas", 0), MilaLia.Core.SQL.EmptyParam)
            Next
        End Using

        Return Bases
    End Function

    ''' <summary>
    ''' Returns the distinct student keys with an enrolment whose Fk_Nivel is in pksAnos and whose
    ''' class belongs to the school year in anoLectivo.
    ''' </summary>
    Private Function ListarAlunosXAnos(pksAnos As IEnumerable(Of Integer)) As List(Of Integer)
        ' Matricula is inner-joined to Turma on its class key, because the school year is read
        ' from Turma.
        Dim query = DALENSINOBASICO.DB.Select(DALENSINOBASICO.Matricula.Columns.Fk_Aluno & " FK").From(DALENSINOBASICO.Matricula.Schema).InnerJoin(DALENSINOBASICO.Turma.Pk_TurmaColumn, DALENSINOBASICO.Matricula.Fk_TurmaColumn) _
            .Where(DALENSINOBASICO.Matricula.Columns.Fk_Nivel).In(pksAnos).And(DALENSINOBASICO.Turma.Columns.AnoLectivo).IsEqualTo(anoLectivo)
        ' The class filter is added only for a positive pkTurma, so the default 0 leaves every
        ' class in the year included.
        If pkTurma > 0 Then query.And(DALENSINOBASICO.Matricula.Columns.Fk_Turma).IsEqualTo(pkTurma)

        Using dtAlunos = query.ExecuteDataSet().Tables(0)
            ' Distinct reads the column by the alias "FK" given in the select, so renaming that
            ' alias breaks this line. A student enrolled more than once appears only once.
            Return CType(dtAlunos.Distinct("FK"), IEnumerable(Of Integer)).ToList
        End Using
    End Function

#End Region

End Class

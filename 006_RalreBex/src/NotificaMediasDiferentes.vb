' Runs a one-time check that compares two ways of computing a student's secondary average and
' e-mails a list of the students whose results differ. Run guards itself with a marker row in
' d_log and loads the students that have Despacho = 1 in D_HabilitacoesSecundario. For each
' student it takes the first active habilitação record and passes that record's key to
' CalculaMediasCientificoOld and CalculaMediasCientificoNew. Both functions read the same ordered
' grade rows and apply the same per-type caps. They differ only in how the extra grade of
' discipline 1006 is blended into the result.
Imports GalmelioDal
Imports MilaLia.Core
Imports MilaLia.Core.[Shared]
Imports MilaLia.Core.Extensions.Data
Imports MilaLia.Core.Extensions.Collections
Imports GalmelioServices.GLOBAL_

Public Class NotificaMediasDiferentes

   Public Sub Run()

      ' This marker is stored in d_log.tipo. Once it is present, later calls return at once, so
      ' the work is not repeated.
      Dim IDLog = "a9a85567-dbef-4375-b7b6-c1df21da9196"

      Dim log = SQL.Q(BdItem.DALIDENT, "select * from d_log where tipo = '" & IDLog & "'")
      If log.Rows.Count > 0 Then
         Return
      End If


      ' Distinct collapses students that have several Despacho = 1 rows. The Any guard also keeps
      ' the IN list built below from being empty.
      Dim pkHabilitacoesAsIterate = SQL.Q(BdItem.GALMELIO, "select FK_Aluno from D_HabilitacoesSecundario where Despacho = 1").Distinct(Of Integer)()
      If pkHabilitacoesAsIterate.Any Then

         Dim bd As New UtilService
         Dim msg As New List(Of String)
         ' Maps each student key to its numeroprocesso, which is the identifier written into the
         ' e-mail.
         Dim alunos = SQL.Q(BdItem.GALMELIO, "select pk_identaluno, numeroprocesso from i_identaluno where pk_identaluno in (" & String.Join(", ", pkHabilitacoesAsIterate.Distinct()) & ")").ToDictionary(Of Integer, Integer)("pk_identaluno", "numeroprocesso")
         For Each aluno In pkHabilitacoesAsIterate.Distinct()
            ' Only the first record with Activo not equal to 0 is checked. Students without such a
            ' record are skipped.
            Dim pkHabilitacoes = DALIDENT.DB.Select.From(DALIDENT.Tables.HabilitacoesSecundario).Where(DALIDENT.HabilitacoesSecundario.Columns.Fk_Aluno).IsEqualTo(aluno).And(DALIDENT.HabilitacoesSecundario.Columns.Activo).IsNotEqualTo(0).ExecuteAsCollection(Of DALIDENT.HabilitacoesSecundarioCollection).FirstOrDefault
            If pkHabilitacoes Is Nothing Then
               Continue For
            End If
            Dim mediaAntiga = CalculaMediasCientificoOld(pkHabilitacoes.Pk_HabilitacoesSecundario)
            Dim mediaNova = CalculaMediasCientificoNew(pkHabilitacoes.Pk_HabilitacoesSecundario)
            ' When the two averages agree, nothing is reported. Otherwise the new average is cut
            ' to three characters of ten times its value, so 16.4 becomes 164 and 9.5 becomes 95.
            ' That value is then compared with MediaDeAcesso.
            If mediaAntiga <> mediaNova Then
               ' retornar apenas 3 digitos
               Dim mediaPublicada As Double = bd.CDouble(Mid(mediaNova * 10, 1, 3))
               ' se foi guardada a nota antes, apenas comparar essas notas
               If mediaPublicada <> pkHabilitacoes.MediaDeAcesso Then
                  ' Each entry holds the process number, the old average and the new average. A
                  ' student missing from the map is shown with the default 0.
                  msg.Add(Dictionaries.Try(alunos, aluno, 0) & ": " & mediaAntiga.ToString & " » " & mediaNova.ToString)
               End If
            End If
         Next

         ' A single e-mail carries every mismatch, and none is sent when the list is empty.
         If msg.Any Then
            Dim mensagem As String = "Alunos com diferença nas médias: " & String.Join("; ", msg)
            Global.Email.Send("Validação de médias", mensagem, Global.Email.EMAILS.SoniaFigueirinhas)
         End If

      End If

      ' The marker is written even when no student qualified or none differed, so the check does
      ' not run again.
      SQL.Q(BdItem.DALIDENT, "insert into d_log (tipo) values ('" & IDLog & "')")

   End Sub

#Region "Calculo Médias"
   ''' <summary>
   ''' Computes the old average from the grades of one habilitação record. It keeps grades of at
   ''' least 10, caps how many grades of each discipline type count, and returns 0 when fewer than 9
   ''' grades count. Rows come ordered by type, with 6 folded into 5, and then by grade descending,
   ''' so each cap keeps the highest grades of that type.
   ''' </summary>
   Public Function CalculaMediasCientificoOld(ByVal pkHabilitacao As Integer) As Double

      Dim bd As New UtilService
      ' 20 DISCIPLINA DE ESTRANGEIROS
      Dim dat = DALIDENT.DB.Select(DALIDENT.HabilitacoesSecundarioNota.Columns.Fk_Disciplina, DALIDENT.HabilitacoesSecundarioNota.Columns.Fk_GrupoOpcaoDisciplinar, "CASE WHEN (" & DALIDENT.HabilitacoesSecundarioNota.Columns.Fk_TipoDisciplina & ") = 6 THEN 5 ELSE " & DALIDENT.HabilitacoesSecundarioNota.Columns.Fk_TipoDisciplina & " END AS " & DALIDENT.HabilitacoesSecundarioNota.Columns.Fk_TipoDisciplina, DALIDENT.HabilitacoesSecundarioNota.Columns.NotaFinal).From(DALIDENT.HabilitacoesSecundarioNota.Schema).Where(DALIDENT.HabilitacoesSecundarioNota.Columns.Fk_HabilitacoesSecundario).IsEqualTo(pkHabilitacao).OrderAsc(New String() {"CASE WHEN (" & DALIDENT.HabilitacoesSecundarioNota.Columns.Fk_TipoDisciplina & ") = 6 THEN 5 ELSE " & DALIDENT.HabilitacoesSecundarioNota.Columns.Fk_TipoDisciplina & " END"}).OrderDesc(DALIDENT.HabilitacoesSecundarioNota.Columns.NotaFinal).ExecuteDataSet.Tables(0)
      Dim NrhabilitacoesParaCalculo As Integer = 0
      Dim disciplinasEstrangeiras As Integer = 0
      Dim LinguaPortuguesa As Integer = 0
      Dim MATEMÁTICA As Integer = 0
      Dim Fisica_Quimica As Integer = 0
      Dim Biologia_Geologia As Integer = 0
      Dim somaNotas As Integer = 0
      Dim CumpreDisciplinaEstrangeira As Boolean = False
      Dim SomatorioMediasCursoCalcultoMedia As Integer = 0
      Dim PortuguesRauziSaid20 As Integer = 0

      For Each row As DataRow In dat.Rows
         Dim fkDisciplina = DataRows.Try(row, DALIDENT.HabilitacoesSecundarioNota.Columns.Fk_Disciplina, 0)
         Dim GrupoOpcaoDisciplinar = DataRows.Try(row, DALIDENT.HabilitacoesSecundarioNota.Columns.Fk_GrupoOpcaoDisciplinar, 0)
         Dim TipoDisciplina = DataRows.Try(row, DALIDENT.HabilitacoesSecundarioNota.Columns.Fk_TipoDisciplina, 0)
         Dim Valor = bd.CDouble(DataRows.Try(row, DALIDENT.HabilitacoesSecundarioNota.Columns.NotaFinal))
         ' Grades below 10 are dropped before any counting, so they never enter the sum, the
         ' counts or the discipline 1006 extra.
         If Valor < 10 Then
            Continue For
         End If
         ' The discipline 1006 grade is kept aside as an Integer. The same row is still counted by
         ' its type like any other row.
         If fkDisciplina = 1006 Then
            PortuguesRauziSaid20 = Valor
         End If
         Select Case TipoDisciplina
            Case 1
               ' A discipline 9 grade is added outside the cap of three type-1 grades. It is
               ' counted once, after the loop, through CumpreDisciplinaEstrangeira.
               If fkDisciplina = 9 Then
                  If Valor <> 0 And Valor > 9 Then
                     somaNotas += CInt(Valor)
                     SomatorioMediasCursoCalcultoMedia += CInt(Valor)
                     CumpreDisciplinaEstrangeira = True
                     Exit Select
                  End If
               End If
               If disciplinasEstrangeiras >= 3 Then
                  Exit Select
               End If
               disciplinasEstrangeiras += 1
               somaNotas += CInt(Valor)
               ' Discipline 20 still adds to somaNotas and disciplinasEstrangeiras, which give the
               ' returned average.
               If fkDisciplina <> 20 Then
                  SomatorioMediasCursoCalcultoMedia += CInt(Valor)
                  NrhabilitacoesParaCalculo += 1
               End If
            ' Types 2 and 3 keep one grade each and types 4 and 5 keep two each. At most 10 grades
            ' can count: 3 + 1 for discipline 9 + 1 + 1 + 2 + 2.
            Case 2
               If LinguaPortuguesa >= 1 Then
                  Exit Select
               End If
               LinguaPortuguesa += 1
               somaNotas += CInt(Valor)
               SomatorioMediasCursoCalcultoMedia += CInt(Valor)
            Case 3
               If MATEMÁTICA >= 1 Then
                  Exit Select
               End If
               MATEMÁTICA += 1
               somaNotas += CInt(Valor)
               SomatorioMediasCursoCalcultoMedia += CInt(Valor)
            Case 4
               If Fisica_Quimica >= 2 Then
                  Exit Select
               End If
               Fisica_Quimica += 1
               somaNotas += CInt(Valor)
               SomatorioMediasCursoCalcultoMedia += CInt(Valor)
            Case 5
               If Biologia_Geologia >= 2 Then
                  Exit Select
               End If
               Biologia_Geologia += 1
               somaNotas += CInt(Valor)
               SomatorioMediasCursoCalcultoMedia += CInt(Valor)
         End Select
      Next

      If CumpreDisciplinaEstrangeira Then
         disciplinasEstrangeiras += 1
         NrhabilitacoesParaCalculo += 1
      End If

      Dim Numberhabilitacoes = disciplinasEstrangeiras + LinguaPortuguesa + MATEMÁTICA + Fisica_Quimica + Biologia_Geologia
      Dim Numberhabilitacoes2 = NrhabilitacoesParaCalculo + LinguaPortuguesa + MATEMÁTICA + Fisica_Quimica + Biologia_Geologia

      ' Out of at most 10 countable grades, at least 9 are needed; otherwise the result is 0.
      If Numberhabilitacoes < 9 Then
         Return 0
      End If

      ' Example: a sum of 148 over 9 grades gives 16.444, which rounds to 16.4.
      Dim MediaRauzi = Math.Round(somaNotas / Numberhabilitacoes, 1, MidpointRounding.AwayFromZero)

      ' The discipline 1006 grade is added as one more grade, and the higher of the two averages
      ' wins. With a 1006 grade of 17, (148 + 17) / 10 = 16.5 beats 16.4, so 16.5 is returned.
      If PortuguesRauziSaid20 > 0 Then
         Dim MediaRauziSaid = Math.Round((somaNotas + PortuguesRauziSaid20) / (Numberhabilitacoes + 1), 1, MidpointRounding.AwayFromZero)
         If MediaRauziSaid > MediaRauzi Then
            Return MediaRauziSaid
         End If
      End If

      Return MediaRauzi

   End Function

   ''' <summary>
   ''' Selects and counts grades exactly as CalculaMediasCientificoOld does. Only the use of the
   ''' discipline 1006 grade differs, so any difference Run reports comes from that final blending
   ''' step.
   ''' </summary>
   Public Function CalculaMediasCientificoNew(ByVal pkHabilitacao As Integer) As Double

      Dim bd As New UtilService
      ' 20 DISCIPLINA DE ESTRANGEIROS
      Dim dat = DALIDENT.DB.Select(DALIDENT.HabilitacoesSecundarioNota.Columns.Fk_Disciplina, DALIDENT.HabilitacoesSecundarioNota.Columns.Fk_GrupoOpcaoDisciplinar, "CASE WHEN (" & DALIDENT.HabilitacoesSecundarioNota.Columns.Fk_TipoDisciplina & ") = 6 THEN 5 ELSE " & DALIDENT.HabilitacoesSecundarioNota.Columns.Fk_TipoDisciplina & " END AS " & DALIDENT.HabilitacoesSecundarioNota.Columns.Fk_TipoDisciplina, DALIDENT.HabilitacoesSecundarioNota.Columns.NotaFinal).From(DALIDENT.HabilitacoesSecundarioNota.Schema).Where(DALIDENT.HabilitacoesSecundarioNota.Columns.Fk_HabilitacoesSecundario).IsEqualTo(pkHabilitacao).OrderAsc(New String() {"CASE WHEN (" & DALIDENT.HabilitacoesSecundarioNota.Columns.Fk_TipoDisciplina & ") = 6 THEN 5 ELSE " & DALIDENT.HabilitacoesSecundarioNota.Columns.Fk_TipoDisciplina & " END"}).OrderDesc(DALIDENT.HabilitacoesSecundarioNota.Columns.NotaFinal).ExecuteDataSet.Tables(0)
      Dim NrhabilitacoesParaCalculo As Integer = 0
      Dim disciplinasEstrangeiras As Integer = 0
      Dim LinguaPortuguesa As Integer = 0
      Dim MATEMÁTICA As Integer = 0
      Dim Fisica_Quimica As Integer = 0
      Dim Biologia_Geologia As Integer = 0
      Dim somaNotas As Integer = 0
      Dim CumpreDisciplinaEstrangeira As Boolean = False
      Dim SomatorioMediasCursoCalcultoMedia As Integer = 0
      Dim PortuguesRauziSaid20 As Integer = 0

      For Each row As DataRow In dat.Rows
         Dim fkDisciplina = DataRows.Try(row, DALIDENT.HabilitacoesSecundarioNota.Columns.Fk_Disciplina, 0)
         Dim GrupoOpcaoDisciplinar = DataRows.Try(row, DALIDENT.HabilitacoesSecundarioNota.Columns.Fk_GrupoOpcaoDisciplinar, 0)
         Dim TipoDisciplina = DataRows.Try(row, DALIDENT.HabilitacoesSecundarioNota.Columns.Fk_TipoDisciplina, 0)
         Dim Valor = bd.CDouble(DataRows.Try(row, DALIDENT.HabilitacoesSecundarioNota.Columns.NotaFinal))
         If Valor < 10 Then
            Continue For
         End If
         If fkDisciplina = 1006 Then
            PortuguesRauziSaid20 = Valor
         End If
         Select Case TipoDisciplina
            Case 1
               If fkDisciplina = 9 Then
                  If Valor <> 0 And Valor > 9 Then
                     somaNotas += CInt(Valor)
                     SomatorioMediasCursoCalcultoMedia += CInt(Valor)
                     CumpreDisciplinaEstrangeira = True
                     Exit Select
                  End If
               End If
               If disciplinasEstrangeiras >= 3 Then
                  Exit Select
               End If
               disciplinasEstrangeiras += 1
               somaNotas += CInt(Valor)
               If fkDisciplina <> 20 Then
                  SomatorioMediasCursoCalcultoMedia += CInt(Valor)
                  NrhabilitacoesParaCalculo += 1
               End If
            Case 2
               If LinguaPortuguesa >= 1 Then
                  Exit Select
               End If
               LinguaPortuguesa += 1
               somaNotas += CInt(Valor)
               SomatorioMediasCursoCalcultoMedia += CInt(Valor)
            Case 3
               If MATEMÁTICA >= 1 Then
                  Exit Select
               End If
               MATEMÁTICA += 1
               somaNotas += CInt(Valor)
               SomatorioMediasCursoCalcultoMedia += CInt(Valor)
            Case 4
               If Fisica_Quimica >= 2 Then
                  Exit Select
               End If
               Fisica_Quimica += 1
               somaNotas += CInt(Valor)
               SomatorioMediasCursoCalcultoMedia += CInt(Valor)
            Case 5
               If Biologia_Geologia >= 2 Then
                  Exit Select
               End If
               Biologia_Geologia += 1
               somaNotas += CInt(Valor)
               SomatorioMediasCursoCalcultoMedia += CInt(Valor)
         End Select
      Next

      If CumpreDisciplinaEstrangeira Then
         disciplinasEstrangeiras += 1
         NrhabilitacoesParaCalculo += 1
      End If

      Dim Numberhabilitacoes = disciplinasEstrangeiras + LinguaPortuguesa + MATEMÁTICA + Fisica_Quimica + Biologia_Geologia
      Dim Numberhabilitacoes2 = NrhabilitacoesParaCalculo + LinguaPortuguesa + MATEMÁTICA + Fisica_Quimica + Biologia_Geologia

      If Numberhabilitacoes < 9 Then
         Return 0
      End If

      Dim media = Math.Round(somaNotas / Numberhabilitacoes, 1, MidpointRounding.AwayFromZero)

      ' The whole-number plain average is weighted twice and the whole-number average that
      ' includes the 1006 grade once. Example: a sum of 140 over 9 grades gives a media of 15.6.
      ' With a 1006 grade of 20, both whole averages are 16, and (32 + 16) / 3 = 16.0 beats 15.6.
      If PortuguesRauziSaid20 > 0 Then
         ' These two Math.Round calls have no digits argument, so they round to whole numbers.
         ' Example: a sum of 148 over 9 grades with a 1006 grade of 17 gives MediaDo12 =
         ' round(16.5) = 17 and MediaDoSeis = round(16.44) = 16. Then (2 × 16 + 17) / 3 = 16.3,
         ' which does not beat 16.4, so 16.4 is returned where the old function gives 16.5.
         Dim MediaDo12 = Math.Round((somaNotas + PortuguesRauziSaid20) / (Numberhabilitacoes + 1), MidpointRounding.AwayFromZero)
         Dim MediaDoSeis = Math.Round(somaNotas / Numberhabilitacoes, MidpointRounding.AwayFromZero)
         Dim DoubleMediaDoSeis = MediaDoSeis * 2
         Dim MediaDoMeiaEMeia = Math.Round((DoubleMediaDoSeis + MediaDo12) / 3, 1, MidpointRounding.AwayFromZero)
         ' The threshold is the one-decimal average returned below, not the whole-number
         ' MediaDoSeis.
         If MediaDoMeiaEMeia > media Then
            Return MediaDoMeiaEMeia
         End If
      End If

      ' Also returned when there is no 1006 grade of at least 10, matching the old function in
      ' that case.
      Return media

   End Function
#End Region

End Class

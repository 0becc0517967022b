' Reads each student's textbook records joined to their application, and attaches the matching
' textbook details from GetManuaisEscolares so every ManuaisAlunos carries a Manual. It also
' builds stock views. DevMovimentosGlobal merges per-textbook date dictionaries from
' GetManuaisStock into one timeline. DevListaManuaisAlunoIguais and DevDicRegistoManuaisIguais
' gather student records or entry/exit registrations across textbooks that share the same
' IDManual. DevListaMovimentosEntradasSaidasMan turns entry/exit registrations into
' InfoManuaisStock rows, and IsRegManual recognises those rows by the descriptions given to them.
Imports ManuaisEscolares.Models
Imports InovarDal
Imports System.Linq
Imports System.Data.SqlClient
Imports SubSonic
Imports MilaLia.Core
Imports MilaLia.Core.Shared
Imports MilaLia.Core.Extensions

Namespace Services
    Partial Public Class ManuaisGeral

        ''' <summary>
        ''' Devolve os Manuais Alunos.
        ''' </summary>
        Public Function GetManuaisAlunos() As List(Of ManuaisAlunos)
            Dim LstManuaisAlunos As New List(Of ManuaisAlunos)
            ' The inner join on the application key drops any student textbook record whose
            ' application row is missing. Each returned row therefore carries the class, year and
            ' student keys read further down.
            Dim Dt As DataTable = DALSASE.DB.Select(DALSASE.ManualEscolarAluno.Columns.Pk_ManualEscolarAluno,
                                        DALSASE.ManualEscolarAluno.Columns.Fk_ManualEscolarAnoLetivo,
                                        DALSASE.ManualEscolarAluno.Columns.Data,
                                        DALSASE.ManualEscolarAluno.Columns.Turma,
                                        DALSASE.ManualEscolarAluno.Columns.Fk_Estado,
                                        DALSASE.ManualEscolarAluno.Columns.Valor,
                                        DALSASE.ManualEscolarAluno.Columns.Subsidio,
                                        DALSASE.ManualEscolarAluno.Columns.Devolucao,
                                        DALSASE.ManualEscolarAluno.Columns.NRegisto,
                                        DALSASE.Candidatura.Columns.Fk_Turma,
                                        DALSASE.Candidatura.Columns.Fk_Ano,
                                        DALSASE.Candidatura.Columns.Fk_Aluno,
                                        DALSASE.ManualEscolarAluno.Columns.Fk_Candidatura,
                                        DALSASE.ManualEscolarAluno.Columns.Bolsa) _
                            .From(DALSASE.ManualEscolarAluno.Schema).InnerJoin(DALSASE.Candidatura.Pk_CandidaturaColumn, DALSASE.ManualEscolarAluno.Fk_CandidaturaColumn) _
                                    .ExecuteDataSet().Tables(0)

            Dt.UnNullify()

            If Dt.Rows.Count > 0 Then
                ' Collects the year-textbook ids that appear in the result, so that
                ' GetManuaisEscolares is asked only for the textbooks actually referenced by these
                ' rows.
                Dim lstMan = Dt.Select() _
                    .Distinct(DALSASE.ManualEscolarAluno.Columns.Fk_ManualEscolarAnoLetivo) _
                    .ToList()

                Dim lstManuais = GetManuaisEscolares(lstMan)

                Dim Ma As ManuaisAlunos

                For Each dr As DataRow In Dt.Rows
                    Dim IdManualEscolarAnoLetivo = dr.Try(DALSASE.ManualEscolarAluno.Columns.Fk_ManualEscolarAnoLetivo, 0)

                    ' Each row is matched to its textbook by the year-textbook id read from that
                    ' same row, so rows for different textbooks get different Manual objects.
                    Dim Man As Manual = lstManuais.Find(Function(x) x.ID_ManualEscolarAnoLetivo = IdManualEscolarAnoLetivo)
                    If Man Is Nothing Then
                        ' When no textbook matches, a blank Manual with id 0 is used. Because the
                        ' constructor below passes Man.ID_ManualEscolarAnoLetivo, a row whose id
                        ' is 7 but has no match ends up with year-textbook id 0, not 7.
                        Man = New Manual(0, "", "", "", "", "", 0, "", 0, 0, 0, 0, True, 0, False, False, 0, 0, True)
                    End If

                    Dim Pk_ManualEscolarAluno As Integer = dr.Try(DALSASE.ManualEscolarAluno.Columns.Pk_ManualEscolarAluno, CInt(0))
                    Dim NResgito As Integer = dr.Try(DALSASE.ManualEscolarAluno.Columns.NRegisto, CInt(0))

                    ' Columns that are absent or unreadable fall back to these defaults: 1 January
                    ' 1900 for the record and return dates, an empty class, 0 for numbers and
                    ' False for the flags.
                    Ma = New ManuaisAlunos(Pk_ManualEscolarAluno, NResgito, dr.Try(DALSASE.ManualEscolarAluno.Columns.Data, New Date(1900, 1, 1)),
                                       Man,
                                       dr.Try(DALSASE.ManualEscolarAluno.Columns.Turma, ""),
                                       dr.Try(DALSASE.ManualEscolarAluno.Columns.Fk_Estado, CInt(0)),
                                       dr.Try(DALSASE.ManualEscolarAluno.Columns.Valor, CDbl(0)),
                                       dr.Try(DALSASE.ManualEscolarAluno.Columns.Subsidio, False),
                                       dr.Try(DALSASE.ManualEscolarAluno.Columns.Devolucao, New Date(1900, 1, 1)),
                                       dr.Try(DALSASE.ManualEscolarAluno.Columns.Fk_Candidatura, CInt(0)),
                                       Man.ID_ManualEscolarAnoLetivo,
                                       dr.Try(DALSASE.ManualEscolarAluno.Columns.Bolsa, False))

                    ' The class, year and student keys come from the joined application row and
                    ' are not constructor arguments, so they are set after construction.
                    Ma.FK_Turma = dr.Try(DALSASE.Candidatura.Columns.Fk_Turma, 0)
                    Ma.FK_Ano = dr.Try(DALSASE.Candidatura.Columns.Fk_Ano, 0)
                    Ma.FK_Aluno = dr.Try(DALSASE.Candidatura.Columns.Fk_Aluno, 0)

                    LstManuaisAlunos.Add(Ma)
                Next
            End If


            Return LstManuaisAlunos
        End Function

        ''' <summary>
        ''' Devolve os Manuais Alunos pelo IdManual.
        ''' </summary>
        Public Function GetManuaisAlunosIdManual(IdManualEscolarAnoLetivo As Integer) As List(Of ManuaisAlunos)
            Dim GetManuaisAlunos As New List(Of ManuaisAlunos)
            ' Same query as GetManuaisAlunos, with an extra filter on the year-textbook id. Every
            ' returned row therefore belongs to that one textbook.
            Dim Dt As DataTable = DALSASE.DB.Select(DALSASE.ManualEscolarAluno.Columns.Pk_ManualEscolarAluno,
                                        DALSASE.ManualEscolarAluno.Columns.Fk_ManualEscolarAnoLetivo,
                                        DALSASE.ManualEscolarAluno.Columns.Data,
                                        DALSASE.ManualEscolarAluno.Columns.Turma,
                                        DALSASE.ManualEscolarAluno.Columns.Fk_Estado,
                                        DALSASE.ManualEscolarAluno.Columns.Valor,
                                        DALSASE.ManualEscolarAluno.Columns.Subsidio,
                                        DALSASE.ManualEscolarAluno.Columns.Devolucao,
                                        DALSASE.ManualEscolarAluno.Columns.NRegisto,
                                        DALSASE.Candidatura.Columns.Fk_Turma,
                                        DALSASE.Candidatura.Columns.Fk_Ano,
                                        DALSASE.Candidatura.Columns.Fk_Aluno,
                                        DALSASE.ManualEscolarAluno.Columns.Fk_Candidatura,
                                        DALSASE.ManualEscolarAluno.Columns.Bolsa) _
                            .From(DALSASE.ManualEscolarAluno.Schema).InnerJoin(DALSASE.Candidatura.Pk_CandidaturaColumn, DALSASE.ManualEscolarAluno.Fk_CandidaturaColumn).Where(DALSASE.ManualEscolarAluno.Columns.Fk_ManualEscolarAnoLetivo).IsEqualTo(IdManualEscolarAnoLetivo) _
                                    .ExecuteDataSet().Tables(0)

            Dt.UnNullify()

            If Dt.Rows.Count > 0 Then
                Dim lstMan = Dt.Select() _
                    .Distinct(DALSASE.ManualEscolarAluno.Columns.Fk_ManualEscolarAnoLetivo) _
                    .ToList()

                Dim lstManuais = GetManuaisEscolares(lstMan)

                Dim Ma As ManuaisAlunos

                For Each dr As DataRow In Dt.Rows
                    ' The lookup uses the parameter, not the row's column. Since the query already
                    ' filtered on that id, this gives the same Manual for every row.
                    Dim Man As Manual = lstManuais.Find(Function(x) x.ID_ManualEscolarAnoLetivo = IdManualEscolarAnoLetivo)
                    If Man Is Nothing Then
                        Man = New Manual(0, "", "", "", "", "", 0, "", 0, 0, 0, 0, True, 0, False, False, 0, 0, True)
                    End If

                    Dim Pk_ManualEscolarAluno As Integer = dr.Try(DALSASE.ManualEscolarAluno.Columns.Pk_ManualEscolarAluno, CInt(0))
                    Dim NResgito As Integer = dr.Try(DALSASE.ManualEscolarAluno.Columns.NRegisto, CInt(0))

                    Ma = New ManuaisAlunos(Pk_ManualEscolarAluno, NResgito, dr.Try(DALSASE.ManualEscolarAluno.Columns.Data, New Date(1900, 1, 1)),
                                       Man,
                                       dr.Try(DALSASE.ManualEscolarAluno.Columns.Turma, ""),
                                       dr.Try(DALSASE.ManualEscolarAluno.Columns.Fk_Estado, CInt(0)),
                                       dr.Try(DALSASE.ManualEscolarAluno.Columns.Valor, CDbl(0)),
                                       dr.Try(DALSASE.ManualEscolarAluno.Columns.Subsidio, False),
                                       dr.Try(DALSASE.ManualEscolarAluno.Columns.Devolucao, New Date(1900, 1, 1)),
                                       dr.Try(DALSASE.ManualEscolarAluno.Columns.Fk_Candidatura, CInt(0)),
                                       Man.ID_ManualEscolarAnoLetivo,
                                       dr.Try(DALSASE.ManualEscolarAluno.Columns.Bolsa, False))

                    Ma.FK_Turma = dr.Try(DALSASE.Candidatura.Columns.Fk_Turma, 0)
                    Ma.FK_Ano = dr.Try(DALSASE.Candidatura.Columns.Fk_Ano, 0)
                    Ma.FK_Aluno = dr.Try(DALSASE.Candidatura.Columns.Fk_Aluno, 0)

                    GetManuaisAlunos.Add(Ma)
                Next
            End If


            Return GetManuaisAlunos
        End Function


        ''' <summary>
        ''' Combines the movements of several textbooks into one dictionary keyed by date, with the
        ''' lists from every textbook merged under a shared date.
        ''' </summary>
        Public Function DevMovimentosGlobal(LstMan As List(Of Manual)) As Dictionary(Of Date, List(Of InfoManuaisStock))
            Dim Dic As New Dictionary(Of Date, List(Of InfoManuaisStock))

            For Each Man In LstMan
                Dim Aux = GetManuaisStock(Man)

                For Each kpv In Aux
                    Dim Data = kpv.Key
                    Dim List = kpv.Value

                    If Not Dic.ContainsKey(Data) Then
                        ' The first list seen for a date is stored as is. Later textbooks with the
                        ' same date append into that same list object, so the list returned by
                        ' GetManuaisStock for an earlier textbook grows as well.
                        Dic.Add(Data, List)
                    Else
                        Dic(Data).AddRange(List)
                    End If
                Next
            Next

            ' Rebuilds the dictionary by inserting entries in ascending date order, so that
            ' enumerating the result walks dates from oldest to newest.
            Dic = (From kvp As KeyValuePair(Of Date, List(Of InfoManuaisStock)) In Dic
                     Order By kvp.Key
                     Select kvp).ToDictionary(Function(kvp) kvp.Key, Function(kvp) kvp.Value)

            Return Dic
        End Function

        ''' <summary>
        ''' Loads every student textbook record, then keeps those whose textbook is in the list from
        ''' ProcuraManuaisIguais, grouped in the order of that list.
        ''' </summary>
        Public Function DevListaManuaisAlunoIguais(PK_ManualEscolarAnoLetivo As Integer) As List(Of ManuaisAlunos)
            Dim lstManAlunos = GetManuaisAlunos()

            Dim lstFin As New List(Of ManuaisAlunos)
            Dim LstManIguais = ProcuraManuaisIguais(PK_ManualEscolarAnoLetivo)

            For index = 0 To LstManIguais.Count - 1
                ' The loop runs over the lookup result by index. Example: if the lookup returns
                ' ids 10 and 11, all records for textbook 10 come first, followed by those for 11.
                Dim lstAux = lstManAlunos.FindAll(Function(x) x.Manual.ID_ManualEscolarAnoLetivo = LstManIguais.Item(index).ID_ManualEscolarAnoLetivo)
                lstFin.AddRange(lstAux)
            Next

            Return lstFin
        End Function

        Public Function DevDicRegistoManuaisIguais() As Dictionary(Of Integer, List(Of RegEntradaSaidaMan))
            ' An empty id list is passed here to load all textbooks. Every one of them is checked
            ' for equivalents below.
            Dim LstMan = GetManuaisEscolares(New List(Of Integer))
            Dim LstManRegEntradaSaida = ListarRegEntradasSaidasMan()

            Dim Dic As New Dictionary(Of Integer, List(Of RegEntradaSaidaMan))

            For Each Man In LstMan
                ' Equivalent textbooks are the same textbook (IDManual); the textbook itself is left
                ' out. A textbook with no equivalents never gets a key.
                Dim LstManIguais = LstMan.FindAll(Function(x) x.IDManual = Man.IDManual And x.ID_ManualEscolarAnoLetivo <> Man.ID_ManualEscolarAnoLetivo)
                For index = 0 To LstManIguais.Count - 1
                    ' Registrations are taken from the equivalent textbook, not from Man itself.
                    Dim LstRegistos = LstManRegEntradaSaida.FindAll(Function(x) x.ID_ManualEscolarAnoLetivo = LstManIguais.Item(index).ID_ManualEscolarAnoLetivo)

                    ' The key is the textbook being examined, while the value holds its
                    ' equivalents' registrations. Example: textbooks 10 and 11 share IDManual 5,
                    ' so key 10 gets 11's registrations and key 11 gets 10's. A key is created
                    ' even when its equivalent has no registrations.
                    Dim key = Man.ID_ManualEscolarAnoLetivo
                    If Not Dic.ContainsKey(key) Then
                        ' FindAll returns a new list, so the later AddRange calls for the same key
                        ' extend only this dictionary entry.
                        Dic.Add(key, LstRegistos)
                    Else
                        Dic(key).AddRange(LstRegistos)
                    End If
                Next
            Next

            Return Dic
        End Function

        ''' <summary>
        ''' Converts entry/exit registrations for the given year-textbook ids into stock movement
        ''' rows, newest first.
        ''' </summary>
        Public Function DevListaMovimentosEntradasSaidasMan(LidsManualEscolarAnoLetivo As List(Of Integer)) As List(Of InfoManuaisStock)
            Dim LstMovimentos As New List(Of InfoManuaisStock)

            ' Returning early on an empty id list avoids building an IN clause with nothing inside
            ' it.
            If LidsManualEscolarAnoLetivo.Count = 0 Then Return LstMovimentos

            Dim sqlTemp As String = DALSASE.DB.Select().From(DALSASE.RegistoManualEntradaSaida.Schema).BuildSqlStatement
            ' The WHERE and ORDER BY clauses are appended as text to the generated SELECT. They
            ' therefore rely on that statement ending without its own WHERE or ORDER BY.
            sqlTemp &= " Where " & DALSASE.RegistoManualEntradaSaida.Columns.Fk_ManualEscolarAnoLetivo & " in " & BuildIN(LidsManualEscolarAnoLetivo, "")
            sqlTemp &= " Order by " & DALSASE.RegistoManualEntradaSaida.Columns.DataMovimento & " desc"
            Dim dt As DataTable = Q(BdItem.PostgreST, sqlTemp, SQL.EmptyParam)

            ' Placeholder date put into whichever of the two date fields does not apply to the
            ' movement type.
            Dim dataDevolucao As New Date(1900, 1, 1)

            For Each dr As DataRow In dt.Rows
                Dim fkManualEscolarAnoLetivo As Integer = dr.Try(DALSASE.RegistoManualEntradaSaida.Columns.Fk_ManualEscolarAnoLetivo, 0)
                Dim dataMovimento As Date = dr.Try(DALSASE.RegistoManualEntradaSaida.Columns.DataMovimento, New Date(1900, 1, 1))
                Dim TipoMovimento As String = dr.Try(DALSASE.RegistoManualEntradaSaida.Columns.TipoMovimento, "")
                Dim Quantidade As Integer = dr.Try(DALSASE.RegistoManualEntradaSaida.Columns.Quantidade, 0)

                Dim obj As New InfoManuaisStock

                obj.QtEntrada = 0
                obj.QtSaida = 0

                ' An entry stores its movement date in Devolucao and a placeholder in Data. This
                ' mirrors an exit, so the two kinds of movement sit in different date fields.
                If TipoMovimento = "Entrada" Then
                    obj.QtEntrada = Quantidade
                    obj.Devolucao = dataMovimento
                    obj.Data = dataDevolucao
                    obj.NomeAlunoOuDescricao = "Entrada Manual"
                End If
                ' Both spellings of the exit type are accepted. A row whose type is neither entry
                ' nor exit is still added, with both quantities at 0 and no description.
                If TipoMovimento = "Saida" Or TipoMovimento = "Saída" Then
                    obj.QtSaida = Quantidade
                    obj.Data = dataMovimento
                    obj.Devolucao = dataDevolucao
                    obj.NomeAlunoOuDescricao = "Saída Manual"
                End If

                LstMovimentos.Add(obj)
            Next

            Return LstMovimentos
        End Function

        ''' <summary>
        ''' Recognises rows made by DevListaMovimentosEntradasSaidasMan by the exact descriptions
        ''' set there. Changing those strings in one place but not the other stops the match.
        ''' </summary>
        Private Function IsRegManual(obj As InfoManuaisStock) As Boolean
            Return obj.NomeAlunoOuDescricao = "Entrada Manual" Or obj.NomeAlunoOuDescricao = "Saída Manual"
        End Function

    End Class
End Namespace

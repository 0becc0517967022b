' Builds a per-day view of stock movements for a school manual and provides the lookups and
' maintenance it relies on. GetManuaisStock merges student loan records with direct entry/exit
' register rows and labels student rows with names from GetAlunosComEstesManuais. That method
' reads student ids through Candidatura in the Inovar54 database, then names from IdentAluno in
' the Ident database. The ListarRegEntradasSaidasMan overloads read the register table newest
' first, for all manual years, for one, or for a list of them. A separate group of methods reads,
' checks, deletes and batch-saves manual states.
Imports InovarDal
Imports InovarDal.DALSASE
Imports InovarDal.DALIDENT
Imports ManuaisEscolares.Models
Imports MilaLia.Core
Imports MilaLia.Core.Shared
Imports MilaLia.Core.Extensions.Data
Imports MilaLia.Core.Extensions.Collections



Namespace Services

    Partial Public Class ManuaisGeral

#Region "Stock Manuais"

        ''' <summary>
        ''' Returns the movements affecting the given manual's stock, keyed by calendar day. A
        ''' student record becomes up to two rows, one on its hand-out date and one on its return
        ''' date, while register rows keep their own quantities. Each row's Stock is that row's
        ''' QtEntrada minus QtSaida, not a running balance.
        ''' </summary>
        Function GetManuaisStock(ByVal Manual As Manual) As Dictionary(Of Date, List(Of InfoManuaisStock))

            Dim ListaFinal As New List(Of InfoManuaisStock)

            ' Registos de recolhas e entradas manuais 
            Dim listamaniguais As List(Of ManuaisAlunos) = DevListaManuaisAlunoIguais(Manual.ID_ManualEscolarAnoLetivo)

            'ID MANUAL ESCOLAR ANO LETIVO
            Dim lidsManualEscolarAnoLetivo As List(Of Integer) = (From c In listamaniguais
                                      Select c.Manual.ID_ManualEscolarAnoLetivo).Distinct.ToList

            ' Seleciona os nomes dos alunos
            Dim dicAlunosNome As Dictionary(Of Integer, String) = GetAlunosComEstesManuais(lidsManualEscolarAnoLetivo)

            If listamaniguais.Count > 0 Then
                For Each man In listamaniguais
                    Dim idCandid As Integer = man.IdCandidatura
                    Dim data As Date = man.Data
                    Dim dataRecolha As Date = man.Devolucao
                    Dim fkmanualAnolet As Integer = man.Manual.ID_ManualEscolarAnoLetivo
                    Dim idaluno As Integer = man.FK_Aluno
                    ' A student whose name was not found gets an empty name instead of a
                    ' missing-key error.
                    Dim NomeAluno As String = dicAlunosNome.Try(idaluno, "")
                    Dim isprofissional As Boolean = man.Manual.Profissional

                    ' Quantities start at zero here; the grouping loop below sets them from the
                    ' two dates.
                    ListaFinal.Add(New InfoManuaisStock(fkmanualAnolet, idCandid, idaluno, NomeAluno, data, 0, 0, 0, dataRecolha))
                Next
            End If

            ' Entradas e saidas diretas de manuais
            Dim dicEntrSaidasREgistoManual As Dictionary(Of Integer, List(Of RegEntradaSaidaMan)) = DevDicRegistoManuaisIguais()

            ' Try yields Nothing when the manual has no register entries, which skips the whole
            ' block below.
            Dim listaregistosman As List(Of RegEntradaSaidaMan) = dicEntrSaidasREgistoManual.Try(Manual.ID_ManualEscolarAnoLetivo, Nothing)

            If listaregistosman IsNot Nothing Then

                ' Listar os id dos manuais escolares (ano letivo) dos registos
                Dim lidsregistoman As List(Of Integer) = (From c In listaregistosman
                                          Select c.ID_ManualEscolarAnoLetivo).Distinct.ToList


                ' Entradas e saidas de registo
                Dim listaPasso2Regman As List(Of InfoManuaisStock) = DevListaMovimentosEntradasSaidasMan(lidsregistoman)

                ListaFinal.AddRange(listaPasso2Regman)

            End If

            ' Sorting by Data sets the order of rows inside each day's list; the day keys
            ' themselves are reordered again at the end.
            ListaFinal = (From c In ListaFinal
                         Order By c.Data Ascending).ToList

            Dim listafiltrada As New Dictionary(Of Date, List(Of InfoManuaisStock))
            ' 1900-01-01 is the default the register readers in this file give a missing
            ' DataMovimento, so that date is never opened as a day from Data.
            Dim UnNullDate As New Date(1900, 1, 1)

            For Each l In ListaFinal
                ' se na linha de data saida só estão movimentos de regsito manual adicionar normalmente 

                If Not listafiltrada.ContainsKey(l.Data) And Not l.Data = UnNullDate Then
                    Dim listaDoDia As New List(Of InfoManuaisStock)
                    listafiltrada.Add(l.Data, listaDoDia)
                End If

                ' Se existe data saida adicionar que é utilizada na data recolha 

                If (Not listafiltrada.ContainsKey(l.Devolucao)) And l.Devolucao > l.Data Then
                    Dim listaDoDia As New List(Of InfoManuaisStock)
                    ' A return date only opens its own day when it falls after the hand-out date.
                    ' A row can still be placed on an earlier Devolucao if another row already
                    ' opened that day.
                    listafiltrada.Add(l.Devolucao, listaDoDia)
                End If


                ' Caso as duas datas sejam diferentes 
                If listafiltrada.ContainsKey(l.Data) And Not l.Devolucao = l.Data Then
                    ' When the two dates differ, a copy goes on the Data day. For a student record
                    ' this copy counts the book leaving stock: QtSaida 1 and Stock -1.
                    Dim entrada As New InfoManuaisStock(l)
                    If Not IsRegManual(l) Then
                        entrada.QtEntrada = 0
                        entrada.QtSaida = 1
                    End If

                    entrada.Stock = entrada.QtEntrada - entrada.QtSaida
                    listafiltrada(l.Data).Add(entrada)
                End If

                If listafiltrada.ContainsKey(l.Devolucao) And Not l.Devolucao = l.Data Then
                    ' The matching copy on the return day counts the book coming back: QtEntrada 1
                    ' and Stock 1. A student record handed out on day A and returned on a later
                    ' day B therefore adds -1 to day A's list and +1 to day B's list.
                    Dim saidda As New InfoManuaisStock(l)
                    If Not IsRegManual(l) Then
                        saidda.QtEntrada = 1
                        saidda.QtSaida = 0
                    End If

                    saidda.Stock = saidda.QtEntrada - saidda.QtSaida
                    listafiltrada(l.Devolucao).Add(saidda)
                End If


                ' Caso as datas sejam iguais 
                If listafiltrada.ContainsKey(l.Data) And l.Data = l.Devolucao Then

                    ' A same-day record goes in as the original object, not a copy. A student
                    ' record gets entry and exit both set to 1, so its Stock is 0.
                    If Not IsRegManual(l) Then
                        l.QtSaida = 1
                        l.QtEntrada = 1
                    End If


                    l.Stock = l.QtEntrada - l.QtSaida
                    listafiltrada(l.Data).Add(l)
                End If

            Next


            ' Rebuilds the dictionary, inserting the days in ascending date order.
            listafiltrada = (From c In listafiltrada
                            Order By c.Key).ToDictionary(Function(a) a.Key, Function(b) b.Value)

            Return listafiltrada

        End Function

#Region "Entrada e Saidas Manuais"
        ''' <summary>
        ''' Returns every register row, newest DataMovimento first.
        ''' </summary>
        Function ListarRegEntradasSaidasMan() As List(Of RegEntradaSaidaMan)

            Dim q As SubSonic.SqlQuery = DALSASE.DB.Select().From(RegistoManualEntradaSaida.Schema)
            Dim dt As DataTable = q.OrderDesc(RegistoManualEntradaSaida.Columns.DataMovimento).ExecuteDataSet.Tables(0)


            ' para linha
            Dim lista As New List(Of RegEntradaSaidaMan)
            For Each r As DataRow In dt.Rows
                ' Missing column values default to 0, 1900-01-01 or an empty string; the other two
                ' overloads use the same defaults.
                Dim PK_RegManual As Integer = r.Try(RegistoManualEntradaSaida.Columns.Pk_RegistoManualEntradaSaida, 0)
                Dim FKmanualAnoLetivo As Integer = r.Try(RegistoManualEntradaSaida.Columns.Fk_ManualEscolarAnoLetivo, 0)
                Dim DataMov As Date = r.Try(RegistoManualEntradaSaida.Columns.DataMovimento, New Date(1900, 1, 1))
                Dim TipoMov As String = r.Try(RegistoManualEntradaSaida.Columns.TipoMovimento, "")
                Dim QTDmov As Integer = r.Try(RegistoManualEntradaSaida.Columns.Quantidade, 0)

                Dim RegMov As New RegEntradaSaidaMan(PK_RegManual, DataMov, QTDmov, TipoMov, FKmanualAnoLetivo)
                lista.Add(RegMov)
            Next


            Return lista
        End Function

        ''' <summary>
        ''' Works like the parameterless overload but keeps only rows for this manual's year id.
        ''' </summary>
        Function ListarRegEntradasSaidasMan(ByVal Manual As Manual) As List(Of RegEntradaSaidaMan)

            Dim q As SubSonic.SqlQuery = DALSASE.DB.Select().From(RegistoManualEntradaSaida.Schema).Where(RegistoManualEntradaSaida.Columns.Fk_ManualEscolarAnoLetivo).IsEqualTo(Manual.ID_ManualEscolarAnoLetivo)
            Dim dt As DataTable = q.OrderDesc(RegistoManualEntradaSaida.Columns.DataMovimento).ExecuteDataSet.Tables(0)


            ' para linha
            Dim lista As New List(Of RegEntradaSaidaMan)
            For Each r As DataRow In dt.Rows
                Dim PK_RegManual As Integer = r.Try(RegistoManualEntradaSaida.Columns.Pk_RegistoManualEntradaSaida, 0)
                Dim FKmanualAnoLetivo As Integer = r.Try(RegistoManualEntradaSaida.Columns.Fk_ManualEscolarAnoLetivo, 0)
                Dim DataMov As Date = r.Try(RegistoManualEntradaSaida.Columns.DataMovimento, New Date(1900, 1, 1))
                Dim TipoMov As String = r.Try(RegistoManualEntradaSaida.Columns.TipoMovimento, "")
                Dim QTDmov As Integer = r.Try(RegistoManualEntradaSaida.Columns.Quantidade, 0)

                Dim RegMov As New RegEntradaSaidaMan(PK_RegManual, DataMov, QTDmov, TipoMov, FKmanualAnoLetivo)
                lista.Add(RegMov)
            Next


            Return lista
        End Function


        Function ListarRegEntradasSaidasMan(ByVal LidsManuaisEcolarAnoLetivo As List(Of Integer)) As List(Of RegEntradaSaidaMan)

            Dim lista As New List(Of RegEntradaSaidaMan)
            ' An empty id list returns an empty list without running any query.
            If LidsManuaisEcolarAnoLetivo.Count = 0 Then Return lista

            Dim strSql As String = DALSASE.DB.Select().From(RegistoManualEntradaSaida.Schema).BuildSqlStatement
            ' The IN clause is appended as text to the SubSonic-built select, and the result is
            ' read through SQL.Q against the Inovar54 connection.
            strSql &= " Where " & RegistoManualEntradaSaida.Columns.Fk_ManualEscolarAnoLetivo & " in " & Utils.BuildIN(LidsManuaisEcolarAnoLetivo, "")
            strSql &= " Order by " & RegistoManualEntradaSaida.Columns.DataMovimento & " desc"
            Dim dt As DataTable = SQL.Q(BdItem.Inovar54, strSql, SQL.EmptyParam)


            ' para linha
            For Each r As DataRow In dt.Rows
                Dim PK_RegManual As Integer = r.Try(RegistoManualEntradaSaida.Columns.Pk_RegistoManualEntradaSaida, 0)
                Dim FKmanualAnoLetivo As Integer = r.Try(RegistoManualEntradaSaida.Columns.Fk_ManualEscolarAnoLetivo, 0)
                Dim DataMov As Date = r.Try(RegistoManualEntradaSaida.Columns.DataMovimento, New Date(1900, 1, 1))
                Dim TipoMov As String = r.Try(RegistoManualEntradaSaida.Columns.TipoMovimento, "")
                Dim QTDmov As Integer = r.Try(RegistoManualEntradaSaida.Columns.Quantidade, 0)

                Dim RegMov As New RegEntradaSaidaMan(PK_RegManual, DataMov, QTDmov, TipoMov, FKmanualAnoLetivo)
                lista.Add(RegMov)
            Next

            Return lista
        End Function

#End Region

        ' Em manuais ESTADO
        Function GetEstados() As List(Of EstadoManuais)
            Dim lista As New List(Of EstadoManuais)

            Dim dt As DataTable = DALSASE.DB.Select(EstadoManual.Columns.Pk_EstadoManual,
                                            EstadoManual.Columns.Descricao,
                                            EstadoManual.Columns.Activo).From(EstadoManual.Schema).ExecuteDataSet.Tables(0)
            ' Nulls are cleared before reading. Activo still falls back to True if a row has no
            ' value for it.
            dt.UnNullify

            For Each r As DataRow In dt.Rows
                Dim id As Integer = r.Try(EstadoManual.Columns.Pk_EstadoManual, 0)
                Dim descricao As String = r.Try(EstadoManual.Columns.Descricao, "")
                Dim Activo As Boolean = r.Try(EstadoManual.Columns.Activo, True)

                lista.Add(New EstadoManuais(id, descricao, Activo))
            Next

            Return lista
        End Function

        Function CheckPodeApagarEstadoManual(ByVal idestado As Integer) As Boolean
            ' True only when no student manual row references this state.
            Return DALSASE.DB.Select(ManualEscolarAluno.Columns.Pk_ManualEscolarAluno).From(ManualEscolarAluno.Schema).Where(ManualEscolarAluno.Columns.Fk_Estado).IsEqualTo(idestado).ExecuteDataSet.Tables(0).Rows.Count = 0

        End Function

        Sub ApagaEstado(idestado As Integer)
            ' Deletes the state without any usage check of its own; CheckPodeApagarEstadoManual is
            ' the separate test for that.
            EstadoManual.Delete(idestado)
        End Sub


        Sub SaveEstados(ByVal lestados As List(Of EstadoManuais))
            Dim list As New EstadoManualCollection

            For Each l In lestados
                ' Each state is built from its IdEstado before its Descricao and Activo are
                ' overwritten. All of them are then written together by BatchSave.
                Dim est As New EstadoManual(l.IdEstado)
                est.Descricao = l.Descricao
                est.Activo = l.Activo

                list.Add(est)
            Next

            list.BatchSave
        End Sub

#End Region

        ' APAGA TODOS OS REGISTOS ASSOCIADOS A ESTE MANUAL
        Function RemomeLigacaoRegEntradaSaidaManual(ByVal Man As Manual) As Boolean

            Dim DtRecs As DataTable
            Try
                ' Reads only the keys of this manual year's register rows, then deletes the rows
                ' one by one by key.
                DtRecs = DALSASE.DB.Select(RegistoManualEntradaSaida.Columns.Pk_RegistoManualEntradaSaida).From(RegistoManualEntradaSaida.Schema).Where(RegistoManualEntradaSaida.Columns.Fk_ManualEscolarAnoLetivo).IsEqualTo(Man.ID_ManualEscolarAnoLetivo).ExecuteDataSet.Tables(0)

                For Each L2 As DataRow In DtRecs.Rows
                    RegistoManualEntradaSaida.Delete(L2.Try(RegistoManualEntradaSaida.Columns.Pk_RegistoManualEntradaSaida, 0))
                Next
                Return True
            Catch ex As Exception
                ' Any exception during the read or the deletes is caught and reported only as
                ' False.
                Return False
            End Try

        End Function


        ''' <summary>
        ''' Other manual years matching this one on trimmed discipline name, class year and DGIDC
        ''' code (Codigo); Manual holds the discipline as its name. The manual itself is excluded.
        ''' An unknown id gives an empty list.
        ''' </summary>
        Function ProcuraManuaisIguais(ByVal PK_ManualEscolarAnoLetivo As Integer) As List(Of Manual)
            Dim ManualIgual As Manual
            Dim ListaFinal As New List(Of Manual)
            ' Procura na lista de manuais outro manual com similaridade total 
            Dim listaManuais As List(Of Manual) = GetManuaisEscolares(New List(Of Integer))
            ManualIgual = listaManuais.Find(Function(c) (c.ID_ManualEscolarAnoLetivo = PK_ManualEscolarAnoLetivo))
            If ManualIgual Is Nothing Then
                Return ListaFinal
            End If

            ' Disciplina is trimmed on both sides, so leading or trailing spaces do not prevent a
            ' match.
            ListaFinal = listaManuais.FindAll(Function(c) ((c.ID_ManualEscolarAnoLetivo <> PK_ManualEscolarAnoLetivo) AndAlso
                                                            c.Disciplina.Trim = ManualIgual.Disciplina.Trim AndAlso
                                                            c.Fk_AnoEscolar = ManualIgual.Fk_AnoEscolar AndAlso
                                                            c.Codigo = ManualIgual.Codigo))
            Return ListaFinal
        End Function

        ''' <summary>
        ''' Maps IdentAluno primary keys to names read from the Ident database. Ids with no matching
        ''' row are absent from the result.
        ''' </summary>
        Function GetDicNomeAlunosPorCandidaturas(ByVal lids As List(Of Integer)) As Dictionary(Of Integer, String)

            Dim dic As New Dictionary(Of Integer, String)
            If lids.Count = 0 Then Return dic

            Dim dados As DadosAluno
            Dim strSql As String
            strSql = DALIDENT.DB.Select(IdentAluno.Columns.Pk_IdentAluno, IdentAluno.Columns.Nome).From(IdentAluno.Schema).BuildSqlStatement
            If lids.Count > 0 Then
                strSql &= "WHERE " & IdentAluno.Columns.Pk_IdentAluno & " IN " & Utils.BuildIN(lids, "")
            End If
            Dim DtAlunos As DataTable = SQL.Q(BdItem.Ident, strSql, SQL.EmptyParam)
            For Each L As DataRow In DtAlunos.Rows
                dados = New DadosAluno
                dados.Nome = L.Try(IdentAluno.Columns.Nome, "")
                dados.Pk_Aluno = L.Try(IdentAluno.Columns.Pk_IdentAluno, 0)
                ' Keys come from the primary-key column, so each id is added at most once.
                dic.Add(dados.Pk_Aluno, dados.Nome)
            Next
            Return dic
        End Function

        ''' <summary>
        ''' Does the same lookup as GetDicNomeAlunosPorCandidaturas but keeps the whole DadosAluno,
        ''' including NumeroProcesso, which is 0 when missing.
        ''' </summary>
        Function GetDicDadosAlunosPorCandidaturas(ByVal lids As List(Of Integer)) As Dictionary(Of Integer, DadosAluno)
            Dim dic As New Dictionary(Of Integer, DadosAluno)
            If lids.Count = 0 Then Return dic

            Dim dados As DadosAluno
            Dim strSql As String
            strSql = DALIDENT.DB.Select(IdentAluno.Columns.Pk_IdentAluno, IdentAluno.Columns.Nome, IdentAluno.Columns.NumeroProcesso).From(IdentAluno.Schema).BuildSqlStatement
            If lids.Count > 0 Then
                strSql &= "WHERE " & IdentAluno.Columns.Pk_IdentAluno & " IN " & Utils.BuildIN(lids, "")
            End If
            Dim DtAlunos As DataTable = SQL.Q(BdItem.Ident, strSql, SQL.EmptyParam)
            For Each L As DataRow In DtAlunos.Rows
                dados = New DadosAluno
                dados.Nome = L.Try(IdentAluno.Columns.Nome, "")
                dados.Pk_Aluno = L.Try(IdentAluno.Columns.Pk_IdentAluno, 0)
                dados.NumeroProcessoInt = L.Try(IdentAluno.Columns.NumeroProcesso, 0)
                dic.Add(dados.Pk_Aluno, dados)
            Next
            Return dic
        End Function

        ''' <summary>
        ''' Returns the names of students linked to any of the given manual years, keyed by student
        ''' id. It collects student ids from ManualEscolarAluno joined to Candidatura, then hands
        ''' them to GetDicNomeAlunosPorCandidaturas for the names.
        ''' </summary>
        Function GetAlunosComEstesManuais(ByVal LidsManualEscolarAnoLetivo As List(Of Integer)) As Dictionary(Of Integer, String)
            Dim dic As New Dictionary(Of Integer, String)
            Dim strSql As String = DALSASE.DB.Select(Candidatura.Columns.Fk_Aluno,
                                                     Candidatura.Columns.Fk_Turma,
                                                     Candidatura.Columns.MatriculaInovarAlunos,
                                                     Candidatura.Columns.MatriculaInovarProfissional).From(ManualEscolarAluno.Schema).InnerJoin(Candidatura.Pk_CandidaturaColumn, ManualEscolarAluno.Fk_CandidaturaColumn).BuildSqlStatement
            ' The empty check comes after the string is built, so an empty list still returns an
            ' empty dictionary without querying.
            If LidsManualEscolarAnoLetivo.Count = 0 Then Return dic

            strSql &= " Where " & ManualEscolarAluno.Columns.Fk_ManualEscolarAnoLetivo & " in " & Utils.BuildIN(LidsManualEscolarAnoLetivo, "")

            Dim DtManAln As DataTable = SQL.Q(BdItem.Inovar54, strSql, SQL.EmptyParam)
            Dim idaln As Integer
            Dim lidAln As New List(Of Integer)

            If DtManAln.Rows.Count > 0 Then
                For Each rmanaln As DataRow In DtManAln.Rows
                    idaln = rmanaln.Try(Candidatura.Columns.Fk_Aluno, 0)
                    ' Ids are de-duplicated because a student can appear under several of these
                    ' manual years. A missing Fk_Aluno becomes 0 and is looked up like any other
                    ' id.
                    If Not lidAln.Contains(idaln) Then
                        lidAln.Add(idaln)
                    End If
                Next
            End If

            ' The dictionary is replaced by the name lookup. Students without an IdentAluno row
            ' are left out, and GetManuaisStock then shows them with an empty name.
            dic = GetDicNomeAlunosPorCandidaturas(lidAln)
            Return dic

        End Function
    End Class
End Namespace

Imports ManuaisEscolares.Models
Imports InovarDal
Imports InovarDal.DALIDENT
Imports MilaLia.Core.Extensions.Data

Namespace Services
    Partial Public Class ManuaisGeral

        ''' <summary>
        ''' Every textbook of every school year, with its grade name; only the yearly entries whose
        ''' id is in lidsManualEscolarAnoLetivo when that list is not empty.
        ''' </summary>
        Public Function GetManuaisEscolares(ByVal lidsManualEscolarAnoLetivo As List(Of Integer)) As List(Of Manual)
            ' Rows are read below by column name, so the order of the selected columns does not
            ' matter.
            Dim q As SubSonic.SqlQuery = DALIDENT.DB.Select(ManualEscolar.Columns.Pk_ManualEscolar, ManualEscolar.Columns.Titulo, ManualEscolar.Columns.Editora,
                                                            ManualEscolar.Columns.Isbn, ManualEscolar.Columns.Autores, ManualEscolar.Columns.Codigo,
                                                            ManualEscolar.Columns.PrecoReferencia, ManualEscolar.Columns.Disciplina, ManualEscolar.Columns.Fk_AnoEscolarRefer,
                                                            ManualEscolarAnoLetivo.Columns.Fk_EscolaAgrupamento, ManualEscolarAnoLetivo.Columns.AnoLectivo,
                                                            ManualEscolarAnoLetivo.Columns.UnidadesIniciais, ManualEscolar.Columns.EstaDisponivel,
                                                            ManualEscolarAnoLetivo.Columns.Pk_ManualEscolarAnoLetivo, ManualEscolarAnoLetivo.Columns.Profissional,
                                                            ManualEscolarAnoLetivo.Columns.Recorrente, ManualEscolarAnoLetivo.Columns.Fk_AnoEscolar,
                                                            ManualEscolarAnoLetivo.Columns.Preco, ManualEscolarAnoLetivo.Columns.Ativo, NomeAnoEscolar.Columns.Designacao).
                From(ManualEscolar.Schema).
                InnerJoin(ManualEscolarAnoLetivo.Fk_ManualEscolarColumn, ManualEscolar.Pk_ManualEscolarColumn).
                LeftOuterJoin(NomeAnoEscolar.Pk_NomeAnoEscolarColumn, ManualEscolarAnoLetivo.Fk_AnoEscolarColumn)
            ' An empty list means no filter and returns every yearly entry. The list must not be
            ' Nothing, since Count is read.
            If lidsManualEscolarAnoLetivo.Count > 0 Then
                q = q.Where(ManualEscolarAnoLetivo.Columns.Pk_ManualEscolarAnoLetivo).In(lidsManualEscolarAnoLetivo)
            End If
            ' The inner join gives one row per yearly entry and leaves out textbooks that have
            ' none. The left join keeps entries whose grade has no name.
            Dim dt As DataTable = q.OrderAsc(ManualEscolar.Columns.Titulo, ManualEscolar.Columns.Disciplina).ExecuteDataSet().Tables(0)

            Dim lista As New List(Of Manual)
            For Each r As DataRow In dt.Rows
                ' Each field is read with the value after the column name as its fallback; the
                ' argument order must match the 19-argument Manual constructor.
                Dim m As New Manual(r.Try(ManualEscolar.Columns.Pk_ManualEscolar, 0), r.Try(ManualEscolar.Columns.Titulo, ""), r.Try(ManualEscolar.Columns.Editora, ""),
                                    r.Try(ManualEscolar.Columns.Isbn, ""), r.Try(ManualEscolar.Columns.Autores, ""), r.Try(ManualEscolar.Columns.Codigo, ""),
                                    r.Try(ManualEscolar.Columns.PrecoReferencia, 0.0), r.Try(ManualEscolar.Columns.Disciplina, ""), r.Try(ManualEscolar.Columns.Fk_AnoEscolarRefer, 0),
                                    r.Try(ManualEscolarAnoLetivo.Columns.Fk_EscolaAgrupamento, 0), r.Try(ManualEscolarAnoLetivo.Columns.AnoLectivo, 0),
                                    r.Try(ManualEscolarAnoLetivo.Columns.UnidadesIniciais, 0), r.Try(ManualEscolar.Columns.EstaDisponivel, False),
                                    r.Try(ManualEscolarAnoLetivo.Columns.Pk_ManualEscolarAnoLetivo, 0), r.Try(ManualEscolarAnoLetivo.Columns.Profissional, False),
                                    r.Try(ManualEscolarAnoLetivo.Columns.Recorrente, False), r.Try(ManualEscolarAnoLetivo.Columns.Fk_AnoEscolar, 0),
                                    r.Try(ManualEscolarAnoLetivo.Columns.Preco, 0.0), r.Try(ManualEscolarAnoLetivo.Columns.Ativo, False))
                ' The grade name is read with no fallback, unlike the other fields.
                m.DescAno = r.Try(NomeAnoEscolar.Columns.Designacao)
                lista.Add(m)
            Next
            Return lista
        End Function

        ''' <summary>
        ''' Saves the imported textbooks for each school: the textbook is found by ISBN or created,
        ''' and its entry for the school, school year and grade is updated or created. Returns the
        ''' errors as text, one a line; empty when all were saved.
        ''' </summary>
        Public Function SaveManuaisImportados(ByVal lst As List(Of Manual), ByVal escolas As List(Of Integer), ByVal profissional As Boolean,
                                              ByVal recorrente As Boolean, ByVal utilizador As String) As String
            ' Each textbook is tried on its own, so one failure adds an error line and the rest
            ' are still saved.
            Dim erros As New Text.StringBuilder
            For Each m In lst
                Try
                    ' With an ISBN the textbook is looked up by that column and the save below
                    ' inserts or updates it. An empty ISBN always builds a new textbook, so two
                    ' imports without ISBN make two.
                    Dim livro As ManualEscolar = If(m.ISBN <> "", New ManualEscolar(ManualEscolar.Columns.Isbn, m.ISBN), New ManualEscolar())
                    livro.Titulo = m.Titulo
                    livro.Editora = m.Editora
                    livro.Isbn = m.ISBN
                    livro.Autores = m.Autores
                    livro.Codigo = m.Codigo
                    livro.PrecoReferencia = m.PrecoReferencia
                    livro.Disciplina = m.Disciplina
                    livro.Fk_AnoEscolarRefer = m.Fk_AnoEscolarRef
                    livro.EstaDisponivel = m.Disponivel
                    ' Saved before its entries, so a new textbook has its Pk_ManualEscolar when
                    ' the entries are linked to it.
                    livro.Save(utilizador)

                    For Each idEscola In escolas
                        ' An entry is the same one when textbook, school, school year and grade
                        ' all match; the first match is used.
                        Dim entrada As ManualEscolarAnoLetivo = DALIDENT.DB.Select().From(ManualEscolarAnoLetivo.Schema).
                            Where(ManualEscolarAnoLetivo.Columns.Fk_ManualEscolar).IsEqualTo(livro.Pk_ManualEscolar).
                            And(ManualEscolarAnoLetivo.Columns.Fk_EscolaAgrupamento).IsEqualTo(idEscola).
                            And(ManualEscolarAnoLetivo.Columns.AnoLectivo).IsEqualTo(m.AnoLetivo).
                            And(ManualEscolarAnoLetivo.Columns.Fk_AnoEscolar).IsEqualTo(m.Fk_AnoEscolar).
                            ExecuteAsCollection(Of ManualEscolarAnoLetivoCollection)().FirstOrDefault()
                        ' Only a new entry takes UnidadesIniciais. An existing one keeps its units
                        ' but gets the new price and flags.
                        If entrada Is Nothing Then
                            entrada = New ManualEscolarAnoLetivo()
                            entrada.Fk_ManualEscolar = livro.Pk_ManualEscolar
                            entrada.Fk_EscolaAgrupamento = idEscola
                            entrada.AnoLectivo = m.AnoLetivo
                            entrada.Fk_AnoEscolar = m.Fk_AnoEscolar
                            entrada.UnidadesIniciais = m.UnidadesIniciais
                        End If
                        entrada.Preco = m.Preco
                        entrada.Profissional = profissional
                        entrada.Recorrente = recorrente
                        ' Every imported entry ends up active, including one that was inactive
                        ' before.
                        entrada.Ativo = True
                        entrada.Save(utilizador)
                    Next
                Catch ex As Exception
                    ' Saves made before the failure, such as the textbook or earlier schools'
                    ' entries, are kept.
                    erros.AppendLine("O Manual '" & m.Titulo & "' não foi gravado: " & ex.Message)
                End Try
            Next
            Return erros.ToString()
        End Function

        ''' <summary>
        ''' Copies the given textbooks of anoLetivoOrigem (all of that year when lst is Nothing) to
        ''' anoLetivoDestino. An entry already in the destination year for the same school and grade
        ''' is not copied again and is reported. Returns the errors as text; empty when all were copied.
        ''' </summary>
        Public Function CopiaManuaisDoAnoLetivo(ByVal lst As List(Of Manual), ByVal anoLetivoOrigem As Integer, ByVal anoLetivoDestino As Integer,
                                                ByVal utilizador As String) As String
            ' Nothing copies every textbook of the source year.
            If lst Is Nothing Then lst = GetManuaisAnoLetivo(anoLetivoOrigem)
            ' Read once before the loop, so entries created in this loop are not in it; duplicates
            ' within lst are each copied.
            Dim existentes = GetManuaisAnoLetivo(anoLetivoDestino)
            Dim erros As New Text.StringBuilder
            For Each m In lst
                ' For example, textbook 5 at school 2 in grade 7 is skipped when the destination
                ' year already has textbook 5 at school 2 in grade 7. The same textbook in another
                ' grade is copied.
                If existentes.Any(Function(x) x.IDManual = m.IDManual AndAlso x.IDEscola = m.IDEscola AndAlso x.Fk_AnoEscolar = m.Fk_AnoEscolar) Then
                    erros.AppendLine("O Manual '" & m.Titulo & "' já existe no ano letivo " & Utils.DaAnoLectivoTexto(anoLetivoDestino))
                    Continue For
                End If
                Try
                    ' Always a new entry; the source year's entry is not changed.
                    Dim entrada As New ManualEscolarAnoLetivo()
                    entrada.Fk_ManualEscolar = m.IDManual
                    entrada.Fk_EscolaAgrupamento = m.IDEscola
                    entrada.AnoLectivo = anoLetivoDestino
                    entrada.UnidadesIniciais = m.UnidadesIniciais
                    entrada.Profissional = m.Profissional
                    entrada.Recorrente = m.Recorrente
                    entrada.Fk_AnoEscolar = m.Fk_AnoEscolar
                    entrada.Preco = m.Preco
                    entrada.Ativo = m.Ativo
                    entrada.Save(utilizador)
                Catch ex As Exception
                    erros.AppendLine("O Manual '" & m.Titulo & "' não foi copiado: " & ex.Message)
                End Try
            Next
            Return erros.ToString()
        End Function

        ''' <summary>
        ''' Saves a textbook edited on its own: the textbook's fields and its yearly entry's.
        ''' </summary>
        Public Sub GravaManual(ByVal m As Manual, ByVal utilizador As String)
            ' Loads the textbook by id and overwrites only these fields; Codigo, the reference
            ' grade and availability keep their stored values.
            Dim livro As New ManualEscolar(m.IDManual)
            livro.Titulo = m.Titulo
            livro.Editora = m.Editora
            livro.Isbn = m.ISBN
            livro.Autores = m.Autores
            livro.Disciplina = m.Disciplina
            livro.PrecoReferencia = m.PrecoReferencia
            livro.Save(utilizador)
            ' The yearly entry is saved separately after the textbook; if this save fails, the
            ' textbook's changes stay. AnoLectivo, units and the flags are not touched.
            Dim entrada As New ManualEscolarAnoLetivo(m.ID_ManualEscolarAnoLetivo)
            entrada.Fk_EscolaAgrupamento = m.IDEscola
            entrada.Fk_AnoEscolar = m.Fk_AnoEscolar
            entrada.Preco = m.Preco
            entrada.Ativo = m.Ativo
            entrada.Save(utilizador)
        End Sub

    End Class
End Namespace

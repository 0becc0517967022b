Imports MilaLia.Core
Imports MilaLia.Core.Shared
Imports PessoalDashboard

Namespace Global.MilaLia.Core.DAO.DashBoard_BD

    ''' <summary>
    ''' Reads the staff-expense dashboard's figures from the staff database (cnnPessoal) for a
    ''' year and a month (0 for the whole year). The database holds Escola (PK_Escola, Nome),
    ''' Grupo (PK_Grupo, Designacao, Docente), Funcionario (PK_Funcionario, FK_Grupo, FK_Escola,
    ''' Situacao: Quadro, QZP, Contratado, Aposentacao or another, Ativo), Rubrica (PK_Rubrica,
    ''' Ordem, Designacao) and Vencimento (FK_Funcionario, Ano, Mes, FK_Rubrica, Montante), one
    ''' row per amount paid. It stands here, beside the dashboard's own classes it takes and gives.
    ''' </summary>
    Public Class DataGeneratorPessoal

        Private Const Periodo As String = " where v.Ano = @Ano and (@Mes = 0 or v.Mes = @Mes)"
        Private Const Despesa As String = "Despesa"

        Private ReadOnly _ano As Integer
        Private ReadOnly _mes As Integer

        Public Sub New(ByVal ano As Integer, ByVal mes As Integer, ByVal ParamsBD As ParametrosLigacaoBD)
            _ano = ano
            _mes = mes
            SQL.SetConnectionString(BdItem.Pessoal, ParamsBD.cnnPessoal)
        End Sub

        ''' <summary>The dashboard's years and its charts by group and by school.</summary>
        Public ReadOnly Property data As Dashboard
            Get
                Dim d As New Dashboard
                d.dropdownAno = GetListaAnosVencimentos()
                d.dataSourceDespesaPorGrupoCircular = PreencheDashboardDespesaGrupo()
                d.dataSourceDespesaPorGrupoBarras = d.dataSourceDespesaPorGrupoCircular
                d.dataSourceDespesaPorEscolaCircular = PreencheDashboardDespesaEscola()
                d.dataSourceDespesaPorAlunoEPorEscola = d.dataSourceDespesaPorEscolaCircular
                Return d
            End Get
        End Property

        ''' <summary>The years with salaries paid, latest first.</summary>
        Public Function GetListaAnosVencimentos() As List(Of Int32)
            Return Consulta("select distinct Ano from Vencimento order by Ano desc").Rows.Cast(Of DataRow).Select(Function(r) CInt(r("Ano"))).ToList()
        End Function

        ''' <summary>The schools with salaries paid in the year, by key.</summary>
        Public Function GetListaEscolas() As Dictionary(Of String, String)
            Return Lista("select distinct e.PK_Escola as Chave, e.Nome as Nome from Vencimento v join Funcionario f on f.PK_Funcionario = v.FK_Funcionario join Escola e on e.PK_Escola = f.FK_Escola where v.Ano = @Ano order by Nome")
        End Function

        ''' <summary>The non-teaching staff groups with salaries paid in the year, by key.</summary>
        Public Function GetListaGrupos() As Dictionary(Of String, String)
            Return Lista("select distinct g.PK_Grupo as Chave, g.Designacao as Nome from Vencimento v join Funcionario f on f.PK_Funcionario = v.FK_Funcionario join Grupo g on g.PK_Grupo = f.FK_Grupo where v.Ano = @Ano and g.Docente = 0 order by Nome")
        End Function

        ''' <summary>Ordem, Rubrica and Montante of each salary item paid in the period.</summary>
        Public Function PreencheDashboardRubricas() As DataTable
            Return Consulta("select r.Ordem as Ordem, r.Designacao as Rubrica, sum(v.Montante) as Montante from Vencimento v join Rubrica r on r.PK_Rubrica = v.FK_Rubrica" & Periodo & " group by r.Ordem, r.Designacao order by r.Ordem")
        End Function

        ''' <summary>
        ''' One row for teaching and one for non-teaching staff: the people paid in the period by
        ''' situation (Quadro, QZP, Contratado, Aposentacao, OutraSituacao), TotalAbonados, and
        ''' AtivosNaoAbonados, the active people not paid.
        ''' </summary>
        Public Function PreencheDasBoard_TotalFuncionarios() As DataTable
            Return Consulta("select case when g.Docente = 1 then 'Pessoal docente' else 'Pessoal não docente' end as Titulo," &
                            " sum(case when a.FK_Funcionario is not null and f.Situacao = 'Quadro' then 1 else 0 end) as Quadro," &
                            " sum(case when a.FK_Funcionario is not null and f.Situacao = 'QZP' then 1 else 0 end) as QZP," &
                            " sum(case when a.FK_Funcionario is not null and f.Situacao = 'Contratado' then 1 else 0 end) as Contratado," &
                            " sum(case when a.FK_Funcionario is not null and f.Situacao = 'Aposentacao' then 1 else 0 end) as Aposentacao," &
                            " sum(case when a.FK_Funcionario is not null and f.Situacao not in ('Quadro', 'QZP', 'Contratado', 'Aposentacao') then 1 else 0 end) as OutraSituacao," &
                            " count(a.FK_Funcionario) as TotalAbonados," &
                            " sum(case when a.FK_Funcionario is null and f.Ativo = 1 then 1 else 0 end) as AtivosNaoAbonados" &
                            " from Funcionario f join Grupo g on g.PK_Grupo = f.FK_Grupo" &
                            " left join (select distinct v.FK_Funcionario from Vencimento v" & Periodo & ") a on a.FK_Funcionario = f.PK_Funcionario" &
                            " group by g.Docente order by g.Docente desc")
        End Function

        ''' <summary>The expense of the period by staff group.</summary>
        Public Function PreencheDashboardDespesaGrupo() As List(Of GraphCashe.Info)
            Return Series("select g.Designacao as Serie, sum(v.Montante) as Montante from Vencimento v join Funcionario f on f.PK_Funcionario = v.FK_Funcionario join Grupo g on g.PK_Grupo = f.FK_Grupo" & Periodo & " group by g.Designacao")
        End Function

        ''' <summary>The expense of the period by school.</summary>
        Public Function PreencheDashboardDespesaEscola() As List(Of GraphCashe.Info)
            Return Series("select e.Nome as Serie, sum(v.Montante) as Montante from Vencimento v join Funcionario f on f.PK_Funcionario = v.FK_Funcionario join Escola e on e.PK_Escola = f.FK_Escola" & Periodo & " group by e.Nome")
        End Function

        ''' <summary>The school's expense in the same month (or the whole year) of each year up to this one.</summary>
        Public Function PreencheDashboardDespesaAnalogoEscola(ByVal escola As String) As List(Of GraphCashe.Info)
            Return Series("select v.Ano as Serie, sum(v.Montante) as Montante from Vencimento v join Funcionario f on f.PK_Funcionario = v.FK_Funcionario where f.FK_Escola = @Chave and v.Ano <= @Ano and (@Mes = 0 or v.Mes = @Mes) group by v.Ano", escola)
        End Function

        ''' <summary>The group's expense in the same month (or the whole year) of each year up to this one.</summary>
        Public Function PreencheDashboardDespesaAnalogoGrupo(ByVal grupo As String) As List(Of GraphCashe.Info)
            Return Series("select v.Ano as Serie, sum(v.Montante) as Montante from Vencimento v join Funcionario f on f.PK_Funcionario = v.FK_Funcionario where f.FK_Grupo = @Chave and v.Ano <= @Ano and (@Mes = 0 or v.Mes = @Mes) group by v.Ano", grupo)
        End Function

        Private Function Consulta(ByVal sqlText As String, Optional ByVal chave As String = Nothing) As DataTable
            Return SQL.Q(BdItem.Pessoal, sqlText, SQL.Parameter("@Ano", _ano), SQL.Parameter("@Mes", _mes), SQL.Parameter("@Chave", chave))
        End Function

        Private Function Lista(ByVal sqlText As String) As Dictionary(Of String, String)
            Dim d As New Dictionary(Of String, String)
            For Each row As DataRow In Consulta(sqlText).Rows
                d(CStr(row("Chave"))) = CStr(row("Nome"))
            Next
            Return d
        End Function

        ''' <summary>One series per row, named by Serie, holding its Montante.</summary>
        Private Function Series(ByVal sqlText As String, Optional ByVal chave As String = Nothing) As List(Of GraphCashe.Info)
            Return Consulta(sqlText, chave).Rows.Cast(Of DataRow).Select(Function(r) New GraphCashe.Info With {
                .SerieName = CStr(r("Serie")),
                .DicValues = New Dictionary(Of String, Double) From {{Despesa, CDbl(r("Montante"))}}}).ToList()
        End Function

    End Class

End Namespace

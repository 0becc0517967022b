' Builds a Telerik report that tells a student's guardian about absences, filling its text boxes
' from a Construtor object passed to the constructor. The porHoras flag picks one of two parallel
' layouts (Table1 with the group header, or Table2 with the group footer) and the matching set of
' year text boxes. The report type and each year's organization then decide which table column
' groups are resized or hidden. Rows are bound afterwards through AddSource, which only sets
' DataSource, so the layout is fixed before any data arrives.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Partial Public Class P36
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Per-year column groups hidden by HideColumns: Anual hides none, Classica hides one group,
    ''' Semestral hides that same group plus one more, so the remaining columns shrink as the header
    ''' count drops from four to three to two.
    ''' </summary>
    Private ColumnsToRemoveIfEnsinoBasicoClassica1 As List(Of String) = New List(Of String)({"group1"})

    Private ColumnsToRemoveIfEnsinoBasicoClassica2 As List(Of String) = New List(Of String)({"group25"})

    Private ColumnsToRemoveIfEnsinoBasicoClassica3 As List(Of String) = New List(Of String)({"group27"})

    Private ColumnsToRemoveIfEnsinoBasicoSemestral1 As List(Of String) = New List(Of String)({"group7", "group1"})

    Private ColumnsToRemoveIfEnsinoBasicoSemestral2 As List(Of String) = New List(Of String)({"group10", "group25"})

    Private ColumnsToRemoveIfEnsinoBasicoSemestral3 As List(Of String) = New List(Of String)({"group15", "group27"})

    ''' <summary>
    ''' Groups removed only for the P036 type, once for the whole table, whatever each year's
    ''' organization is.
    ''' </summary>
    Private ColumnsToRemoveIfP036 As List(Of String) = New List(Of String)({"group9", "group16", "group12", "group21", "group17", "group23"})

    ''' <summary>
    ''' Each pair is an integer position and a new width, passed to Utils.ResizeColumnGroup; this
    ''' list and the per-hour one below differ only in the width for position 0.
    ''' </summary>
    Private ColumnsToResizeWidthIfP036 As List(Of Tuple(Of Integer, Unit)) = New List(Of Tuple(Of Integer, Unit))({
                                                                           Tuple.Create(Of Integer, Unit)(23, New Unit(0.75, UnitType.Cm)),
                                                                           Tuple.Create(Of Integer, Unit)(25, New Unit(0.75, UnitType.Cm)),
                                                                           Tuple.Create(Of Integer, Unit)(0, New Unit(4.12, UnitType.Cm))
                                                                                                   })

    Private ColumnsToResizeWidthIfP036PorHoras As List(Of Tuple(Of Integer, Unit)) = New List(Of Tuple(Of Integer, Unit))({
                                                                           Tuple.Create(Of Integer, Unit)(23, New Unit(0.75, UnitType.Cm)),
                                                                           Tuple.Create(Of Integer, Unit)(25, New Unit(0.75, UnitType.Cm)),
                                                                           Tuple.Create(Of Integer, Unit)(0, New Unit(3.28, UnitType.Cm))
                                                                                                         })

    ''' <summary>
    ''' Runs all layout work up front; tipoRelatorio chooses the model label and the hiding rules,
    ''' and porHoras chooses which table and which title text boxes are used.
    ''' </summary>
    Public Sub New(dados As Construtor, tipoRelatorio As TipoRelatorio, porHoras As Boolean)
        InitializeComponent()

        ' Runs after InitializeComponent, because the report items it works on exist only once the
        ' designer code has created them.
        Utils.SetDadosComuns(Me)

        txtEncEducacao.Value = dados.EncEducacao
        txtMorada.Value = dados.Morada
        txtLocalidade.Value = dados.Localidade
        txtCodigoPostal.Value = dados.CodigoPostal

        ' Any type other than P036 is labelled "Mod. P036b".
        txtNomeMod.Value = If(tipoRelatorio = P36.TipoRelatorio.P036, "Mod. P036", "Mod. P036b")

        ' Placeholders in order: Periodo, Ano, NomeAluno, NomeCurso and AnoInicioFim; the
        ' underline and italic tags stay in the text itself.
        txtPeriodoAnoAluno.Value = "Faltas dadas, desde o início do <u>{0}</u> - {1}, até à presente data, pelo(a) seu(a) Educando(a), <i>{2}</i>, no {3} - {4}".FormatWith(dados.Periodo, dados.Ano, dados.NomeAluno, dados.NomeCurso, dados.AnoInicioFim)

        txtConcelhoDataDiretor.Value = String.Format("{0}, {1}", dados.Concelho, dados.DataDiretorTurma.ToLongStringWithWeekDayPortuguese())

        txtTituloDTDiretorTurma.Value = String.Format("<span style='color: #808080'>{0} </span><u>{1}</u> da Turma <u>{2}</u>",
            dados.TituloDT, dados.DiretorTurma, dados.NomeTurma)
        DiaSemanaHoraAtend.Value = String.Format("<span style='color: #808080'>Atendimento: </span>{0} das {1}",
            dados.DiaSemana, dados.HoraAtendimento)

        ' The document number is left as a run of underscores, not taken from dados.
        txtEncEducacaoNomeAlunoProcesso.Value = String.Format("{0}, Encarregado(a) de Educação do(a) Aluno(a) {1}, {2}, Turma {3}, confirma ter recebido a Comunicação de Faltas acima referida, referente ao Documento n.º:______.",
            dados.EncEducacao, dados.NomeAluno, dados.NumProcesso, dados.NomeTurma)

        ' Only the text boxes of the active layout are filled; those of the other layout keep
        ' their designer values, which is harmless because that section is hidden below.
        If porHoras Then
            txtPrimeiroAnoPorHora.Value = dados.PrimeiroAno
            txtSegundoAnoPorHora.Value = dados.SegundoAno
            txtTerceiroAnoPorHora.Value = dados.TerceiroAno

            Me.SetTitulosCabecalhoAno1PorHora(dados.Ano1Org)
            Me.SetTitulosCabecalhoAno2PorHora(dados.Ano2Org)
            Me.SetTitulosCabecalhoAno3PorHora(dados.Ano3Org)
        Else
            txtPrimeiroAno.Value = dados.PrimeiroAno
            txtSegundoAno.Value = dados.SegundoAno
            txtTerceiroAno.Value = dados.TerceiroAno

            Me.SetTitulosCabecalhoAno1(dados.Ano1Org)
            Me.SetTitulosCabecalhoAno2(dados.Ano2Org)
            Me.SetTitulosCabecalhoAno3(dados.Ano3Org)
        End If

        ' Exactly one of the two sections is visible, and it always matches the table chosen on
        ' the next line.
        Me.groupHeaderSection.Visible = Not porHoras
        Me.groupFooterSection.Visible = porHoras

        Dim tabela As Table = If(porHoras, Table2, Table1)
        If tipoRelatorio = P36.TipoRelatorio.P036 Then
            ' Example: a per-hour P036 report passes the PorHoras list, so position 0 becomes 3.28
            ' cm instead of 4.12 cm, while positions 23 and 25 get 0.75 cm in both layouts.
            Me.HideColumnsP036(tabela, dados.Ano1Org, dados.Ano2Org, dados.Ano3Org, If(porHoras, ColumnsToResizeWidthIfP036PorHoras, ColumnsToResizeWidthIfP036))
        Else
            Me.HideColumnsP036b(tabela, dados.Ano1Org, dados.Ano2Org, dados.Ano3Org)
        End If

    End Sub

#Region "Table Columns Visibility"

    ''' <summary>
    ''' Order: resize while every group is still present, set the total captions, drop the P036-only
    ''' groups, then hide per-year groups by organization.
    ''' </summary>
    Private Sub HideColumnsP036(tabela As Table, org1 As Enums.Organizacao, org2 As Enums.Organizacao, org3 As Enums.Organizacao, columnsToResize As List(Of Tuple(Of Integer, Unit)))
        Utils.ResizeColumnGroup(tabela, columnsToResize)

        ' Only the P036 path overwrites these captions; in P036b they keep the designer text.
        txtTotal.Value = "Total"
        txtTotalMax.Value = "Total"

        Utils.HideColumnGroup(tabela, Me.ColumnsToRemoveIfP036, 0)

        Me.HideColumns(tabela, org1, 1)
        Me.HideColumns(tabela, org2, 2)
        Me.HideColumns(tabela, org3, 3)
    End Sub

    ''' <summary>
    ''' P036b skips resizing and the P036-only removals and applies just the per-year organization
    ''' rules.
    ''' </summary>
    Private Sub HideColumnsP036b(tabela As Table, org1 As Enums.Organizacao, org2 As Enums.Organizacao, org3 As Enums.Organizacao)
        Me.HideColumns(tabela, org1, 1)
        Me.HideColumns(tabela, org2, 2)
        Me.HideColumns(tabela, org3, 3)
    End Sub

    ''' <summary>
    ''' Maps year 1 to 3 to its pair of lists; any other value hides nothing. Example: ano 2 with
    ''' Semestral hides group10 and group25.
    ''' </summary>
    Private Sub HideColumns(tabela As Table, organizacao As Enums.Organizacao, ano As Integer)

        If ano = 1 Then
            Me.HideColumns(tabela, organizacao, Me.ColumnsToRemoveIfEnsinoBasicoClassica1, Me.ColumnsToRemoveIfEnsinoBasicoSemestral1)
        ElseIf ano = 2 Then
            Me.HideColumns(tabela, organizacao, Me.ColumnsToRemoveIfEnsinoBasicoClassica2, Me.ColumnsToRemoveIfEnsinoBasicoSemestral2)
        ElseIf ano = 3 Then
            Me.HideColumns(tabela, organizacao, Me.ColumnsToRemoveIfEnsinoBasicoClassica3, Me.ColumnsToRemoveIfEnsinoBasicoSemestral3)
        End If
    End Sub

    ''' <summary>
    ''' Only Classica and Semestral hide groups; Anual and any value outside these three cases leave
    ''' the table unchanged.
    ''' </summary>
    Private Sub HideColumns(tabela As Table, organizacao As Enums.Organizacao, colsClassica As List(Of String), colsSemestral As List(Of String))

        Select Case organizacao
            Case Enums.Organizacao.Classica
                Utils.HideColumnGroup(tabela, colsClassica, 0)
            Case Enums.Organizacao.Semestral
                Utils.HideColumnGroup(tabela, colsSemestral, 0)
            Case Enums.Organizacao.Anual
                'Não há colunas para retirar
        End Select
    End Sub

#End Region

#Region "Células Titulo"
    ''' <summary>
    ''' Classica writes three P labels, Semestral two S labels, and every other value, Anual
    ''' included, four T labels; labels that are not written keep their designer text. The five
    ''' sibling methods below repeat this pattern for years 2 and 3 and for the per-hour boxes.
    ''' </summary>
    Private Sub SetTitulosCabecalhoAno1(organizacao As Enums.Organizacao)
        If (organizacao = Enums.Organizacao.Classica) Then
            txtPeso1A1.Value = "1ºP"
            txtPeso2A1.Value = "2ºP"
            txtPeso3A1.Value = "3ºP"
        ElseIf (organizacao = Enums.Organizacao.Semestral) Then
            txtPeso1A1.Value = "1ºS"
            txtPeso2A1.Value = "2ºS"
        Else
            txtPeso1A1.Value = "1ºT"
            txtPeso2A1.Value = "2ºT"
            txtPeso3A1.Value = "3ºT"
            txtPeso4A1.Value = "4ºT"
        End If
    End Sub

    Private Sub SetTitulosCabecalhoAno2(organizacao As Enums.Organizacao)
        If (organizacao = Enums.Organizacao.Classica) Then
            txtPeso1A2.Value = "1ºP"
            txtPeso2A2.Value = "2ºP"
            txtPeso3A2.Value = "3ºP"
        ElseIf (organizacao = Enums.Organizacao.Semestral) Then
            txtPeso1A2.Value = "1ºS"
            txtPeso2A2.Value = "2ºS"
        Else
            txtPeso1A2.Value = "1ºT"
            txtPeso2A2.Value = "2ºT"
            txtPeso3A2.Value = "3ºT"
            txtPeso4A2.Value = "4ºT"
        End If
    End Sub

    Private Sub SetTitulosCabecalhoAno3(organizacao As Enums.Organizacao)
        If (organizacao = Enums.Organizacao.Classica) Then
            txtPeso1A3.Value = "1ºP"
            txtPeso2A3.Value = "2ºP"
            txtPeso3A3.Value = "3ºP"
        ElseIf (organizacao = Enums.Organizacao.Semestral) Then
            txtPeso1A3.Value = "1ºS"
            txtPeso2A3.Value = "2ºS"
        Else
            txtPeso1A3.Value = "1ºT"
            txtPeso2A3.Value = "2ºT"
            txtPeso3A3.Value = "3ºT"
            txtPeso4A3.Value = "4ºT"
        End If
    End Sub

    ''' <summary>
    ''' Same rules as SetTitulosCabecalhoAno1, but aimed at the per-hour boxes used by Table2.
    ''' </summary>
    Private Sub SetTitulosCabecalhoAno1PorHora(organizacao As Enums.Organizacao)
        If (organizacao = Enums.Organizacao.Classica) Then
            txtPeso1A1PorHora.Value = "1ºP"
            txtPeso2A1PorHora.Value = "2ºP"
            txtPeso3A1PorHora.Value = "3ºP"
        ElseIf (organizacao = Enums.Organizacao.Semestral) Then
            txtPeso1A1PorHora.Value = "1ºS"
            txtPeso2A1PorHora.Value = "2ºS"
        Else
            txtPeso1A1PorHora.Value = "1ºT"
            txtPeso2A1PorHora.Value = "2ºT"
            txtPeso3A1PorHora.Value = "3ºT"
            txtPeso4A1PorHora.Value = "4ºT"
        End If
    End Sub

    Private Sub SetTitulosCabecalhoAno2PorHora(organizacao As Enums.Organizacao)
        If (organizacao = Enums.Organizacao.Classica) Then
            txtPeso1A2PorHora.Value = "1ºP"
            txtPeso2A2PorHora.Value = "2ºP"
            txtPeso3A2PorHora.Value = "3ºP"
        ElseIf (organizacao = Enums.Organizacao.Semestral) Then
            txtPeso1A2PorHora.Value = "1ºS"
            txtPeso2A2PorHora.Value = "2ºS"
        Else
            txtPeso1A2PorHora.Value = "1ºT"
            txtPeso2A2PorHora.Value = "2ºT"
            txtPeso3A2PorHora.Value = "3ºT"
            txtPeso4A2PorHora.Value = "4ºT"
        End If
    End Sub

    Private Sub SetTitulosCabecalhoAno3PorHora(organizacao As Enums.Organizacao)
        If (organizacao = Enums.Organizacao.Classica) Then
            txtPeso1A3PorHora.Value = "1ºP"
            txtPeso2A3PorHora.Value = "2ºP"
            txtPeso3A3PorHora.Value = "3ºP"
        ElseIf (organizacao = Enums.Organizacao.Semestral) Then
            txtPeso1A3PorHora.Value = "1ºS"
            txtPeso2A3PorHora.Value = "2ºS"
        Else
            txtPeso1A3PorHora.Value = "1ºT"
            txtPeso2A3PorHora.Value = "2ºT"
            txtPeso3A3PorHora.Value = "3ºT"
            txtPeso4A3PorHora.Value = "4ºT"
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Plain data holder read only by the constructor; each AnoNOrg value drives both the title
    ''' labels and the column hiding for year N.
    ''' </summary>
    Public Class Construtor
        Public Property EncEducacao As String
        Public Property Morada As String
        Public Property Localidade As String
        Public Property CodigoPostal As String
        Public Property Ano As String
        Public Property AnoInicioFim As String
        Public Property Concelho As String
        Public Property TituloDT As String
        ''' <summary>
        ''' Printed through ToLongStringWithWeekDayPortuguese after Concelho in the closing line.
        ''' </summary>
        Public Property DataDiretorTurma As DateTime
        Public Property DiaSemana As String
        Public Property NomeTurma As String
        Public Property DiretorTurma As String
        Public Property HoraAtendimento As String
        Public Property NomeAluno As String
        Public Property NomeCurso As String
        Public Property NumProcesso As String
        Public Property Periodo As String
        Public Property PrimeiroAno As String
        Public Property Ano1Org As Enums.Organizacao
        Public Property SegundoAno As String
        Public Property Ano2Org As Enums.Organizacao
        Public Property TerceiroAno As String
        Public Property Ano3Org As Enums.Organizacao
    End Class

    ''' <summary>
    ''' Binding happens when the report is rendered, so this can be called at any point after
    ''' construction.
    ''' </summary>
    Public Sub AddSource(items As IEnumerable(Of Formula))
        Me.DataSource = items
    End Sub

    ''' <summary>
    ''' Converts each DataTable row into a Formula through the ToTypedList extension, then reuses
    ''' the IEnumerable overload.
    ''' </summary>
    Public Sub AddSource(source As DataTable)
        AddSource(source.ToTypedList(Of Formula)())
    End Sub

    ''' <summary>
    ''' Nothing, an empty string and a string of only spaces all give False.
    ''' </summary>
    Private Function TemDados(source As String) As Boolean
        Return Not String.IsNullOrWhiteSpace(source)
    End Function

    ''' <summary>
    ''' In VB, comparing a String with Nothing also matches an empty string, so "0", "" and Nothing
    ''' all return an empty string; for example "5" returns "5". Because Or does not short-circuit,
    ''' both comparisons always run.
    ''' </summary>
    Public Shared Function VerificaDados(source As String) As String
        If source = "0" Or source = Nothing Then
            Return ""
        End If
        Return source
    End Function

End Class

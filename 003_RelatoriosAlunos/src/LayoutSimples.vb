Imports Telerik.Reporting

Namespace Relatorios.Alunos
''' <summary>
''' For the plain layouts (the InitializeComponent parts written where no designer part holds
''' one): gives a table one body row with a cell bound to each row field, each column under a
''' header cell named "txt" and the field, showing the header expression given for it. Where the
''' layout declares the cells, they are given in the fields' order (Nothing where it declares none).
''' Each cell is one of the table's items, as a designer part places it.
''' </summary>
Friend Module LayoutSimples
    Friend Sub Colunas(tabela As Table, campos As IEnumerable(Of String), Optional cabecalho As Func(Of String, String) = Nothing, Optional celulas As TextBox() = Nothing)
        If tabela.Body.Rows.Count = 0 Then tabela.Body.Rows.Add(New TableBodyRow(Drawing.Unit.Cm(0.5R)))
        For Each campo In campos
            Dim celula = If(celulas?(tabela.Body.Columns.Count), New TextBox With {.Name = tabela.Name & campo})
            celula.Value = "= Fields." & campo
            celula.Parent?.Items.Remove(celula)
            tabela.Items.Add(celula)
            tabela.Body.Columns.Add(New TableBodyColumn(Drawing.Unit.Cm(1.0R)))
            tabela.Body.SetCellContent(0, tabela.Body.Columns.Count - 1, celula)
            tabela.ColumnGroups.Add(New TableGroup With {.Name = campo, .ReportItem = New TextBox With {.Name = "txt" & campo, .Value = If(cabecalho Is Nothing, "", cabecalho(campo))}})
        Next
    End Sub

    ''' <summary>
    ''' Binds the table to a list field of the row and gives it a column for each text property that
    ''' the list's item class declares.
    ''' </summary>
    Friend Sub Colunas(tabela As Table, lista As String, item As Type)
        tabela.Bindings.Add(New Binding("DataSource", "= Fields." & lista))
        Colunas(tabela, item.GetProperties().Where(Function(p) p.DeclaringType Is item AndAlso p.PropertyType Is GetType(String)).Select(Function(p) p.Name))
    End Sub
    ''' <summary>
    ''' The AN pautas' tables, laid out as AN13 (the family's designer part) lays its own: each bound
    ''' to the rows (Fields.Notas), showing the student and a block of subjects, each subject's
    ''' columns headed by its name (Disc#doCabecalho) over the first; the first table also shows the
    ''' student's notes (Averbamentos). A block runs from its first subject to the next block's, the
    ''' last to ultima; a table after the first is hidden while the flag of its block
    ''' (aMaisDe#Disciplinas) is False. Where the layout declares a table's cells, they are given.
    ''' </summary>
    Friend Sub Pauta(tabelas As Table(), inicios As Integer(), ultima As Integer, porDisciplina As String(), Optional marcas As String() = Nothing, Optional celulas As TextBox()() = Nothing)
        For t = 0 To tabelas.Length - 1
            Dim inicio = inicios(t), fim = If(t + 1 < tabelas.Length, inicios(t + 1) - 1, ultima)
            tabelas(t).Bindings.Add(New Binding("DataSource", "= Fields.Notas"))
            Colunas(tabelas(t), {"Num_Matricula", "Nome"}.Concat(Enumerable.Range(inicio, fim - inicio + 1).SelectMany(Function(i) porDisciplina.Select(Function(c) c & i))).Concat(If(t = 0, {"Averbamentos"}, New String() {})),
                    Function(campo) If(campo Like porDisciplina(0) & "#*", "= Fields.Disc" & campo.Substring(porDisciplina(0).Length) & "doCabecalho", ""), If(celulas Is Nothing, Nothing, celulas(t)))
            If t > 0 AndAlso marcas IsNot Nothing Then tabelas(t).ConditionalFormatting.Add(Esconde(marcas(t - 1), "False"))
        Next
    End Sub

    ''' <summary>
    ''' The report's own fields that no declared box shows: a box each, added to the section or
    ''' panel, the legend (HTML) in an HtmlTextBox; a signature is hidden while the report's flag for
    ''' it holds (EscondeSecretario, EscondeDT, EscondeDiretor); where mostraSe names a flag, each box
    ''' is hidden while it is False.
    ''' </summary>
    Friend Sub Campos(secao As ReportItemBase, campos As IEnumerable(Of String), Optional mostraSe As String = Nothing)
        For Each campo In campos
            Dim caixa As TextItemBase = If(campo = "Legenda", New HtmlTextBox(), New TextBox())
            caixa.Name = "txt" & campo
            caixa.Value = "= Fields." & campo
            Dim flag = If(campo.Contains("Secretario"), "EscondeSecretario", If(campo = "DTNome" OrElse campo = "TituloDocente", "EscondeDT", If(campo.Contains("OrgaoGestao"), "EscondeDiretor", Nothing)))
            If flag IsNot Nothing Then caixa.ConditionalFormatting.Add(Esconde(flag, "True"))
            If mostraSe IsNot Nothing Then caixa.ConditionalFormatting.Add(Esconde(mostraSe, "False"))
            secao.Items.Add(caixa)
        Next
    End Sub

    ''' <summary>A rule that hides its item while the report's field holds the value.</summary>
    Friend Function Esconde(campo As String, valor As String) As Drawing.FormattingRule
        Dim regra As New Drawing.FormattingRule()
        regra.Filters.Add(New Filter("= Fields." & campo, FilterOperator.Equal, valor))
        regra.Style.Visible = False
        Return regra
    End Function
End Module
End Namespace

Imports Telerik.Reporting

Namespace Relatorios.Alunos
''' <summary>
''' For the plain layouts (the InitializeComponent parts written where no designer part holds
''' one): gives a table one body row with a cell bound to each row field, each column under a
''' header cell named "txt" and the field, showing the header expression given for it. Where the
''' layout declares the cells, they are given in the fields' order (Nothing where it declares none).
''' </summary>
Friend Module LayoutSimples
    Friend Sub Colunas(tabela As Table, campos As IEnumerable(Of String), Optional cabecalho As Func(Of String, String) = Nothing, Optional celulas As TextBox() = Nothing)
        If tabela.Body.Rows.Count = 0 Then tabela.Body.Rows.Add(New TableBodyRow(Drawing.Unit.Cm(0.5R)))
        For Each campo In campos
            Dim celula = If(celulas?(tabela.Body.Columns.Count), New TextBox With {.Name = tabela.Name & campo})
            celula.Value = "= Fields." & campo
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
End Module
End Namespace

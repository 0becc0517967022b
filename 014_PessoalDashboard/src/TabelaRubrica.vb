''' <summary>
''' Adds one grid row per entry, with its order, item and amount, then hides the blank new-row line.
''' </summary>
Public Class TabelaRubrica
    Private dtSource As Dashboard
    Public Sub Populate(ByVal source As Dashboard)
        source.dataSourceTabelaRubrica.ForEach(Sub(x) dgRubrica.Rows.Add(x.Ordem, x.Rubrica, x.Montante))
        dgRubrica.AllowUserToAddRows = False
    End Sub

End Class

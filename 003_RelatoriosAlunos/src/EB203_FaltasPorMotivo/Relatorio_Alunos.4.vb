' Fills the EB203 report's header and binds its rows. SetCabecalhoDaTabela writes each Coluna into
' the header text boxes whose names end in its Ordem. AddSource wraps a list of Formula rows in
' MySource and makes that the report's DataSource. The DataTable overload converts the rows to
' Formula first. AddSource writes into MySource, so MySource must not be null when it is called.
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos.EB203_FaltasPorMotivo
Partial Public Class Relatorio_Alunos
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Matches the 31 txtAluno/txtNumProcesso pairs in GetTxtsCabecalho.
    ''' </summary>
    Public Const NumeroColunasDisponiveis As Int32 = 31

    Friend Property MySource As Relatorio_Alunos.Source


#Region "'Datasource'"
    Public Class Source
        Public Property DataSource As List(Of Formula)
    End Class
#End Region

    Public Sub SetCabecalhoDaTabela(ByVal Colunas As IEnumerable(Of Coluna))
        Dim TxtsCabecalho As List(Of Telerik.Reporting.TextBox) = GetTxtsCabecalho()

        For Each coluna As Coluna In Colunas
            Dim Ordem = coluna.Ordem

            'Ir buscar as duas caixas de texto a ser preenchidas
            Dim txtCabecalho = TxtsCabecalho.FindAll(Function(x) x.Name = "txtAluno" & Ordem OrElse x.Name = "txtNumProcesso" & Ordem)

            For Each txtC As Telerik.Reporting.TextBox In txtCabecalho
                If txtC.Name.StartsWith("txtAluno") Then
                    txtC.Value = coluna.Nome
                Else
                    txtC.Value = coluna.ID
                End If
            Next
        Next
    End Sub

    Public Sub AddSource(items As IEnumerable(Of Formula))
        ' ToList builds a new list, so later changes to the passed sequence don't reach the
        ' report.
        MySource.DataSource = items.ToList
        Me.DataSource = MySource
    End Sub
    Public Sub AddSource(source As System.Data.DataTable)
        ' ToTypedList turns the table rows into Formula objects, and then the list overload does
        ' the binding.
        AddSource(source.ToTypedList(Of Formula))
    End Sub

    Private Function GetTxtsCabecalho() As List(Of Telerik.Reporting.TextBox)
        ' Gives 62 boxes in all. The search in SetCabecalhoDaTabela is by name, so their order
        ' here doesn't matter.
        Return {txtAluno1, txtAluno2, txtAluno3, txtAluno4, txtAluno5, txtAluno6, txtAluno7, txtAluno8, txtAluno9, txtAluno10, txtAluno11, txtAluno12, txtAluno13, txtAluno14, txtAluno15, txtAluno16, txtAluno17, txtAluno18, txtAluno19, txtAluno20, txtAluno21, txtAluno22, txtAluno23, txtAluno24, txtAluno25, txtAluno26, txtAluno27, txtAluno28, txtAluno29, txtAluno30, txtAluno31, txtNumProcesso1, txtNumProcesso2, txtNumProcesso3, txtNumProcesso4, txtNumProcesso5, txtNumProcesso6, txtNumProcesso7, txtNumProcesso8, txtNumProcesso9, txtNumProcesso10, txtNumProcesso11, txtNumProcesso12, txtNumProcesso13, txtNumProcesso14, txtNumProcesso15, txtNumProcesso16, txtNumProcesso17, txtNumProcesso18, txtNumProcesso19, txtNumProcesso20, txtNumProcesso21, txtNumProcesso22, txtNumProcesso23, txtNumProcesso24, txtNumProcesso25, txtNumProcesso26, txtNumProcesso27, txtNumProcesso28, txtNumProcesso29, txtNumProcesso30, txtNumProcesso31}.ToList()
    End Function


End Class
End Namespace

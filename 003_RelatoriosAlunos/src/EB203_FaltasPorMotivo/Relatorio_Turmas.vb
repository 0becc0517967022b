Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos.EB203_FaltasPorMotivo
Partial Public Class Relatorio_Turmas
    Inherits Telerik.Reporting.Report

#Region "Variaveis"

#End Region

    ''' <summary>
    ''' Fills the school year, date range and report identifier in the header.
    ''' </summary>
    Public Sub New(ByVal preencheConstrutor As Construtor)

        MyBase.New()

        'Esta chamada é requerida pelo designer.
        Me.InitializeComponent()

        ' The header boxes set below exist only after InitializeComponent, so these assignments
        ' must stay after it.
        Utils.SetDadosComuns(Me)

        'Adicione qualquer inicialização depois da chamada InitializeComponent().
        txtAnoLectivoEDatas.Value = "{0} (de {1} a {2})".FormatWith(
            preencheConstrutor.AnoLectivo,
            preencheConstrutor.DataInicio,
            preencheConstrutor.DataTermo)
        txtIDRelatorio.Value = preencheConstrutor.IDRelatorio

    End Sub

#Region "Dados"

    ''' <summary>
    ''' Devolve todos os elementos do tipo 'Formula' para completar com os elementos desejados
    ''' </summary>
    ''' <remarks></remarks>
    Friend Property MySource As New Source

    ''' <summary>
    ''' Desenha o cabeçalho da tabela e preenche com os dados das colunas passadas
    ''' </summary>
    ''' <param name="Colunas">Colunas com os respectivos dados</param>
    ''' <remarks></remarks>
    Public Sub SetCabecalhoDaTabela(ByVal Colunas As IEnumerable(Of Coluna))
        ' The Name of each box must follow the pattern "txtAluno" or "txtNumProcesso" plus its
        ' number, or the lookup below will not find it.
        Dim txts As List(Of Telerik.Reporting.TextBox) = Me.GetTxtsCabecalho

        ' Each column writes only the two boxes of its own Ordem. Boxes with no matching column
        ' keep the values set in the designer, and a repeated Ordem leaves the last column's
        ' values.
        For Each coluna In Colunas
            Dim num = coluna.Ordem
            ' Names are compared whole, so an Ordem of 1 matches "txtAluno1" and "txtNumProcesso1"
            ' but not "txtAluno10". An Ordem outside 1 to 22 matches nothing and that column is
            ' silently dropped.
            Dim txtNome = txts.FindAll(Function(x) x.Name = "txtAluno" & num OrElse x.Name = "txtNumProcesso" & num)
            For Each txt In txtNome
                With txt
                    ' Every matched box starts with one of the two prefixes, so a box that does
                    ' not start with "txtAluno" gets the process number.
                    If (txt.Name.StartsWith("txtAluno")) Then
                        .Value = coluna.Nome
                    Else
                        .Value = coluna.ID
                    End If
                End With
            Next
        Next
    End Sub

    ''' <summary>
    ''' Devolve todas as caixas de texto do cabeçalho da tabela
    ''' </summary>
    ''' <remarks></remarks>
    Private Function GetTxtsCabecalho() As List(Of Telerik.Reporting.TextBox)
        Dim txts As List(Of Telerik.Reporting.TextBox)

        ' Must hold one name box and one process-number box for every position up to
        ' NumeroColunasDisponiveis. Adding a column means adding both boxes here and raising that
        ' constant, or the new positions are never filled.
        txts = {txtAluno1, txtAluno2, txtAluno3, txtAluno4, txtAluno5, txtAluno6,
                txtAluno7, txtAluno8, txtAluno9, txtAluno10, txtAluno11, txtAluno12,
                txtAluno13, txtAluno14, txtAluno15, txtAluno16, txtAluno17, txtAluno18,
                txtAluno19, txtAluno20, txtAluno21, txtAluno22,
                txtNumProcesso1, txtNumProcesso2, txtNumProcesso3, txtNumProcesso4, txtNumProcesso5, txtNumProcesso6, txtNumProcesso7, txtNumProcesso8, txtNumProcesso9,
                txtNumProcesso10, txtNumProcesso11, txtNumProcesso12, txtNumProcesso13, txtNumProcesso14, txtNumProcesso15, txtNumProcesso16, txtNumProcesso17, txtNumProcesso18,
                txtNumProcesso19, txtNumProcesso20, txtNumProcesso21, txtNumProcesso22}.ToList()

        Return txts
    End Function

    ''' <summary>
    ''' Adiciona os dados dos elementos ao Source
    ''' </summary>
    ''' <param name="items">Itens para preencher o relatório</param>
    ''' <remarks></remarks>
    Public Sub AddSource(ByVal items As IEnumerable(Of Formula))
        ' The items are enumerated once here, so a deferred query does not run again each time the
        ' report reads its data.
        MySource.DataSource = items.ToList
        ' The report is bound to the Source wrapper, not to the list, so report expressions reach
        ' the rows through its DataSource property. A later call replaces the previous list.
        Me.DataSource = MySource
    End Sub

    ''' <summary>
    ''' Adiciona os dados dos elementos ao Source
    ''' </summary>
    ''' <param name="source">Tabela para preencher o relatório</param>
    ''' <remarks></remarks>
    Public Sub AddSource(ByVal source As System.Data.DataTable)
        ' The table is converted to Formula rows and then goes through the same path as the typed
        ' list.
        Me.AddSource(source.ToTypedList(Of Formula))
    End Sub

    ''' <summary>
    ''' Holds the Formula rows that the report binds to.
    ''' </summary>
    Public Class Source
        Property DataSource() As List(Of Formula)
    End Class

#End Region

End Class
End Namespace

Imports Relatorios.SubTabelaRenovacaoMatricula

''' <summary>
''' The personal-data table of the enrolment renewal form (P108): each line shows what is on
''' record and leaves room for the change, in the order of DescricaoValor.Ordem.
''' </summary>
Partial Public Class SubTabelaRenovacaoMatricula
    Inherits Telerik.Reporting.Report

    Public Sub New(ByVal dados As Dados, ByVal ocultaAlteracao As Boolean)
        InitializeComponent()
        ' "aluno" alone, or "encarregado" and "educação" joined as "encarregado de educação".
        txtTitulo.Value = String.Join(" de ", {dados.Prefixo, dados.Sujeito, dados.Sufixo}.Where(Function(p) Not String.IsNullOrEmpty(p)))
        txtAlteracao.Visible = Not ocultaAlteracao
        DataSource = dados.Linhas.OrderBy(Function(l) l.Ordem).ToList()
    End Sub

End Class

Namespace Global.Relatorios.SubTabelaRenovacaoMatricula

    Public Class Dados

        Public Sub New(prefixo As String, sujeito As String, sufixo As String, comEnquadramento As Boolean, linhas As List(Of DescricaoValor))
            Me.Prefixo = prefixo
            Me.Sujeito = sujeito
            Me.Sufixo = sufixo
            Me.ComEnquadramento = comEnquadramento
            Me.Linhas = linhas
        End Sub

        Public Property Prefixo As String
        Public Property Sujeito As String
        Public Property Sufixo As String
        ''' <summary>
        ''' True when the lines include the starred Enquadramento line that the legend explains.
        ''' </summary>
        Public Property ComEnquadramento As Boolean
        Public Property Linhas As List(Of DescricaoValor)

        Public Class DescricaoValor

            Public Sub New(descricao As String, valor As String, alteracao As String, ordem As Integer)
                Me.Descricao = descricao
                Me.Valor = valor
                Me.Alteracao = alteracao
                Me.Ordem = ordem
            End Sub

            Public Property Descricao As String
            Public Property Valor As String
            Public Property Alteracao As String
            Public Property Ordem As Integer

        End Class

    End Class

End Namespace

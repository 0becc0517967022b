Imports CoreCALMELIA

Namespace Relatorios.Alunos
Partial Public Class Subreport_DL542018


    Sub New(dados As EB205_PlanoTurma.Construtor,
            titulo As String)

        ' O contrutor chamado pelo designer
        InitializeComponent()

        ' Define o titulo
        TextBox1.Value = titulo

        ' Configura o rodapé
        setFooterPlanoTurma(Me.PageFooterSection1, dados)

    End Sub

    Class Formula

        Public Property Dados As New List(Of Dados)

    End Class

    Class Dados

        Public Property Numero As Integer
        Public Property Nome As String

        Public Property Medidas As New List(Of String)

    End Class

    ' Tabela que recebe os dados
    Private Class Tabela

        ''' <summary>
        ''' Table1 binds its DataSource to Fields.Linhas, so renaming this property leaves the table
        ''' empty.
        ''' </summary>
        Public Property Linhas As New List(Of Linha)

    End Class

    ' Linha temporaria
    Private Class Linha

        Public Property Numero As Integer
        Public Property Nome As String
        Public Property Medida As String

        Sub New(Numero As Integer, Nome As String, Medida As String)

            Me.Numero = Numero
            Me.Nome = Nome
            Me.Medida = Medida


        End Sub


    End Class


    Public Sub SetToReport(dados As Formula)

        Dim resultado As New Tabela

        For Each dado As Dados In dados.Dados
            ' A student with no measures adds no row and is left out of the table; one with three
            ' measures gives three rows, regrouped under one number and name.
            For i = 0 To dado.Medidas.Count - 1

                Dim linha As New Linha(dado.Numero, dado.Nome, dado.Medidas(i))

                resultado.Linhas.Add(linha)
            Next
        Next

        ' 3, A inserçao dos dados no relatorio tem de ser feia assim. Em DataSource
        DataSource = resultado

    End Sub

End Class
End Namespace

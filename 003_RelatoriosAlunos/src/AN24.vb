' Report whose nested Formula holds one student's identity, parents, schooling and document
' fields, mostly as ready-made text. The constructor builds the designer layout and then applies
' shared settings, and AddSource binds one Formula as the data.
Namespace Relatorios.Alunos
Partial Public Class AN24
    Public Class Formula

#Region " Properties "

        Property NomeChefeSA As String
        Property ServicoAdmin As String
        Property NomeEscola As String
        Property NomeAluno As String
        Property TipoDocID As String
        Property NumDocID As String
        Property NomePai As String
        Property NomeMae As String
        ''' <summary>
        ''' Dates are kept as String, so the caller formats them before binding.
        ''' </summary>
        Property DataNascimento As String
        Property Morada As String
        Property frequenta As String
        Property CicloEnsino As String
        Property Ano As String
        Property Turma As String
        Property NumAluno As String
        Property Situacao As String
        Property NumProcesso As String
        Property Local As String
        Property Data As String
        Property IDRelatorio As String
        ''' <summary>
        ''' Only Boolean field; every other one is text.
        ''' </summary>
        Property Estrangeiro As Boolean
        Property Naturalidade As String

#End Region

    End Class

#Region " Construtores "

    Sub New()
        ' Chamada necessária para o Report Designer
        InitializeComponent()
        ' Runs after InitializeComponent, so the designer-built report already exists.
        Utils.SetDadosComuns(Me)
    End Sub

#End Region

#Region " Métodos "

    Sub AddSource(ByVal source As Formula)
        ' Binds a single object, replacing any earlier source.
        Me.DataSource = source
    End Sub

#End Region

End Class
End Namespace

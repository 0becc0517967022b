' Fills a report's header fields from a Construtor and binds its detail rows and embedded
' subreport to data. The constructor copies Construtor values into text controls once. Then either
' AddSource overload sets the report's DataSource to Formula rows, with a DataTable first
' converted to a typed list. The two subreport methods pass their data straight to the embedded
' SubRelatorioP0841.
Imports MilaLia.Core
Imports MilaLia.Core.Extensions.Data
Partial Public Class P084

    Sub New(dados As Construtor)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Utils.SetDadosComuns(Me)
        ' These assignments come after InitializeComponent because the designer creates the text
        ' controls there. Only some Construtor properties are copied into the report.
        txtConcelho.Value = dados.Concelho
        txtDataEmissao.Value = dados.DataEmissao
        txtDataNascimento.Value = dados.DataNascimento
        txtFreguesia.Value = dados.Freguesia
        txtNome.Value = dados.Nome
        txtNomeCurso.Value = dados.NomeCurso
        txtNomeMae.Value = dados.NomeMae
        txtNomePai.Value = dados.NomePai
        txtNomeMod.Value = dados.NomeMod
        txtNumBI.Value = dados.NumBI

    End Sub

    Public Class Construtor


        Public Property MostraLicenciamento As Boolean

        Public Property NomeMod As String

        Public Property Nome As String

        Public Property DataNascimento As String


        Public Property NumBI As String

        Public Property DataEmissao As String

        Public Property NomePai As String

        Public Property NomeMae As String

        Public Property Freguesia As String
        Public Property Concelho As String
        Public Property ClassificacaoFinalCurso As String
        Public Property NomeCurso As String

    End Class



    Public Class Formula

        Public Property NomeAluno As String
        Public Property NumProcesso As Integer
        Public Property Disciplina As String
        Public Property NumModulos As String
        Public Property NumTermo As String
        Public Property DesignacaoModulo As String
        Public Property Classificacao As String
        Public Property Data As String
        Public Property ClassificacaoFinal As String

        Public ReadOnly Property ValoresClassificacaoFinal As String
            Get
                ' Count works on the string's characters, so both Nothing and an empty string give
                ' "-- valores". A value such as "15" gives "valores".
                Return If(ClassificacaoFinal Is Nothing, "-- valores", If(ClassificacaoFinal.Count = 0, "-- valores", "valores"))
            End Get
        End Property

    End Class


    Public Sub AddSource(ByVal items As IEnumerable(Of Formula))
        MyBase.DataSource = items
    End Sub

    Public Sub AddSource(ByVal source As DataTable)
        ' The DataTable is mapped to Formula rows and handed to the IEnumerable overload, so both
        ' paths set the same DataSource.
        AddSource(source.ToTypedList(Of Formula))
    End Sub

    Public Sub AddSourceToSubReport(ByVal source As IEnumerable(Of SubRelatorioP084.Formula))
        SubRelatorioP0841.AddSource(source)
    End Sub

    ''' <summary>
    ''' Overload resolution sends the DataTable to the subreport's own AddSource.
    ''' </summary>
    Public Sub AddSourceToToSubRepor(ByVal source As DataTable)
        SubRelatorioP0841.AddSource(source)
    End Sub

End Class

' Fills the report in two calls: the constructor runs the shared setup and copies the Construtor's
' module name, company and licensed school into header fields, then SetToReport puts the Formula's
' school into its own field and binds the whole Formula, with its numbered points, as the data
' source.
Partial Public Class EFA023
#Region "Construtor de Dados"

    Public Class Construtor

        Public Property NomeMod As String
        Public Property EscolaLicenciada As String
        Public Property Empresa As String

    End Class

#End Region

#Region "Fórmula"

    ''' <summary>
    ''' Classe de Dados do relatório para popular na fórmula do prórpio relatório
    ''' </summary>
    Public Class Formula
        Public Property IDRelatorio As String = "EFA023"
        Public Property TipoConvocatoria As String
        Public Property Turma As String
        Public Property DataReuniao As String
        Public Property HorasReuniao As String
        Public Property Sala As String
        Public Property Freguesia As String
        Public Property DataPorExtenso As String
        Public Property Escola As String
        Public Property CargoDireccao As String
        ''' <summary>
        ''' Starts as an empty list rather than Nothing, so a Formula with no points can still be
        ''' bound.
        ''' </summary>
        Public Property ListaDados As New List(Of Dados)
        Public Class Dados
            Public Property NumPonto As String
            Public Property DescricaoPonto As String
        End Class
    End Class

#End Region

    Public Sub New(ByVal dados As Construtor)
        InitializeComponent()
        Utils.SetDadosComuns(Me)
        txtNomeMod.Value = dados.NomeMod
        txtEmpresa.Value = dados.Empresa
        txtEscolaLicenciada.Value = dados.EscolaLicenciada
    End Sub

    Public Sub SetToReport(ByVal item As Formula)
        txtNomeEscola.Value = item.Escola
        ' Only the school name is written to a field by hand above; the other Formula properties
        ' reach the report through this binding.
        DataSource = item
    End Sub

End Class

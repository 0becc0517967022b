' Builds a Telerik report of a class list. The constructor fills the header text boxes from a
' Construtor object and, for co-funded courses, places the school's FSE logo. The detail rows are
' Formula items, set as the report's DataSource by AddSource, either directly or after converting
' a DataTable.
Imports Relatorios.Common
Imports MilaLia.Core.Extensions.Data

Partial Public Class EFA008_RelacaoDeTurma2
    Inherits Telerik.Reporting.Report

    Public Sub New(dados As Construtor)
        MyBase.New()

        InitializeComponent()
        Utils.SetDadosComuns(Me)

        ' Header values are copied as given, with no formatting or null checks.
        txtCurso.Value = dados.Curso

        txtAnoFim.Value = dados.DataFim
        txtAnoInicio.Value = dados.DataInicio

        txtNomeMod.Value = dados.IDRelatorio
        txtTituloDocente.Value = dados.TituloDocente
        txtDiretorTurma.Value = dados.DiretorTurma
        txtEscolaLicenciada.Value = dados.EscolaLicenciada
        txtEmpresa.Value = dados.Empresa
        txtTituloDocente.Value = dados.TituloDocente
        txtNomeEscola.Value = dados.Escola

        'Receber a informação se o curso está financiado por FSE, e se sim carregar logótipo e definir a sua posição de acordo com a informação gravada
        If dados.CursoEcoFinanciado Then

            ' The logo position comes from the shared school data, not from the Construtor. A
            ' position that matches none of the three cases leaves every logo box empty.
            Select Case DadosComuns.Escola.PosicaoLogotipoFundoSocialEuropeu
                Case Enums.Posicao.Esquerda
                    pbLogoEsquerda.Value = DadosComuns.Escola.ImagemFundoSocialEuropeu
                Case Enums.Posicao.Centro
                    pbLogoCentral.Value = DadosComuns.Escola.ImagemFundoSocialEuropeu
                Case Enums.Posicao.Direita
                    pbLogoDireita.Value = DadosComuns.Escola.ImagemFundoSocialEuropeu
            End Select

        End If

    End Sub


    ''' <summary>
    ''' Holds the header values that the constructor copies into the report.
    ''' </summary>
    Public Class Construtor
        Public Property IDRelatorio As String
        Public Property Turma As String
        Public Property TituloDocente As String
        Public Property DiretorTurma As String
        Public Property CursoEcoFinanciado As Boolean
        Public Property Curso As String
        Public Property DataInicio As String
        Public Property DataFim As String
        Public Property NomeTurma As String
        Public Property Empresa As String
        Public Property Escola As String
        Public Property EscolaLicenciada As String

    End Class

    ''' <summary>
    ''' One detail row of the report.
    ''' </summary>
    Public Class Formula
        Public Property NumMatricula As Integer
        Public Property Nome As String
        Public Property Percurso As String
        Public Property DataInicio As String
        Public Property Situacao As String
        Public Property Idade As Integer
        Public Property NumProcesso As String
        Public Property Data As String
    End Class

#Region "Métodos"
    Public Sub AddSource(items As IEnumerable(Of Formula))
        ' Each call replaces the previous data source, so the last call decides what the report
        ' shows.
        Me.DataSource = items
    End Sub

    Public Sub AddSource(source As DataTable)
        ' Converts the table rows into Formula items and passes them to the other overload, so
        ' both overloads end in the same DataSource assignment.
        AddSource(source.ToTypedList(Of Formula)())
    End Sub

#End Region
End Class

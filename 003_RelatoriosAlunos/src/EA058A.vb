Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core.ViewModel
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos
Partial Public Class EA058A : Inherits Telerik.Reporting.Report

#Region "Construtor"

    ''' <summary>
    ''' Cria uma nova fórmula
    ''' </summary>
    ''' <remarks></remarks>
    Public Class Formula

#Region "Propriedades"

        Public Property NumMatricula As Int32
        'REMOVE/ESTA EM PRODUÇÃO O CAMPO NUMPROCESSO NO ID_MATRICULA MAS NA PRÉ ESTA A NEED E NO 2.5 ESTA O NUMMATRICULA
        Public ReadOnly Property NumMatriculaGet As Int32
            Get
                ' The getter writes back: when NumMatricula is 0 it copies NumProcesso into it, so
                ' later reads of NumMatricula also return the process number. If both are 0 it
                ' stays 0.
                If Me.NumMatricula = 0 Then Me.NumMatricula = Me.NumProcesso
                Return Me.NumMatricula
            End Get
        End Property
        Public Property Nome As String
        Public Property Idade As Int32
        Public Property DataNascimento As DateTime
        Public Property Ano As String
        Public Property Situacao As String
        Public Property Repetentes As String
        Public Property NumProcesso As Int32
        Public Property Instrumento As String
        Public Property Grau As String

        Public Property ASE As String
        Public Property NEE As String

#End Region 'Propriedades

    End Class

    ''' <summary>
    ''' Cria um dado relatório para atribuir à formula
    ''' </summary>
    ''' <remarks></remarks>
    Public Class Construtor

#Region "Propriedades"

        Public Property IDRelatorio As String
        Public Property AnoLetivo As String
        Public Property Escola As String
        Public Property Turma As String
        Public Property Ciclo As String
        Public Property TituloDocente As String
        Public Property DiretorTurma As String
        Public Property CursoEcoFinanciado As Boolean

#End Region 'Propriedades

    End Class

#End Region 'Construtor

#Region "Construtor"

    Public Sub New(ByVal dados As Construtor)
        InitializeComponent()
        ' This runs after InitializeComponent because that is where the report items it may fill
        ' are created.
        Utils.SetDadosComuns(Me)

        'Vamos colocar o código para mostrar o fundo social
        'por defeito a imagem é transparente (nem é preciso ir á base de dados
        'procurar a imagem....e só ponho visivel se depois o codigo o definir.

        txtAnoLetivoEscolarTurma.Value = "{0}{1}{2}".FormatWith(dados.AnoLetivo, vbCrLf, dados.Turma)
        txtCiclo.Value = dados.Ciclo

        txtEscola.Value = dados.Escola

        txtIDRelatorio.Value = dados.IDRelatorio
        txtTituloDocente.Value = dados.TituloDocente
        txtDiretorTurma.Value = dados.DiretorTurma

        ' Only co-financed courses get the European Social Fund image, in the one picture box
        ' chosen by the school's position setting. Any other position value shows no logo.
        If dados.CursoEcoFinanciado = True Then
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

#End Region 'Construtor

#Region "Métodos"

    ''' <summary>
    ''' Actualiza a fonte de informação do relatório
    ''' </summary>
    ''' <param name="items">Fonte de informação</param>
    ''' <remarks></remarks>
    Public Sub AddSource(ByVal items As IEnumerable(Of Formula))
        ' This replaces the designer's ObjectDataSource. The detail and footer text boxes bind to
        ' Formula properties by name, such as NumMatriculaGet, Nome and DataNascimento, so
        ' renaming a property breaks its column.
        DataSource = items
    End Sub

    ''' <summary>
    ''' Actualiza a fonte de informação do relatório
    ''' </summary>
    ''' <param name="source">Fonte de informação</param>
    ''' <remarks></remarks>
    Public Sub AddSource(ByVal source As System.Data.DataTable)
        Me.AddSource(source.ToTypedList(Of Formula))
    End Sub

#End Region 'Métodos

End Class
End Namespace

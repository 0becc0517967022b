' Builds a student assessment report in two steps: the constructor copies header values from a
' Construtor into the report's fields and sets the title and logo, then AddSource binds the
' Formula rows.
Imports MilaLia.Core.Extensions.Data


Namespace Relatorios.Alunos
Partial Public Class EB153

#Region " Construtores "

    Sub New(ByVal dados As Construtor)

        'Este cÃ³digo Ã© necessÃ¡rio na inicializaÃ§Ã£o do mÃ©todo
        InitializeComponent()
        SetDadosComuns(Me)

        txtIDRelatorio.Value = dados.IDRelatorio
        txtCertificado.Value = dados.Certificacao
        txtAnoLetivo.Value = dados.AnoLetivo
        txtCargoDireccao.Value = dados.CargoDireccao
        txtDataProfessor.Value = dados.DataProfessor
        txtNomeDisciplina.Value = dados.NomeDisciplina
        txtNomeModulo.Value = dados.NomeModulo
        ' Year and class are joined with a space inside bold tags, so 10 and B show as bold "10
        ' B".
        txtAnoTurma.Value = "<b>" & dados.Ano & " " & dados.Turma & "</b>"

        If dados.UsaDescricaoUFCD Then
            txtTitulo_.Value = "PAUTA DE AVALIAÇÃO POR UFCD"
            txtModulo.Value = "UFCD"
        End If

        ' Only for financed courses: the school's configured position picks which one of three
        ' picture boxes gets the image, and any other position places none.
        If dados.CursoEcoFinanciado Then
            Select Case DadosComuns.Escola.PosicaoLogotipoFundoSocialEuropeu
                Case Enums.Posicao.Direita : pbLogoDireita.Value = DadosComuns.Escola.ImagemFundoSocialEuropeu
                Case Enums.Posicao.Centro : pbLogoCentral.Value = DadosComuns.Escola.ImagemFundoSocialEuropeu
                Case Enums.Posicao.Esquerda : pbLogoEsquerda.Value = DadosComuns.Escola.ImagemFundoSocialEuropeu
            End Select
        End If
        
    End Sub

    Public Class Construtor
        ''' <summary>
        ''' Defaults to the report's own code, so callers may leave it unset.
        ''' </summary>
        Public Property IDRelatorio As String = "EB153"
        Public Property Certificacao As String
        Public Property Ano As String
        Public Property AnoLetivo As String
        Public Property CargoDireccao As String
        Public Property DataProfessor As String
        Public Property Turma As String
        Public Property NomeDisciplina As String
        Public Property NomeModulo As String
        Public Property CursoEcoFinanciado As Boolean
        Public Property UsaDescricaoUFCD As Boolean = False
    End Class

    Public Class Formula
        Public Property Numero As String
        Public Property Nome As String
        Public Property Classificacao As String
        Public Property Aprovado As String
    End Class

#End Region

#Region " AddSource "

    Public Sub AddSource(ByVal items As IEnumerable(Of Formula))
        Me.DataSource = items
    End Sub

    Public Sub AddSource(ByVal source As DataTable)
        ' Converts each row to a Formula and reuses the list overload, so both paths end in the
        ' same DataSource assignment.
        AddSource(source.ToTypedList(Of Formula))
    End Sub

#End Region

End Class

End Namespace

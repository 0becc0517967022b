' Holds one question row of a characterization report together with the school, class and student
' header values, as settable properties whose only logic is the MostraSoTexto flag. Option labels
' and answers are paired by number, Opcao1 with Resposta_Opcao1 through Opcao18 with
' Resposta_Opcao18. System.Drawing is imported for the Image type of the Imagem property.
Imports System.Drawing

Namespace Relatorios.Alunos.RelatorioCaraterizacao
Public Class Formula

    Public Property IdPergunta As String = ""
    Public Property Titulo As String = Nothing
    Public Property Pessoa As String = Nothing
    Public Property Propriedade As String = Nothing

    ''' <summary>
    ''' Each option label starts as the literal "Standard", so a label the caller never set can be
    ''' told apart from an assigned one; MostraSoTexto tests Opcao2 against this value.
    ''' </summary>
    Public Property Opcao1 As String = "Standard"
    Public Property Opcao2 As String = "Standard"
    Public Property Opcao3 As String = "Standard"
    Public Property Opcao4 As String = "Standard"
    Public Property Opcao5 As String = "Standard"
    Public Property Opcao6 As String = "Standard"
    Public Property Opcao7 As String = "Standard"
    Public Property Opcao8 As String = "Standard"
    Public Property Opcao9 As String = "Standard"
    Public Property Opcao10 As String = "Standard"
    Public Property Opcao11 As String = "Standard"
    Public Property Opcao12 As String = "Standard"
    Public Property Opcao13 As String = "Standard"
    Public Property Opcao14 As String = "Standard"
    Public Property Opcao15 As String = "Standard"
    Public Property Opcao16 As String = "Standard"
    Public Property Opcao17 As String = "Standard"
    Public Property Opcao18 As String = "Standard"

    ''' <summary>
    ''' Answers have no initializer and start as Nothing, unlike the labels above.
    ''' </summary>
    Public Property Resposta_Opcao1 As String
    Public Property Resposta_Opcao2 As String
    Public Property Resposta_Opcao3 As String
    Public Property Resposta_Opcao4 As String
    Public Property Resposta_Opcao5 As String
    Public Property Resposta_Opcao6 As String
    Public Property Resposta_Opcao7 As String
    Public Property Resposta_Opcao8 As String
    Public Property Resposta_Opcao9 As String
    Public Property Resposta_Opcao10 As String
    Public Property Resposta_Opcao11 As String
    Public Property Resposta_Opcao12 As String
    Public Property Resposta_Opcao13 As String
    Public Property Resposta_Opcao14 As String
    Public Property Resposta_Opcao15 As String
    Public Property Resposta_Opcao16 As String
    Public Property Resposta_Opcao17 As String
    Public Property Resposta_Opcao18 As String

    Public Property Agrupamento As String = Nothing
    Public Property Imagem As Image = Nothing

    Public Property IDRelatorio As String = Nothing
    Public Property MoradaEscola As String = Nothing
    Public Property Telefone As String = Nothing
    Public Property Fax As String = Nothing
    Public Property Email As String = Nothing
    Public Property AnoLetivo As String = Nothing
    Public Property Ano As String = Nothing
    Public Property Turma As String = Nothing

    ''' <summary>
    ''' Like the option labels, this defaults to "Standard" rather than Nothing.
    ''' </summary>
    Public Property Descricao As String = "Standard"

    Public Property NumProcesso As String
    Public Property NomeAluno As String

    Public Property EsconderQuadradoResposta As Boolean
    ''' <summary>
    ''' True only when Opcao2 still holds its "Standard" default and EsconderQuadradoResposta is
    ''' set. For example, Opcao2 = "Sim" with EsconderQuadradoResposta = True gives False, and
    ''' Opcao2 left at "Standard" with EsconderQuadradoResposta = False also gives False.
    ''' </summary>
    Public ReadOnly Property MostraSoTexto As Boolean
        Get
            Return (Opcao2 = "Standard" AndAlso EsconderQuadradoResposta)
        End Get
    End Property
End Class
End Namespace

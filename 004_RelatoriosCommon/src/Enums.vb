Public Class Enums
    Public Enum Organizacao
        Classica
        Semestral
        Trimestral
    End Enum

    Public Enum NumeroAluno
        ''' <summary>
        ''' Description attributes carry the display text for each member.
        ''' </summary>
        <ComponentModel.Description("N.º Processo")>
        Processo
        <ComponentModel.Description("N.º Ordem")>
        Ordem
    End Enum

    Public Enum Posicao
        Esquerda
        Centro
        Direita
    End Enum
End Class



' Holds P011 report options, with ComponentModel attributes that give property editors each
' option's category, label, description and default.
Imports System.ComponentModel

Namespace P011
Public Class Configuracao

    ''' <summary>
    ''' Browsable(False) hides this option from such editors.
    ''' </summary>
    <[Category]("Informativo de Educação a Distância"),
       [Description]("Resumo: Sublinha as Negações e Oménas dos Períodos de um Conteúdo.<br />"),
       [DisplayName]("INATIVO_EAD"),
       [DefaultValue](True),
       [Browsable](False)>
    Public Property INATIVO_EAD As Boolean

    <[Category]("Assinatura"),
    [Description]("Permite Mostrar ou Esconder a Área de Assinaturas"),
    [DisplayName]("Mostrar assinaturas"),
    [DefaultValue](False)>
    Public Property MostrarAssinaturas As Boolean

End Class
End Namespace

''' <summary>
''' The overall qualitative assessment that P51 embeds: parameters and their assessment, as in
''' ParametroAvaliacao.
''' </summary>
Public Class AvaliacaoQualitativaGlobal
    Inherits ParametroAvaliacao
End Class

''' <summary>
''' The closing lines of P084's individual record: parameters and their marks, as in
''' ParametroAvaliacao.
''' </summary>
Public Class SubRelatorioP084
    Inherits ParametroAvaliacao
End Class

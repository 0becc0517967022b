' Single P092 option; MostraLicenciamento is False until set.
Namespace P092
Public Class Configuracao

    Public Property MostraLicenciamento As Boolean

End Class
End Namespace

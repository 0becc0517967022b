' Subreport of EB209_RTP_PEI_PIT (no file held it): the signature block that closes with the date
' of approval (homologação), a plain layout.
Namespace Relatorios.Alunos
Public Class SubDL54_AssinaturasComDataHomologacao
    Inherits SubDL54_Assinaturas

    Public Overloads Sub SetToReport(dados As List(Of String), titulo As String, dataHomologacao As String, daEspacoTop As Boolean)
        SetToReport(dados, titulo, dataHomologacao, daEspacoTop, False)
    End Sub
End Class
End Namespace

' Holds the data bound to the statistics report: a percentage record and a list of levels whose
' header texts the report copies into its column captions.
Namespace Relatorios.Alunos.SubEstatistica_semMencoes
Partial Public Class Relatorio
    Partial Public Class Formula
        Property Percentagens As New Percentagem
        Property Niveis As New List(Of Nivel)

        Partial Public Class Disciplina
            Property Disc1doCabecalho As String
            Property Disc2doCabecalho As String
            Property Disc3doCabecalho As String
            Property Disc4doCabecalho As String
        End Class
    End Class

End Class
End Namespace

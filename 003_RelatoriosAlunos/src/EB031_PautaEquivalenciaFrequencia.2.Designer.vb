Namespace Relatorios.Alunos
Partial Public Class EB031_PautaEquivalenciaFrequencia
    Inherits Telerik.Reporting.Report

    Partial Public Class Formula
        Public Class Disciplina
            Public Property Disc1doCabecalho As String
            Public Property Disc2doCabecalho As String
            Public Property Disc3doCabecalho As String
            Public Property Disc4doCabecalho As String
            Public Property Disc5doCabecalho As String
            Public Property Disc6doCabecalho As String
            Public Property Disc7doCabecalho As String
            Public Property Disc8doCabecalho As String
            Public Property Disc9doCabecalho As String
            Public Property Disc10doCabecalho As String
            Public Property Disc11doCabecalho As String
            Public Property Disc12doCabecalho As String
        End Class

        Public Class Nota
            Inherits Disciplina

            Public Property EscondeColunas As Boolean = False
            Public Property PE1 As String
            Public Property PO1 As String
            Public Property PP1 As String
            Public Property CF1 As String
            Public Property PE2 As String
            Public Property PO2 As String
            Public Property PP2 As String
            Public Property CF2 As String
            Public Property PE3 As String
            Public Property PO3 As String
            Public Property PP3 As String
            Public Property CF3 As String
            Public Property PE4 As String
            Public Property PO4 As String
            Public Property PP4 As String
            Public Property CF4 As String
            Public Property PE5 As String
            Public Property PO5 As String
            Public Property PP5 As String
            Public Property CF5 As String
            Public Property PE6 As String
            Public Property PO6 As String
            Public Property PP6 As String
            Public Property CF6 As String
            Public Property PE7 As String
            Public Property PO7 As String
            Public Property PP7 As String
            Public Property CF7 As String
            Public Property PE8 As String
            Public Property PO8 As String
            Public Property PP8 As String
            Public Property CF8 As String
            Public Property PE9 As String
            Public Property PO9 As String
            Public Property PP9 As String
            Public Property CF9 As String
            Public Property PE10 As String
            Public Property PO10 As String
            Public Property PP10 As String
            Public Property CF10 As String
            Public Property PE11 As String
            Public Property PO11 As String
            Public Property PP11 As String
            Public Property CF11 As String
            Public Property PE12 As String
            Public Property PO12 As String
            Public Property PP12 As String
            Public Property CF12 As String
            Public Property NumIdentificacao As String
            Public Property Nome As String
            Public Property Situacao As String
            Public Property Sombreado As Boolean = False

        End Class
    End Class

End Class
End Namespace

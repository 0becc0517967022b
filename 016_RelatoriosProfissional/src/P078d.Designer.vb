Partial Public Class P078d
    Inherits Telerik.Reporting.Report

    Partial Public Class Formula
        Inherits Relatorios.Profissional.P078d.Construtor

        Partial Public Class RegistoIndividualPercursoEscolar

            Public Property ClassificacaoModulo_Disc2 As Double
            Public Property ClassificacaoModulo_Disc3 As Double
            Public Property ClassificacaoModulo_Disc4 As Double
            Public Property ClassificacaoModulo_Disc5 As Double
            Public Property ClassificacaoModulo_Disc6 As Double
            Public Property DataModulo_Disc1 As String
            Public Property DataModulo_Disc2 As String
            Public Property DataModulo_Disc3 As String
            Public Property DataModulo_Disc4 As String
            Public Property DataModulo_Disc5 As String
            Public Property DataModulo_Disc6 As String
        End Class
    End Class
End Class

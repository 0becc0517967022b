Partial Public Class P116
    Inherits Telerik.Reporting.Report

    Partial Public Class Formula
        Inherits Relatorios.Profissional.P116.Construtor
        Public Class ExecucaoTurma
            Public Property Processo As Integer
            Public Property Nome As String
            Public Property NomeDisciplina1 As String
            Public Property NomeDisciplina2 As String
            Public Property NomeDisciplina3 As String
            Public Property NomeDisciplina4 As String
            Public Property NomeDisciplina5 As String
            Public Property NomeDisciplina6 As String
            Public Property NomeDisciplina7 As String
            Public Property NomeDisciplina8 As String
            Public Property NomeDisciplina9 As String
            Public Property NomeDisciplina10 As String
            Public Property NomeDisciplina11 As String
            Public Property TLecionados_Disc1 As Integer
            Public Property TFaltas_Disc1 As Integer
            Public Property TRecuperados_Disc1 As Integer
            Public Property PercentagemFaltas_Disc1 As Double

            Public Property TLecionados_Disc2 As Integer
            Public Property TFaltas_Disc2 As Integer
            Public Property TRecuperados_Disc2 As Integer
            Public Property PercentagemFaltas_Disc2 As Double

            Public Property TLecionados_Disc3 As Integer
            Public Property TFaltas_Disc3 As Integer
            Public Property TRecuperados_Disc3 As Integer
            Public Property PercentagemFaltas_Disc3 As Double

            Public Property TLecionados_Disc4 As Integer
            Public Property TFaltas_Disc4 As Integer
            Public Property TRecuperados_Disc4 As Integer
            Public Property PercentagemFaltas_Disc4 As Double

            Public Property TLecionados_Disc5 As Integer
            Public Property TFaltas_Disc5 As Integer
            Public Property TRecuperados_Disc5 As Integer
            Public Property PercentagemFaltas_Disc5 As Double

            Public Property TLecionados_Disc6 As Integer
            Public Property TFaltas_Disc6 As Integer
            Public Property TRecuperados_Disc6 As Integer
            Public Property PercentagemFaltas_Disc6 As Double

            Public Property TLecionados_Disc7 As Integer
            Public Property TFaltas_Disc7 As Integer
            Public Property TRecuperados_Disc7 As Integer
            Public Property PercentagemFaltas_Disc7 As Double

            Public Property TLecionados_Disc8 As Integer
            Public Property TFaltas_Disc8 As Integer
            Public Property TRecuperados_Disc8 As Integer
            Public Property PercentagemFaltas_Disc8 As Double

            Public Property TLecionados_Disc9 As Integer
            Public Property TFaltas_Disc9 As Integer
            Public Property TRecuperados_Disc9 As Integer
            Public Property PercentagemFaltas_Disc9 As Double

            Public Property TLecionados_Disc10 As Integer
            Public Property TFaltas_Disc10 As Integer
            Public Property TRecuperados_Disc10 As Integer
            Public Property PercentagemFaltas_Disc10 As Double

            Public Property TLecionados_Disc11 As Integer
            Public Property TFaltas_Disc11 As Integer
            Public Property TRecuperados_Disc11 As Integer
            Public Property PercentagemFaltas_DisC11 As Double
        End Class
    End Class
End Class

Partial Public Class EFA016_MapaFaltasModulos
  Inherits Telerik.Reporting.Report

  Public Class Formula

#Region "Dados Privados"

    Public Property Processo As String
    Public Property Nome As String

    Public Property TLecionados_Disc1 As String
    Public Property TLecionados_Disc2 As String
    Public Property TLecionados_Disc3 As String
    Public Property TLecionados_Disc4 As String
    Public Property TLecionados_Disc5 As String
    Public Property TLecionados_Disc6 As String
    Public Property TLecionados_Disc7 As String
    Public Property TLecionados_Disc8 As String
    Public Property TLecionados_Disc9 As String
    Public Property TLecionados_Disc10 As String
    Public Property TLecionados_Disc11 As String

    Public Property TFaltas_Disc1 As String
    Public Property TFaltas_Disc2 As String
    Public Property TFaltas_Disc3 As String
    Public Property TFaltas_Disc4 As String
    Public Property TFaltas_Disc5 As String
    Public Property TFaltas_Disc6 As String
    Public Property TFaltas_Disc7 As String
    Public Property TFaltas_Disc8 As String
    Public Property TFaltas_Disc9 As String
    Public Property TFaltas_Disc10 As String
    Public Property TFaltas_Disc11 As String

    Public Property TRecuperados_Disc1 As String
    Public Property TRecuperados_Disc2 As String
    Public Property TRecuperados_Disc3 As String
    Public Property TRecuperados_Disc4 As String
    Public Property TRecuperados_Disc5 As String
    Public Property TRecuperados_Disc6 As String
    Public Property TRecuperados_Disc7 As String
    Public Property TRecuperados_Disc8 As String
    Public Property TRecuperados_Disc9 As String
    Public Property TRecuperados_Disc10 As String
    Public Property TRecuperados_Disc11 As String

    Public Property PercentagemFaltas_Disc1 As String
    Public Property PercentagemFaltas_Disc2 As String
    Public Property PercentagemFaltas_Disc3 As String
    Public Property PercentagemFaltas_Disc4 As String
    Public Property PercentagemFaltas_Disc5 As String
    Public Property PercentagemFaltas_Disc6 As String
    Public Property PercentagemFaltas_Disc7 As String
    Public Property PercentagemFaltas_Disc8 As String
    Public Property PercentagemFaltas_Disc9 As String
    Public Property PercentagemFaltas_Disc10 As String
    Public Property PercentagemFaltas_Disc11 As String


#End Region

  End Class

End Class

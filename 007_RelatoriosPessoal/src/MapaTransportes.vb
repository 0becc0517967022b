' Builds a Telerik transport report: a Dados object holds school header fields and per-entry rows,
' and the constructor totals those rows before binding the object as the data source.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class MapaTransportes
    Inherits Telerik.Reporting.Report

    Public Class Dados
        Public Property ImgCabecalho As System.Drawing.Image
        Public Property NomeEscola As String
        Public Property DataImpresso As String
        Public Property IDRelatorio As String
        Public Property MoradaEscola As String
        Public Property TelefoneEscola As String
        Public Property EmailEscola As String
        Public Property AnoMes As String

        ''' <summary>
        ''' One Linha per transport entry; the report constructor sums NumeroKM and ValorTotal
        ''' across these.
        ''' </summary>
        Public Property LstDados As List(Of Linha)

        Public Property TotalValorTotal As Decimal

        Public Property TotalKM As Decimal

        Public Class Linha
            Public Property Nome As String
            Public Property Datas As String

            Public Property LocalSaidaDestino As String

            Public Property NumeroKM As Decimal

            Public Property TipoTransporte As String

            Public Property ValorKM As Decimal

            Public Property ValorTotal As Decimal

            Public Property Anexos As String
        End Class

        Sub New()
            LstDados = New List(Of Linha)

            LstDados = New List(Of Linha)
        End Sub
    End Class

    ''' <summary>
    ''' Throws if data or its LstDados is Nothing; an empty list gives totals of zero.
    ''' </summary>
    Sub New(data As Dados)
        Me.InitializeComponent()

        ' Overwrites any caller-set totals before binding, e.g. rows of 12.5 and 7.5 km give
        ' TotalKM 20.
        data.TotalValorTotal = data.LstDados.Sum(Function(x) x.ValorTotal)
        data.TotalKM = data.LstDados.Sum(Function(x) x.NumeroKM)

        Utils.ConfigureHeaderImage(Me, data.ImgCabecalho)
        Me.DataSource = data

    End Sub

End Class

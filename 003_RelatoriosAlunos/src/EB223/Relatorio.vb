' Fills a report from a Dados record when it is constructed: after layout setup and common
' settings, each record value goes to its matching control, with both dates formatted and the QR
' code bytes turned into an image.
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core.Extensions

Namespace Relatorios.Alunos.EB223
Partial Public Class Relatorio

    Public Class Dados
        Public Property QRCode As Byte()
        Public Property Data As Date
        Public Property ReuniaoSolicitada As Date
        Public Property Sala As String
        Public Property Observacao As String
        Public Property ObservacaoDT As String
    End Class

    Public Sub New(dados As Dados, Optional idRelatorio As String = "EB223")
        MyBase.New()

        Me.InitializeComponent()

        SetDadosComuns(Me)

        pbQRCode.Value = dados.QRCode.ToImage()
        txtDetalhePedido.Value = String.Format("Detalhe do pedido de {0}", dados.Data.To_ddmmyyyyhhmmss)
        txtReuniaoSolicitada.Value = dados.ReuniaoSolicitada.To_ddmmyyyy_ZeroPadded
        txtSala.Value = dados.Sala
        txtObservacao.Value = dados.Observacao
        txtObservacaoDT.Value = dados.ObservacaoDT

        ' Shows "EB223" unless the caller passes another identifier.
        txtIDRelatorio.Value = idRelatorio
    End Sub

End Class
End Namespace

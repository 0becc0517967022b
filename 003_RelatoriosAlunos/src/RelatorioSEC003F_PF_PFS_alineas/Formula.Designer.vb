Namespace Relatorios.Alunos.RelatorioSEC003F_PF_PFS_alineas
Public Class Formula
    Public Property IDRelatorio As String = "SEC003F_alíneas"
    Public Property Alienas As String
    Public Property DTNome As String
    Public Property Secretario As String
    Public Property OrgaoGestao As String
    Public Property ListaDados As New Generic.List(Of Dados)
    Public Property NomeCurso As String
    Public Property Ano As String
    Public Property AnoLetivo As String
    Public Property Escola As String
    Public Property Turma As String
    Public Property Periodo As String

    Public Class Dados
        Public Property ComSombreadoDeLinha As Boolean
        Public Property Nome As String
        Public Property NMatricula As String
        Public Property Averbamentos As String
        Public Property NProcesso As String
        Public Property TipoFormacao1 As String
        Public Property TipoFormacao2 As String
        Public Property TipoFormacao3 As String
        Public Property TipoFormacao4 As String
        Public Property TipoFormacao5 As String
        Public Property TipoFormacao6 As String
        Public Property TipoFormacao7 As String
        Public Property Disc1 As String
        Public Property Disc2 As String
        Public Property Disc3 As String
        Public Property Disc4 As String
        Public Property Disc5 As String
        Public Property Disc6 As String
        Public Property Disc7 As String
        Public Property FJ1 As String
        Public Property FI1 As String
        Public Property CF1 As String
        Public Property CIF1 As String
        Public Property AV1 As String
        Public Property AL1 As String
        Public Property FJ2 As String
        Public Property FI2 As String
        Public Property CF2 As String
        Public Property CIF2 As String
        Public Property AV2 As String
        Public Property AL2 As String
        Public Property FJ3 As String
        Public Property FI3 As String
        Public Property CF3 As String
        Public Property CIF3 As String
        Public Property AV3 As String
        Public Property AL3 As String
        Public Property FJ4 As String
        Public Property FI4 As String
        Public Property CF4 As String
        Public Property CIF4 As String
        Public Property AV4 As String
        Public Property AL4 As String
        Public Property FJ5 As String
        Public Property FI5 As String
        Public Property CF5 As String
        Public Property CIF5 As String
        Public Property AV5 As String
        Public Property AL5 As String
        Public Property FJ6 As String
        Public Property FI6 As String
        Public Property CF6 As String
        Public Property CIF6 As String
        Public Property AV6 As String
        Public Property AL6 As String
        Public Property FJ7 As String
        Public Property FI7 As String
        Public Property CF7 As String
        Public Property CIF7 As String
        Public Property AV7 As String
        Public Property AL7 As String
    End Class

    Public ReadOnly Property NumeroAlunos As Integer
        Get
            Return ListaDados.Count
        End Get
    End Property
End Class
End Namespace

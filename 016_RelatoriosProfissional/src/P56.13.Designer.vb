Partial Public Class P56
    Inherits Telerik.Reporting.Report
    Partial Public Class Construtor
        Public Property PrimeiroCicloEE As String
        Public Property PrimeiroCicloMae As String
        Public Property PrimeiroCicloPai As String
        Public Property SegundoCicloEE As String
        Public Property SegundoCicloMae As String
        Public Property SegundoCicloPai As String
        Public Property TerceiroCicloEE As String
        Public Property TerceiroCicloMae As String
        Public Property TerceiroCicloPai As String
        Public Property AreaProfEE As String
        Public Property AreaProfMae As String
        Public Property AreaProfPai As String
        Public Property BacharEE As String
        Public Property BacharPai As String
        Public Property BacharMae As String
        Public Property BIArquivoIdentificacao As String
        Public Property BIEmissao As String
        Public Property CodigoPostalAluno As String
        Public Property ConcelhoAluno As String
        Public Property DataNascimento As String
        Public Property DesempregadoEE As String
        Public Property DesempregadoMae As String
        Public Property DesempregadoPai As String
        Public Property DistritoAluno As String
        Public Property DomesticoEE As String
        Public Property DomesticoMae As String
        Public Property DomesticoPai As String
        Public Property DoutuEE As String
        Public Property DoutuMae As String
        Public Property DoutuPai As String
        Public Property EmailAluno As String
        Public Property EmailPai As String
        Public Property EmailEE As String
        Public Property EmailMae As String
        Public Property EstudanteEE As String
        Public Property EstudanteMae As String
        Public Property EstudantePai As String
        Public Property FreguesiaAluno As String
        Public Property GrauParentescoEE As String
        Public Property LicenMae As String
    End Class
End Class

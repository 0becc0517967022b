Namespace Relatorios.Alunos
Partial Class EB100
    Inherits Telerik.Reporting.Report

    Partial Public Class Formula
        Public Property Curso10Ano3 As String
        Public Property Curso10Ano4 As String
        Public Property LinguaEstrangeira As String
        Public Property Disciplina1 As String
        Public Property Disciplina2 As String
        Public Property Disciplina3 As String
        Public Property EducacaoMoralReligiosa As SubEducacaoMoralReligiosa.Formula
        Public Property AutorizacaoSaida As SubAutorizacaoSaidaDaEscola.Formula
        Public Property SuprimeAutorizacaoSaidaEscola As Boolean
        Public Property EnsinoArticulado As SubEnsinoArticulado.Formula
        Public Property SuprimeEnsinoArticulado As Boolean
        Public Property TituloExtra As String
        Public Property NRSigo As String
        Public Property DataRodape As String
        Public Property SuprimeMoral As Boolean
        Public ReadOnly Property Titulo As String
            Get
                Dim tTitulo As String = IIf(BoletimNoTitulo, "BOLETIM", "RENOVAÇÃO").ToString
                Return tTitulo & " DE MATRÍCULA " & Me.TituloExtra
            End Get
        End Property
    End Class

End Class
End Namespace

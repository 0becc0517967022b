' Extends a Telerik report class with two nested classes that only hold values and have no logic
' of their own. Formula carries integer properties. Construtor carries string properties. Formula
' is declared Partial, so its members can merge with other partial declarations of the same class.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia
Namespace Relatorios.Alunos
Partial Public Class EB137_RegistoBiografico_PROFIJ
    Inherits Telerik.Reporting.Report

    Partial Public Class Formula
        ''' <summary>
        ''' These Integer properties default to 0 when they are never assigned. A stored zero
        ''' therefore looks the same as a value that was never set.
        ''' </summary>
        Public Property Classif3P_3 As Integer
        Public Property FaltasJust_3 As Integer
        Public Property FaltasInjust_3 As Integer

    End Class

    Public Class Construtor
        ''' <summary>
        ''' Every property of Construtor is a String, so dates, phone numbers and classifications
        ''' are kept as plain text. Nothing here parses or validates them, and a property that is
        ''' never set stays Nothing.
        ''' </summary>
        Public Property IDRelatorio As String
        Public Property AnoLetivo1 As String
        Public Property AnoLetivo2 As String
        Public Property AnoLetivo3 As String
        Public Property NomeAluno As String
        Public Property NomePai As String
        Public Property NomeMae As String
        Public Property Naturalidade As String
        Public Property NumBICartoCidadao As String
        Public Property Concelho As String
        Public Property ArquivoIdentificacao As String
        Public Property DataNascimento As String
        Public Property Curso As String
        Public Property NivelTipo As String
        Public Property Telefone As String
        Public Property residente As String

        Public Property ClassifAnualCurso_1 As String
        Public Property ClassifAnualCurso_2 As String
        Public Property ClassifAnualCurso_3 As String
        Public Property ClassifFinalCurso As String
        Public Property ClassifProvaAvalFinal As String
        Public Property Observacoes As String
        Public Property ChefeServicoAdministrativo As String
    End Class

End Class
End Namespace

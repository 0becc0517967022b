Namespace Relatorios.Alunos
Partial Class EB030
    Inherits Telerik.Reporting.Report
    Partial Public Class Formula
        Public Property Disc47() As String
        Public Property Disc48() As String
        Public Property Disc49() As String
        Public Property Disc50() As String
        Public Property Disc51() As String
        Public Property Repetente() As String
        Public Property Situacao() As String
        Public Property Num_Matric() As Integer
        Public Property Num_Proc() As String
        Public Property Idade() As String
        Public Property MostraIdade() As String
        Public Property Matriculado1() As String
        Public Property Matriculado2() As String
        Public Property Matriculado3() As String
        Public Property Matriculado4() As String
        Public Property Matriculado5() As String
        Public Property Matriculado6() As String
        Public Property Matriculado7() As String
        Public Property Matriculado8() As String
        Public Property Matriculado9() As String
        Public Property Matriculado10() As String
        Public Property Matriculado11() As String
        Public Property Matriculado12() As String
        Public Property Matriculado13() As String
        Public Property Matriculado14() As String
        Public Property Matriculado15() As String
        Public Property Matriculado16() As String
        Public Property Matriculado17() As String
        Public Property Matriculado18() As String
        Public Property Matriculado19() As String
        Public Property Matriculado20() As String
        Public Property Matriculado21() As String
        Public Property Matriculado22() As String
        Public Property Matriculado23() As String
        Public Property Matriculado24() As String
        Public Property Matriculado25() As String
        Public Property Matriculado26() As String
        Public Property Matriculado27() As String
        Public Property Matriculado28() As String
        Public Property Matriculado29() As String
        Public Property Matriculado30() As String
        Public Property Matriculado31() As String
        Public Property Matriculado32() As String
        Public Property Matriculado33() As String
        Public Property Matriculado34() As String
        Public Property Matriculado35() As String
        Public Property Matriculado36() As String
        Public Property Matriculado37() As String
        Public Property Matriculado38() As String
        Public Property Matriculado39() As String
        Public Property Matriculado40() As String
        Public Property Matriculado41() As String
        Public Property Matriculado42() As String
        Public Property Matriculado43() As String
        Public Property Matriculado44() As String
        Public Property Matriculado45() As String
        Public Property Matriculado46() As String
        Public Property Matriculado47() As String
        Public Property Matriculado48() As String
        Public Property Matriculado49() As String
        Public Property Matriculado50() As String
        Public Property Matriculado51() As String
    End Class
End Class
End Namespace

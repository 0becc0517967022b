Namespace Relatorios.Alunos
Partial Class EB079a
    Inherits Telerik.Reporting.Report

    Public Class Formula
        '
        ' Propriedades
        '
        Public Property ComSombreado As Boolean = False

        Public Property NumMatric() As Integer
        Public Property NumProc() As Integer
        Public Property Nome() As String

        Public Property CFinalCompSocioCultural() As String
        Public Property CFinalCompCientifica() As String
        Public Property CFinalCompTecnologica() As String
        Public Property CFinalCompPratica() As String
        Public Property CFinalCurso() As String

        Public Property Averbamentos() As String
        Public Property F1() As String
        Public Property N1() As String
        Public Property F2() As String
        Public Property N2() As String
        Public Property F3() As String
        Public Property N3() As String
        Public Property F4() As String
        Public Property N4() As String
        Public Property F5() As String
        Public Property N5() As String
        Public Property F6() As String
        Public Property N6() As String
        Public Property F7() As String
        Public Property N7() As String
        Public Property F8() As String
        Public Property N8() As String
        Public Property F9() As String
        Public Property N9() As String
        Public Property F10() As String
        Public Property N10() As String
        Public Property F11() As String
        Public Property N11() As String
        Public Property F12() As String
        Public Property N12() As String
        Public Property F13() As String
        Public Property N13() As String
        Public Property F14() As String
        Public Property N14() As String
        Public Property F15() As String
        Public Property N15() As String
        Public Property F16() As String
        Public Property N16() As String
        Public Property F17() As String
        Public Property N17() As String
        Public Property F18() As String
        Public Property N18() As String
        Public Property F19() As String
        Public Property N19() As String

        Public Property R1() As String
        Public Property R2() As String
        Public Property R3() As String
        Public Property R4() As String
        Public Property R5() As String
        Public Property R6() As String
        Public Property R7() As String
        Public Property R8() As String
        Public Property R9() As String
        Public Property R10() As String
        Public Property R11() As String
        Public Property R12() As String
        Public Property R13() As String
        Public Property R14() As String
        Public Property R15() As String
        Public Property R16() As String
        Public Property R17() As String
        Public Property R18() As String
        Public Property R19() As String
    End Class
End Class
End Namespace

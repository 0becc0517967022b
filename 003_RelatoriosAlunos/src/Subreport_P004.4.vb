' Adds three nested plain types with no behaviour of their own to the Telerik report class
' Subreport_P004. NomeDisciplina holds 28 string slots, Disc1 to Disc28. Formula has a few
' per-student fields followed by those same 28 slots, so the slot number is the only link between
' the two shapes. TipoRelatorio lists the report variants in one enum, and nothing here keeps
' shared state or needs a call order.
Namespace Relatorios.Alunos
Partial Public Class Subreport_P004
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' There is no constructor or initializer, so every slot stays Nothing until assigned.
    ''' </summary>
    Public Class NomeDisciplina
        Public Property Disc1 As String
        Public Property Disc2 As String
        Public Property Disc3 As String
        Public Property Disc4 As String
        Public Property Disc5 As String
        Public Property Disc6 As String
        Public Property Disc7 As String
        Public Property Disc8 As String
        Public Property Disc9 As String
        Public Property Disc10 As String
        Public Property Disc11 As String
        Public Property Disc12 As String
        Public Property Disc13 As String
        Public Property Disc14 As String
        Public Property Disc15 As String
        Public Property Disc16 As String
        Public Property Disc17 As String
        Public Property Disc18 As String
        Public Property Disc19 As String
        Public Property Disc20 As String
        Public Property Disc21 As String
        Public Property Disc22 As String
        Public Property Disc23 As String
        Public Property Disc24 As String
        Public Property Disc25 As String
        Public Property Disc26 As String
        Public Property Disc27 As String
        Public Property Disc28 As String
    End Class

    ''' <summary>
    ''' Integers default to 0 and strings to Nothing, so an unset Idade or NumProcesso reads as 0
    ''' rather than as missing.
    ''' </summary>
    Public Class Formula
        Public Property NumOrdem As Integer
        Public Property ASE As String
        Public Property NEE As String
        Public Property Repetente As String

        Public Property Nome As String
        Public Property Idade As Integer
        Public Property NumProcesso As Integer

        ''' <summary>
        ''' These carry the same 28 names as NomeDisciplina and are all String, so values are kept
        ''' as text rather than numbers.
        ''' </summary>
        Public Property Disc1 As String
        Public Property Disc2 As String
        Public Property Disc3 As String
        Public Property Disc4 As String
        Public Property Disc5 As String
        Public Property Disc6 As String
        Public Property Disc7 As String
        Public Property Disc8 As String
        Public Property Disc9 As String
        Public Property Disc10 As String
        Public Property Disc11 As String
        Public Property Disc12 As String
        Public Property Disc13 As String
        Public Property Disc14 As String
        Public Property Disc15 As String
        Public Property Disc16 As String
        Public Property Disc17 As String
        Public Property Disc18 As String
        Public Property Disc19 As String
        Public Property Disc20 As String
        Public Property Disc21 As String
        Public Property Disc22 As String
        Public Property Disc23 As String
        Public Property Disc24 As String
        Public Property Disc25 As String
        Public Property Disc26 As String
        Public Property Disc27 As String
        Public Property Disc28 As String

    End Class

    ''' <summary>
    ''' No values are given, so members number from 0 in order: P04 is 0 and P04i is 7.
    ''' </summary>
    Public Enum TipoRelatorio
        P04
        P04b
        P04c
        P04e
        P04f
        P04g
        P04h
        P04i
        ' Members the report's code uses by these names.
        retratoTitularNormal
        retratoTitularVerso
        retratoTitularVersoContraverso
        retratoProjNormal
        paisagemTitularNormal
        paisagemTitularVerso
        paisagemTitularVersoContraverso
        ''' <summary>
        ''' This member is 15, counting on from retratoTitularNormal at 8. Inserting or reordering
        ''' members shifts these numbers for anything that stores them as integers.
        ''' </summary>
        paisagemProjNormal
    End Enum

End Class
End Namespace

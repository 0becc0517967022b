' Declares, inside the Telerik report class EB030, a nested data-holder type whose only content is
' 51 auto-implemented string properties; it has no logic or validation, so values arrive only when
' callers set the properties directly.
Namespace Relatorios.Alunos
Partial Public Class EB030
    Inherits Telerik.Reporting.Report
#Region "Classes"
    ''' <summary>
    ''' Each instance is one flat record whose slots are independent and hold Nothing until
    ''' assigned, so code filling them must choose each property by name, not by index.
    ''' </summary>
    Public Class NomeDisciplina
        ''' <summary>
        ''' Numbering starts at 1, so a zero-based list position i maps to Disc(i+1); for example,
        ''' position 0 goes to Disc1.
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
        Public Property Disc29 As String
        Public Property Disc30 As String
        Public Property Disc31 As String
        Public Property Disc32 As String
        Public Property Disc33 As String
        Public Property Disc34 As String
        Public Property Disc35 As String
        Public Property Disc36 As String
        Public Property Disc37 As String
        Public Property Disc38 As String
        Public Property Disc39 As String
        Public Property Disc40 As String
        Public Property Disc41 As String
        Public Property Disc42 As String
        Public Property Disc43 As String
        Public Property Disc44 As String
        Public Property Disc45 As String
        Public Property Disc46 As String
        Public Property Disc47 As String
        Public Property Disc48 As String
        Public Property Disc49 As String
        Public Property Disc50 As String
        ''' <summary>
        ''' Disc51 is the last slot, so a list longer than 51 entries has no place for its extra
        ''' items in this type.
        ''' </summary>
        Public Property Disc51 As String
    End Class
#End Region
End Class
End Namespace

' Declares two plain data holders nested inside the Telerik report class EB152: Modulo, with
' String properties numbered 5 through 45, and Nota, with String properties numbered 3 through 30.
' Neither class has methods or logic, and each auto-implemented property holds Nothing until a
' caller assigns it. All three classes are Partial, so the compiler merges these members with any
' other declaration of the same class in this namespace.
Namespace Relatorios.Alunos
Partial Public Class EB152
    Inherits Telerik.Reporting.Report

Partial Public Class Modulo

    ''' <summary>
    ''' There is no indexer or collection here, so each value is reached only by its own property
    ''' name, and adding a number means adding a property.
    ''' </summary>
    Public Property Modulo5 As String
    Public Property Modulo6 As String
    Public Property Modulo7 As String
    Public Property Modulo8 As String
    Public Property Modulo9 As String
    Public Property Modulo10 As String
    Public Property Modulo11 As String
    Public Property Modulo12 As String
    Public Property Modulo13 As String
    Public Property Modulo14 As String
    Public Property Modulo15 As String
    Public Property Modulo16 As String
    Public Property Modulo17 As String
    Public Property Modulo18 As String
    Public Property Modulo19 As String
    Public Property Modulo20 As String
    Public Property Modulo21 As String
    Public Property Modulo22 As String
    Public Property Modulo23 As String
    Public Property Modulo24 As String
    Public Property Modulo25 As String
    Public Property Modulo26 As String
    Public Property Modulo27 As String
    Public Property Modulo28 As String
    Public Property Modulo29 As String
    Public Property Modulo30 As String
    Public Property Modulo31 As String
    Public Property Modulo32 As String
    Public Property Modulo33 As String
    Public Property Modulo34 As String
    Public Property Modulo35 As String
    Public Property Modulo36 As String
    Public Property Modulo37 As String
    Public Property Modulo38 As String
    Public Property Modulo39 As String
    Public Property Modulo40 As String
    Public Property Modulo41 As String
    Public Property Modulo42 As String
    Public Property Modulo43 As String
    Public Property Modulo44 As String
    ''' <summary>
    ''' This declaration gives Modulo 41 properties, numbered 5 through 45.
    ''' </summary>
    Public Property Modulo45 As String

End Class

Partial Public Class Nota

    ''' <summary>
    ''' Nota has 28 properties here, numbered 3 through 30. Every one is a String, so any numeric
    ''' value stored in it stays text and must be converted before it is used in arithmetic.
    ''' </summary>
    Public Property Nota3 As String
    Public Property Nota4 As String
    Public Property Nota5 As String
    Public Property Nota6 As String
    Public Property Nota7 As String
    Public Property Nota8 As String
    Public Property Nota9 As String
    Public Property Nota10 As String
    Public Property Nota11 As String
    Public Property Nota12 As String
    Public Property Nota13 As String
    Public Property Nota14 As String
    Public Property Nota15 As String
    Public Property Nota16 As String
    Public Property Nota17 As String
    Public Property Nota18 As String
    Public Property Nota19 As String
    Public Property Nota20 As String
    Public Property Nota21 As String
    Public Property Nota22 As String
    Public Property Nota23 As String
    Public Property Nota24 As String
    Public Property Nota25 As String
    Public Property Nota26 As String
    Public Property Nota27 As String
    Public Property Nota28 As String
    Public Property Nota29 As String
    Public Property Nota30 As String

End Class

End Class
End Namespace

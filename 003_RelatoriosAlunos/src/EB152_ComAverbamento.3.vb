' Declares two row-shaped data holders nested inside the EB152_ComAverbamento report class, which
' derives from Telerik.Reporting.Report. Neither holds logic: each is a flat set of
' auto-implemented String properties with numbered names, so a caller fills one column per
' property and reads it back by that exact name. The two types share no state and need no call
' order. They can be built and filled in any sequence.
Imports MilaLia.Core.Controller


Namespace Relatorios.Alunos
Partial Public Class EB152_ComAverbamento
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Not declared Partial, so its 40 String properties, Disciplina3 through Disciplina42, are its
    ''' whole shape. Numbering starts at 3, and no Disciplina1 or Disciplina2 exists.
    ''' </summary>
    Public Class Disciplina
        ''' <summary>
        ''' Each auto-implemented String property stays Nothing until assigned. Code reading these
        ''' must therefore handle Nothing as well as the empty string.
        ''' </summary>
        Public Property Disciplina3 As String
        Public Property Disciplina4 As String
        Public Property Disciplina5 As String
        Public Property Disciplina6 As String
        Public Property Disciplina7 As String
        Public Property Disciplina8 As String
        Public Property Disciplina9 As String
        Public Property Disciplina10 As String
        Public Property Disciplina11 As String
        Public Property Disciplina12 As String
        Public Property Disciplina13 As String
        Public Property Disciplina14 As String
        Public Property Disciplina15 As String
        Public Property Disciplina16 As String
        Public Property Disciplina17 As String
        Public Property Disciplina18 As String
        Public Property Disciplina19 As String
        Public Property Disciplina20 As String
        Public Property Disciplina21 As String
        Public Property Disciplina22 As String
        Public Property Disciplina23 As String
        Public Property Disciplina24 As String
        Public Property Disciplina25 As String
        Public Property Disciplina26 As String
        Public Property Disciplina27 As String
        Public Property Disciplina28 As String
        Public Property Disciplina29 As String
        Public Property Disciplina30 As String
        Public Property Disciplina31 As String
        Public Property Disciplina32 As String
        Public Property Disciplina33 As String
        Public Property Disciplina34 As String
        Public Property Disciplina35 As String
        Public Property Disciplina36 As String
        Public Property Disciplina37 As String
        Public Property Disciplina38 As String
        Public Property Disciplina39 As String
        Public Property Disciplina40 As String
        Public Property Disciplina41 As String
        ''' <summary>
        ''' Disciplina42 is the highest slot. Any value past it has no property to land in unless a
        ''' new one is added here.
        ''' </summary>
        Public Property Disciplina42 As String
    End Class

    Partial Public Class Modulo
        ''' <summary>
        ''' Modulo is declared Partial, so further members may be merged in from other declarations.
        ''' Here it holds Modulo3 through Modulo33, numbered in the same style.
        ''' </summary>
        Public Property Modulo3 As String
        Public Property Modulo4 As String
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
        ''' <summary>
        ''' Modulo33 is the last numbered property declared in this part of Modulo.
        ''' </summary>
        Public Property Modulo33 As String
    End Class

End Class
End Namespace

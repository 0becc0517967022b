' Holds the rows for a student report as a list of flat records, and tells whether any row uses
' more than fifteen discipline slots. Each Nota row carries student fields plus three parallel
' sets of string properties numbered 1 to 30. The constructor creates an empty Notas list.
' Maisde15Disciplinas reads only that list, so rows must be loaded into Notas before the flag
' means anything.
Imports System.Collections.Generic
Imports MilaLia.Core.Extensions
Imports MilaLia.Reporting

Namespace Relatorios.Alunos.SEC007
    ''' <summary>
    ''' Adds the Notas list and the fifteen-slot check to whatever Construtor supplies. Nothing here
    ''' overrides or calls base members.
    ''' </summary>
    Public Class Formula
        Inherits Construtor

#Region "Classes"
        ''' <summary>
        ''' One report row. Every property is a String, so ages, counts and discipline values stay
        ''' as text and no conversion or validation happens in this class.
        ''' </summary>
        Public Class Nota
            Public Property Nome As String
            Public Property Num_Matric As String
            Public Property Num_Proc As String
            Public Property Idade As String
            Public Property NEE As String
            ''' <summary>
            ''' Header names are stored on every row rather than once for the report. Slot 16 is the
            ''' one Maisde15Disciplinas inspects. An unused slot is expected to stay Nothing or
            ''' empty, because the check counts any other value as in use.
            ''' </summary>
            Public Property NomeDisc1DoCabecalho As String
            Public Property NomeDisc2DoCabecalho As String
            Public Property NomeDisc3DoCabecalho As String
            Public Property NomeDisc4DoCabecalho As String
            Public Property NomeDisc5DoCabecalho As String
            Public Property NomeDisc6DoCabecalho As String
            Public Property NomeDisc7DoCabecalho As String
            Public Property NomeDisc8DoCabecalho As String
            Public Property NomeDisc9DoCabecalho As String
            Public Property NomeDisc10DoCabecalho As String
            Public Property NomeDisc11DoCabecalho As String
            Public Property NomeDisc12DoCabecalho As String
            Public Property NomeDisc13DoCabecalho As String
            Public Property NomeDisc14DoCabecalho As String
            Public Property NomeDisc15DoCabecalho As String
            Public Property NomeDisc16DoCabecalho As String
            Public Property NomeDisc17DoCabecalho As String
            Public Property NomeDisc18DoCabecalho As String
            Public Property NomeDisc19DoCabecalho As String
            Public Property NomeDisc20DoCabecalho As String
            Public Property NomeDisc21DoCabecalho As String
            Public Property NomeDisc22DoCabecalho As String
            Public Property NomeDisc23DoCabecalho As String
            Public Property NomeDisc24DoCabecalho As String
            Public Property NomeDisc25DoCabecalho As String
            Public Property NomeDisc26DoCabecalho As String
            Public Property NomeDisc27DoCabecalho As String
            Public Property NomeDisc28DoCabecalho As String
            Public Property NomeDisc29DoCabecalho As String
            Public Property NomeDisc30DoCabecalho As String

            ''' <summary>
            ''' Thirty slots numbered like the header names. This class never reads them, so any
            ''' pairing with the same-numbered header is up to the code that fills and prints the
            ''' rows.
            ''' </summary>
            Public Property AlunosMatriculadosDisc1 As String
            Public Property AlunosMatriculadosDisc2 As String
            Public Property AlunosMatriculadosDisc3 As String
            Public Property AlunosMatriculadosDisc4 As String
            Public Property AlunosMatriculadosDisc5 As String
            Public Property AlunosMatriculadosDisc6 As String
            Public Property AlunosMatriculadosDisc7 As String
            Public Property AlunosMatriculadosDisc8 As String
            Public Property AlunosMatriculadosDisc9 As String
            Public Property AlunosMatriculadosDisc10 As String
            Public Property AlunosMatriculadosDisc11 As String
            Public Property AlunosMatriculadosDisc12 As String
            Public Property AlunosMatriculadosDisc13 As String
            Public Property AlunosMatriculadosDisc14 As String
            Public Property AlunosMatriculadosDisc15 As String
            Public Property AlunosMatriculadosDisc16 As String
            Public Property AlunosMatriculadosDisc17 As String
            Public Property AlunosMatriculadosDisc18 As String
            Public Property AlunosMatriculadosDisc19 As String
            Public Property AlunosMatriculadosDisc20 As String
            Public Property AlunosMatriculadosDisc21 As String
            Public Property AlunosMatriculadosDisc22 As String
            Public Property AlunosMatriculadosDisc23 As String
            Public Property AlunosMatriculadosDisc24 As String
            Public Property AlunosMatriculadosDisc25 As String
            Public Property AlunosMatriculadosDisc26 As String
            Public Property AlunosMatriculadosDisc27 As String
            Public Property AlunosMatriculadosDisc28 As String
            Public Property AlunosMatriculadosDisc29 As String
            Public Property AlunosMatriculadosDisc30 As String
            ''' <summary>
            ''' A third numbered set of thirty slots, also never read here.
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
            Public Property ASE As String
            Public Property Repetente As String
        End Class
#End Region

        ''' <summary>
        ''' Starting with an empty list means Maisde15Disciplinas can run on a new instance without
        ''' hitting a Nothing list.
        ''' </summary>
        Public Sub New()
            Notas = New List(Of Nota)
        End Sub

        ''' <summary>
        ''' True when at least one row has a 16th header name. For example, rows that fill only
        ''' NomeDisc1DoCabecalho through NomeDisc15DoCabecalho give False. If any single row sets
        ''' slot 16, the result is True. An empty list gives False.
        ''' </summary>
        Public ReadOnly Property Maisde15Disciplinas As Boolean
            Get
                ' Only slot 16 is tested, so a row that fills slot 17 while leaving 16 empty still
                ' gives False. Because the property is recomputed on each read, it reflects rows
                ' added after construction.
                Return Notas.Exists(Function(x) Not x.NomeDisc16DoCabecalho.NullOrEmpty)
            End Get
        End Property

        ''' <summary>
        ''' The list can be replaced as well as filled. Assigning Nothing here would make
        ''' Maisde15Disciplinas throw on its next read, since Exists is called on the list directly.
        ''' </summary>
        Public Property Notas As List(Of Nota)

    End Class

End Namespace

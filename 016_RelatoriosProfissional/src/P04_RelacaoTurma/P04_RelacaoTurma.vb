' Defines three property-only data holders with no logic of their own: one holds up to 28 subject
' names, one holds five header strings, and one holds a single row with identifying fields plus 28
' subject values. Every property is an auto-implemented read/write property, so callers fill and
' read the objects directly. The Disc1 to Disc28 property names are repeated exactly in
' NomeDisciplina and Formula.
Imports Telerik.Reporting

Namespace P04_RelacaoTurma

    ''' <summary>
    ''' Classe que contêm as propriedades do nome das disciplinas
    ''' </summary>
    Public Class NomeDisciplina
        ''' <summary>
        ''' There are exactly 28 fixed slots and no collection, so a list longer than 28 has nowhere
        ''' to go. Any slot that is never assigned stays Nothing.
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
    ''' Classe com as propriedades do cabeçalho do relatório
    ''' </summary>
    Public Class Construtor
        ''' <summary>
        ''' Every header field is a String, including AnoInicioFim and AnoLetivo, so year values are
        ''' stored as text in whatever format the caller supplies, with no checking.
        ''' </summary>
        Public Property NomeMod As String
        Public Property NomeCurso As String
        Public Property AnoInicioFim As String
        Public Property AnoLetivo As String
        Public Property NomeTurma As String
    End Class
    ''' <summary>
    ''' Classe com as propriedades de cada linha do relatório P04_RelacaoTurma.
    ''' </summary>
    Public Class Formula

        ''' <summary>
        ''' NumOrdem, Idade and NumProcesso are Integer, so an unset value reads as 0 rather than
        ''' Nothing. A blank and a real zero therefore look the same.
        ''' </summary>
        Public Property NumOrdem As Integer

        ''' <summary>
        ''' ASE, NEE and Repetente are Strings rather than Booleans, so their content is free text
        ''' chosen by whoever fills the row.
        ''' </summary>
        Public Property ASE As String

        Public Property NEE As String

        Public Property Repetente As String

        Public Property Nome As String

        Public Property Idade As Integer

        Public Property NumProcesso As Integer

        ''' <summary>
        ''' Disc1 to Disc28 use the same property names as NomeDisciplina and have the same fixed
        ''' limit of 28.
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
End Namespace

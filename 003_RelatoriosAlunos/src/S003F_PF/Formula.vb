' Holds the values a report fills in, with no logic beyond one derived count. The outer class
' carries single header strings and a settings flag. ListaDados carries one Dados row per entry,
' and each row is a flat set of strings in nine numbered groups. Callers set the properties and
' add rows before handing the object on. NumeroAlunos reads the list live, and nothing here checks
' that values are present or consistent.
Imports System.Collections.Generic

Namespace Relatorios.Alunos.S003F_PF
''' <summary>
''' Every member is an auto-property with a public setter, so any consumer can overwrite it,
''' including the defaults below.
''' </summary>
Public Class Formula

#Region " Data Source "

#Region " IDRelatorio "
    ''' <summary>
    ''' Every new instance starts with "SEC003F", but the setter lets a caller replace it.
    ''' </summary>
    Public Property IDRelatorio As String = "SEC003F"
#End Region ' IDRelatorio 

#Region " Alienas "
    Public Property Alienas As String
#End Region ' Alienas 

#Region " DTNome "
    Public Property DTNome As String
#End Region ' DTNome 

#Region " Secretario "
    Public Property Secretario As String
#End Region ' Secretario 

#Region " OrgaoGestao "
    Public Property OrgaoGestao As String
#End Region ' OrgaoGestao 

#Region " ListaDados "
    ''' <summary>
    ''' The list is created empty with each instance, so a new object can take Add calls at once
    ''' without a null check. It becomes Nothing only if a caller assigns that.
    ''' </summary>
    Public Property ListaDados As New List(Of Dados)

    ''' <summary>
    ''' Recomputed on each read from ListaDados.Count rather than stored. It returns 0 for the
    ''' initial empty list, 3 after three rows are added, and 2 after one of those is removed. If
    ''' ListaDados has been set to Nothing, reading this throws a NullReferenceException.
    ''' </summary>
    Public ReadOnly Property NumeroAlunos As Integer
        Get
            Return ListaDados.Count
        End Get
    End Property

    ''' <summary>
    ''' Every value is a String, the numbered ones included, so any formatting or conversion falls
    ''' to the code that fills or reads it. Properties that are never set stay Nothing.
    ''' </summary>
    Public Class Dados
        
#Region " Nome "
        Public Property Nome As String
#End Region ' Nome 

#Region " NMatricula "
        Public Property NMatricula As String
#End Region ' NMatricula 

#Region " Averbamentos "
        Public Property Averbamentos As String
#End Region ' Averbamentos 

#Region " NProcesso "
        Public Property NProcesso As String
#End Region ' NProcesso 

#Region " TipoFormacao1 "
        ''' <summary>
        ''' TipoFormacao1 to TipoFormacao9 are nine independent slots. Nothing requires them to be
        ''' filled in order, and a blank one does not end the sequence.
        ''' </summary>
        Public Property TipoFormacao1 As String
#End Region ' TipoFormacao1 

#Region " TipoFormacao2 "
        Public Property TipoFormacao2 As String
#End Region ' TipoFormacao2 

#Region " TipoFormacao3 "
        Public Property TipoFormacao3 As String
#End Region ' TipoFormacao3 

#Region " TipoFormacao4 "
        Public Property TipoFormacao4 As String
#End Region ' TipoFormacao4 

#Region " TipoFormacao5 "
        Public Property TipoFormacao5 As String
#End Region ' TipoFormacao5 

#Region " TipoFormacao6 "
        Public Property TipoFormacao6 As String
#End Region ' TipoFormacao6 

#Region " TipoFormacao7 "
        Public Property TipoFormacao7 As String
#End Region ' TipoFormacao7 

#Region " TipoFormacao8 "
        Public Property TipoFormacao8 As String
#End Region ' TipoFormacao8 

#Region " TipoFormacao9 "
        Public Property TipoFormacao9 As String
#End Region ' TipoFormacao9 

#Region " Disc1 "
        ''' <summary>
        ''' Disc1 to Disc9 give nine slots, the same count as the TipoFormacao group and the
        ''' numbered groups below.
        ''' </summary>
        Public Property Disc1 As String
#End Region ' Disc1 

#Region " Disc2 "
        Public Property Disc2 As String
#End Region ' Disc2 

#Region " Disc3 "
        Public Property Disc3 As String
#End Region ' Disc3 

#Region " Disc4 "
        Public Property Disc4 As String
#End Region ' Disc4 

#Region " Disc5 "
        Public Property Disc5 As String
#End Region ' Disc5 

#Region " Disc6 "
        Public Property Disc6 As String
#End Region ' Disc6 

#Region " Disc7 "
        Public Property Disc7 As String
#End Region ' Disc7 

#Region " Disc8 "
        Public Property Disc8 As String
#End Region ' Disc8 

#Region " Disc9 "
        Public Property Disc9 As String
#End Region ' Disc9 

#Region " FJ1 "
        ''' <summary>
        ''' From here the properties repeat in groups of five (FJ, FI, CF, CIF and AV) with suffixes
        ''' 1 through 9, giving 45 string properties. Changing the slot count means touching every
        ''' group and any code that reads them by name.
        ''' </summary>
        Public Property FJ1 As String
#End Region ' FJ1 

#Region " FI1 "
        Public Property FI1 As String
#End Region ' FI1 

#Region " CF1 "
        Public Property CF1 As String
#End Region ' CF1 

#Region " CIF1 "
        Public Property CIF1 As String
#End Region ' CIF1 

#Region " AV1 "
        Public Property AV1 As String
#End Region ' AV1 

#Region " FJ2 "
        Public Property FJ2 As String
#End Region ' FJ2 

#Region " FI2 "
        Public Property FI2 As String
#End Region ' FI2 

#Region " CF2 "
        Public Property CF2 As String
#End Region ' CF2 

#Region " CIF2 "
        Public Property CIF2 As String
#End Region ' CIF2 

#Region " AV2 "
        Public Property AV2 As String
#End Region ' AV2 

#Region " FJ3 "
        Public Property FJ3 As String
#End Region ' FJ3 

#Region " FI3 "
        Public Property FI3 As String
#End Region ' FI3 

#Region " CF3 "
        Public Property CF3 As String
#End Region ' CF3 

#Region " CIF3 "
        Public Property CIF3 As String
#End Region ' CIF3 

#Region " AV3 "
        Public Property AV3 As String
#End Region ' AV3 

#Region " FJ4 "
        Public Property FJ4 As String
#End Region ' FJ4 

#Region " FI4 "
        Public Property FI4 As String
#End Region ' FI4 

#Region " CF4 "
        Public Property CF4 As String
#End Region ' CF4 

#Region " CIF4 "
        Public Property CIF4 As String
#End Region ' CIF4 

#Region " AV4 "
        Public Property AV4 As String
#End Region ' AV4 

#Region " FJ5 "
        Public Property FJ5 As String
#End Region ' FJ5 

#Region " FI5 "
        Public Property FI5 As String
#End Region ' FI5 

#Region " CF5 "
        Public Property CF5 As String
#End Region ' CF5 

#Region " CIF5 "
        Public Property CIF5 As String
#End Region ' CIF5 

#Region " AV5 "
        Public Property AV5 As String
#End Region ' AV5 

#Region " FJ6 "
        Public Property FJ6 As String
#End Region ' FJ6 

#Region " FI6 "
        Public Property FI6 As String
#End Region ' FI6 

#Region " CF6 "
        Public Property CF6 As String
#End Region ' CF6 

#Region " CIF6 "
        Public Property CIF6 As String
#End Region ' CIF6 

#Region " AV6 "
        Public Property AV6 As String
#End Region ' AV6 

#Region " FJ7 "
        Public Property FJ7 As String
#End Region ' FJ7 

#Region " FI7 "
        Public Property FI7 As String
#End Region ' FI7 

#Region " CF7 "
        Public Property CF7 As String
#End Region ' CF7 

#Region " CIF7 "
        Public Property CIF7 As String
#End Region ' CIF7 

#Region " AV7 "
        Public Property AV7 As String
#End Region ' AV7 

#Region " FJ8 "
        Public Property FJ8 As String
#End Region ' FJ8 

#Region " FI8 "
        Public Property FI8 As String
#End Region ' FI8 

#Region " CF8 "
        Public Property CF8 As String
#End Region ' CF8 

#Region " CIF8 "
        Public Property CIF8 As String
#End Region ' CIF8 

#Region " AV8 "
        Public Property AV8 As String
#End Region ' AV8 

#Region " FJ9 "
        Public Property FJ9 As String
#End Region ' FJ9 

#Region " FI9 "
        Public Property FI9 As String
#End Region ' FI9 

#Region " CF9 "
        Public Property CF9 As String
#End Region ' CF9 

#Region " CIF9 "
        Public Property CIF9 As String
#End Region ' CIF9 

#Region " AV9 "
        Public Property AV9 As String
#End Region ' AV9 

    End Class ' Dados 
#End Region ' ListaDados 

#Region " Curso "
    Public Property NomeCurso As String
#End Region ' Curso 

#Region " Ano "
    ''' <summary>
    ''' Ano and AnoLetivo are separate strings with no link between them, so setting one leaves the
    ''' other unchanged.
    ''' </summary>
    Public Property Ano As String
#End Region ' Ano 

#Region " AnoLetivo "
    Public Property AnoLetivo As String
#End Region ' AnoLetivo 

#Region " Escola "
    Public Property Escola As String
#End Region ' Escola 

#Region " Turma "
    Public Property Turma As String
#End Region ' Turma 

#Region " Periodo "
    Public Property Periodo As String
#End Region ' Periodo 

#End Region ' Data Source 

#Region " Settings "
    ''' <summary>
    ''' As a Boolean auto-property it is False until a caller sets it.
    ''' </summary>
    Public Property ComSombreado As Boolean
#End Region ' Settings 

End Class
End Namespace

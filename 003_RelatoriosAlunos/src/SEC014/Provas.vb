' Declares three data holders with string properties and no behaviour: run settings such as year
' and group name, a set of eight column labels, and a row record with an identifier, a name and
' eight values numbered like those labels.
Imports System.Drawing
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports Telerik.Reporting.Processing
Imports MilaLia.Core
Imports MilaLia.Reporting.Enumerations

Namespace Relatorios.Alunos.SEC014

Public Class Construtor
    Public Property AnoLetivo As String
    Public Property Ano As String
    Public Property NomeTurma As String
#Region "OPCIONAIS"
    ''' <summary>
    ''' Starts as "SEC014" for every new instance, so callers set it only to use a different value.
    ''' </summary>
    Public Property IDRelatorio As String = "SEC014"
#End Region
End Class
Public Class Cabecalho
    Public Property Disc1 As String
    Public Property Disc2 As String
    Public Property Disc3 As String
    Public Property Disc4 As String
    Public Property Disc5 As String
    Public Property Disc6 As String
    Public Property Disc7 As String
    Public Property Disc8 As String
End Class
Public Class Formula
    Public Property NProcesso As String
    Public Property Nome As String
    ''' <summary>
    ''' All eight slots are strings, and any slot that is never assigned stays Nothing.
    ''' </summary>
    Public Property Disc_1 As String
    Public Property Disc_2 As String
    Public Property Disc_3 As String
    Public Property Disc_4 As String
    Public Property Disc_5 As String
    Public Property Disc_6 As String
    Public Property Disc_7 As String
    Public Property Disc_8 As String
End Class
End Namespace

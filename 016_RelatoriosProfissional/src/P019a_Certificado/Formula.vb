' Plain data holders for a certificate report. Construtor carries the person, school and course
' values, and Formula adds one discipline or module row, so each Formula instance holds those
' shared values next to a single grade line.
Imports System.Windows.Forms
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace P019a_Certificado
Public Class Construtor

    Public Property NomeServicos As String
    Public Property DesignacaoServicos As String
    Public Property NomeEscola As String
    Public Property Nome As String
    Public Property NomePai As String
    Public Property NomeMae As String
    Public Property DataNascimento As String
    Public Property Freguesia As String
    Public Property Concelho As String
    Public Property TipoIdentificacao As String
    Public Property NumeroIdentificacao As String
    Public Property NomeCurso As String
    ''' <summary>
    ''' This is the only numeric property, while dates and grades are kept as strings in whatever
    ''' format the caller supplies.
    ''' </summary>
    Public Property NumeroProcesso As Integer
    Public Property DataAssinatura As String
    Public Property Empresa As String
    Public Property EscolaLicenciada As String
    ''' <summary>
    ''' Every new instance starts with "P019a" unless the caller overwrites it.
    ''' </summary>
    Public Property IDRelatorio As String = "P019a"

End Class
Public Class Formula
    Inherits Construtor


    Public Property Disciplina As String
    Public Property Ano As String
    Public Property NumeroMod As String
    Public Property NomeMod As String
    Public Property Nota As String
    Public Property Data As String

End Class


End Namespace

' Holds the data for one report: header values set as properties on Formula, and a list of Dados
' rows that are flat sets of fields. Callers fill the header properties and add Dados entries to
' ListaDados. NumeroAlunos is never stored; it is recomputed from the list's count on each read.
Imports System


Namespace Relatorios.Alunos.RelatorioSEC003F_PF_PFES

Public Class Formula
    


#Region "Dados"
    ''' <summary>
    ''' One row of the report. The nine numbered groups share a suffix n across TipoFormacaoN,
    ''' DiscN, FJn, FIn, CFn, CIFn and AVn, so adding a tenth slot means adding all seven properties
    ''' with that suffix.
    ''' </summary>
    Public Class Dados
''' <summary>
''' Per-row flag and the only non-string field of a row; it is False unless set.
''' </summary>
Public Property ComSombreado As Boolean

    Public Property Nome As String
    Public Property NMatricula As String
    Public Property Averbamentos As String
    Public Property NProcesso As String
    Public Property TipoFormacao1 As String
    Public Property TipoFormacao2 As String
    Public Property TipoFormacao3 As String
    Public Property TipoFormacao4 As String
    Public Property TipoFormacao5 As String
    Public Property TipoFormacao6 As String
    Public Property TipoFormacao7 As String
    Public Property TipoFormacao8 As String
    Public Property TipoFormacao9 As String
    Public Property Disc1 As String
    Public Property Disc2 As String
    Public Property Disc3 As String
    Public Property Disc4 As String
    Public Property Disc5 As String
    Public Property Disc6 As String
    Public Property Disc7 As String
    Public Property Disc8 As String
    Public Property Disc9 As String
    Public Property FJ1 As String
    Public Property FI1 As String
    Public Property CF1 As String
    Public Property CIF1 As String
    Public Property AV1 As String
    Public Property FJ2 As String
    Public Property FI2 As String
    Public Property CF2 As String
    Public Property CIF2 As String
    Public Property AV2 As String
    Public Property FJ3 As String
    Public Property FI3 As String
    Public Property CF3 As String
    Public Property CIF3 As String
    Public Property AV3 As String
    Public Property FJ4 As String
    Public Property FI4 As String
    Public Property CF4 As String
    Public Property CIF4 As String
    Public Property AV4 As String
    Public Property FJ5 As String
    Public Property FI5 As String
    Public Property CF5 As String
    Public Property CIF5 As String
    Public Property AV5 As String
    Public Property FJ6 As String
    Public Property FI6 As String
    Public Property CF6 As String
    Public Property CIF6 As String
    Public Property AV6 As String
    Public Property FJ7 As String
    Public Property FI7 As String
    Public Property CF7 As String
    Public Property CIF7 As String
    Public Property AV7 As String
    Public Property FJ8 As String
    Public Property FI8 As String
    Public Property CF8 As String
    Public Property CIF8 As String
    Public Property AV8 As String
    Public Property FJ9 As String
    Public Property FI9 As String
    Public Property CF9 As String
    Public Property CIF9 As String
    Public Property AV9 As String
End Class
#End Region


#Region "Variáveis"
    ''' <summary>
    ''' Starts with the report's identifier, but the setter lets a caller overwrite it.
    ''' </summary>
    Public Property IDRelatorio As String = "SEC003F_PF_PFES"
    Public Property Legenda As String
    Public Property DTNome As String
    Public Property Secretario As String
    Public Property OrgaoGestao As String

    ''' <summary>
    ''' Derived rather than stored, so it always matches ListaDados; reading it throws if ListaDados
    ''' has been set to Nothing.
    ''' </summary>
    Public ReadOnly Property NumeroAlunos As Integer
        Get
            Return Me.ListaDados.Count
        End Get
    End Property

    ''' <summary>
    ''' Each Formula starts with its own empty list, so NumeroAlunos is 0 until rows are added; the
    ''' setter also allows replacing the whole list.
    ''' </summary>
    Public Property ListaDados As  List(Of Dados) = New  List(of Dados)




    ''' <summary>
    ''' These header values stay Nothing until assigned, unlike IDRelatorio, which has a default.
    ''' </summary>
    Public Property NomeCurso As String
    Public Property Ano As String
    Public Property AnoLetivo As String
    Public Property Escola As String
    Public Property Turma As String
    Public Property Periodo As String
#End Region

End Class

End Namespace

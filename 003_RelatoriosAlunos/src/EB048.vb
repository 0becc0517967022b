Imports System.ComponentModel
Imports System.Drawing
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data
Imports MilaLia.Reporting

Namespace Relatorios.Alunos
Partial Public Class EB048
    Inherits Telerik.Reporting.Report

#Region "Construtor"
    Public Sub New(dados As Construtor, cabecalho As Cabecalho)
        ' Required for telerik Reporting designer support
        InitializeComponent()

        Call SetDadosComuns(Me)

        '' Coloca aqui os campos que nao fazem parte do DataSource
        txtIDRelatorio.Value = dados.IDRelatorio
        txtAnoLetivo.Value = dados.AnoLetivo
        _cabecalho = cabecalho
    End Sub

    ''' <summary>
    ''' The Cabecalho passed to this report's constructor. GetCabecalho reads it when the report
    ''' renders, not when it is built.
    ''' </summary>
    Private Property _cabecalho As Cabecalho

    Public Class Cabecalho

        Public Property Grupo1Bas As String
        Public Property Grupo1Sec As String

        Public Property Grupo2Bas As String
        Public Property Grupo2Sec As String

        Public Property Grupo3Bas As String
        Public Property Grupo3Sec As String

        Public Property Nota1Bas As String
        Public Property Nota1Sec As String

        Public Property Nota2Bas As String
        Public Property Nota2Sec As String

        Public Property Nota3Bas As String
        Public Property Nota3Sec As String
        Public Property Nota4Bas As String
        Public Property Nota4Sec As String
        Public Property Nota5Bas As String
        Public Property Nota5Sec As String

    End Class

    ''' <summary>
    ''' Called from the designer expressions "= GetCabecalho(ReportItem.ItemDefinition.Report,
    ''' Fields.Ano, n)", so it must stay Public Shared; it reads the Cabecalho of the report given.
    ''' Only "10.º", "11.º" and "12.º" take the Sec titles, and any other year, Nothing
    ''' included, takes Bas. Columns 1 to 5 give grade titles, 6 to 8 give group titles, and any
    ''' other column returns Nothing.
    ''' </summary>
    Public Shared Function GetCabecalho(relatorio As EB048, ano As String, coluna As Integer) As String
        Dim _cabecalho = relatorio._cabecalho
        If ano = "10.º" Or ano = "11.º" Or ano = "12.º" Then
            If coluna = 1 Then Return "%{0}".FormatWith(_cabecalho.Nota1Sec)
            If coluna = 2 Then Return "%{0}".FormatWith(_cabecalho.Nota2Sec)
            If coluna = 3 Then Return "%{0}".FormatWith(_cabecalho.Nota3Sec)
            If coluna = 4 Then Return "%{0}".FormatWith(_cabecalho.Nota4Sec)
            If coluna = 5 Then Return "%{0}".FormatWith(_cabecalho.Nota5Sec)
        Else
            If coluna = 1 Then Return "%{0}".FormatWith(_cabecalho.Nota1Bas)
            If coluna = 2 Then Return "%{0}".FormatWith(_cabecalho.Nota2Bas)
            If coluna = 3 Then Return "%{0}".FormatWith(_cabecalho.Nota3Bas)
            If coluna = 4 Then Return "%{0}".FormatWith(_cabecalho.Nota4Bas)
            If coluna = 5 Then Return "%{0}".FormatWith(_cabecalho.Nota5Bas)
        End If

        If ano = "10.º" Or ano = "11.º" Or ano = "12.º" Then
            If coluna = 6 Then Return "%{0}".FormatWith(_cabecalho.Grupo1Sec)
            If coluna = 7 Then Return "%{0}".FormatWith(_cabecalho.Grupo2Sec)
            If coluna = 8 Then Return "%{0}".FormatWith(_cabecalho.Grupo3Sec)
        Else
            If coluna = 6 Then Return "%{0}".FormatWith(_cabecalho.Grupo1Bas)
            If coluna = 7 Then Return "%{0}".FormatWith(_cabecalho.Grupo2Bas)
            If coluna = 8 Then Return "%{0}".FormatWith(_cabecalho.Grupo3Bas)
        End If

        Return Nothing
    End Function

    Public Class Construtor
        Public Property IDRelatorio As String
        Public Property AnoLetivo As String
    End Class


#End Region

#Region "Construtor Dataset"

    Public Sub AddSource(items As IEnumerable(Of Formula))
        DataSource = items
    End Sub

    Public Sub AddSource(source As DataTable)
        AddSource(source.ToTypedList(Of Formula))
    End Sub


    ''' <summary>
    ''' Property names must match the designer expressions (Fields.Ano, Fields.Nota1 and so on), and
    ''' Ano is the grouping key.
    ''' </summary>
    Public Class Formula
        Public Property Ano As String
        Public Property Nota1 As Double
        Public Property Nota2 As Double
        Public Property Nota3 As Double
        Public Property Nota4 As Double
        Public Property Nota5 As Double
        Public Property Periodo As String
    End Class

#End Region

End Class

End Namespace

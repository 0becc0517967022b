' Defines a report whose constructor builds the designed layout, configures the header image, then
' binds a Dados instance as the data source. Dados carries the school header fields and a list of
' Linha rows to display.
Imports System.Collections.Generic
Imports System.Drawing
Partial Public Class HorasExtraordinarias
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' InitializeComponent runs first so the designed items exist before the header image is
    ''' configured. The data argument must not be Nothing, because data.ImgCabecalho is read with no
    ''' check.
    ''' </summary>
    Public Sub New(data As Dados)
        InitializeComponent()
        ' Header image
        Utils.ConfigureHeaderImage(Me, data.ImgCabecalho)
        ' Data source
        Me.DataSource = data
    End Sub

    Public Class Dados

        Public Sub New()
            ' The list starts empty here, so a Dados with no rows still exposes an empty list
            ' rather than Nothing.
            LstDados = New List(Of Linha)
        End Sub

        ' Report data
        Public Property ImgCabecalho As Image 'System.Drawing.Image

        Public Property NomeEscola As String

        Public Property DataImpresso As String

        Public Property IDRelatorio As String

        Public Property MoradaEscola As String

        Public Property TelefoneEscola As String

        Public Property EmailEscola As String

        Public Property AnoMes As String
        Public Property AnoCorrente As Integer
        ' Dynamic rows
        Public Property LstDados As List(Of Linha)

        ' Nested dynamic row class
        Public Class Linha

            Public Property Processo As String

            Public Property Nome As String

            ''' <summary>
            ''' The sixteen Integer properties combine HL or HNL, then AC or AA, then D or N, then 1
            ''' or 2.
            ''' </summary>
            Public Property HL_AC_D_1 As Integer

            Public Property HL_AC_D_2 As Integer

            Public Property HL_AC_N_1 As Integer

            Public Property HL_AC_N_2 As Integer

            Public Property HL_AA_D_1 As Integer

            Public Property HL_AA_D_2 As Integer

            Public Property HL_AA_N_1 As Integer

            Public Property HL_AA_N_2 As Integer

            Public Property HNL_AC_D_1 As Integer

            Public Property HNL_AC_D_2 As Integer

            Public Property HNL_AC_N_1 As Integer

            Public Property HNL_AC_N_2 As Integer

            Public Property HNL_AA_D_1 As Integer

            Public Property HNL_AA_D_2 As Integer

            Public Property HNL_AA_N_1 As Integer

            Public Property HNL_AA_N_2 As Integer
        End Class
    End Class
End Class

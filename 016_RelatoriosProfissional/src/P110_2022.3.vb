' Declares the data shapes behind a Telerik report class. Formula holds twelve discipline names, a
' page number and a list of Dados rows, and each row carries only string fields.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class P110_2022
    Inherits Telerik.Reporting.Report

    ' REDE ESTADUAL -  FICHA DE CONSELHO DE CLASSE PARA EAD - FUNDAMENTAL I E EDUCAÇÃO ESPECIAL - TEMA MAR DE HISTÓRIAS - 2022 '
    Partial Public Class Construtor
        ''' <summary>
        ''' This is the only member declared here; the Partial modifier lets other declarations of
        ''' Construtor add more.
        ''' </summary>
        Property TituloDT As String
    End Class
    ''' <summary>
    ''' Numbered groups 1 to 13 each have CF, Faltas and Obs, but group 14 has CF and Obs with no
    ''' Faltas, so code that walks the groups by number must not expect Faltas14.
    ''' </summary>
    Public Class Dados
        Property Numero As String
        Property Nome As String
        Property CF1 As String
        Property Faltas1 As String
        Property Obs1 As String
        Property CF2 As String
        Property Faltas2 As String
        Property Obs2 As String
        Property CF3 As String
        Property Faltas3 As String
        Property Obs3 As String
        Property CF4 As String
        Property Faltas4 As String
        Property Obs4 As String
        Property CF5 As String
        Property Faltas5 As String
        Property Obs5 As String
        Property CF6 As String
        Property Faltas6 As String
        Property Obs6 As String
        Property CF7 As String
        Property Faltas7 As String
        Property Obs7 As String
        Property CF8 As String
        Property Faltas8 As String
        Property Obs8 As String
        Property CF9 As String
        Property Faltas9 As String
        Property Obs9 As String
        Property CF10 As String
        Property Faltas10 As String
        Property Obs10 As String
        Property CF11 As String
        Property Faltas11 As String
        Property Obs11 As String
        Property CF12 As String
        Property Faltas12 As String
        Property Obs12 As String
        Property CF13 As String
        Property Faltas13 As String
        Property Obs13 As String
        Property CF14 As String
        Property Obs14 As String
        Property PAP_CF As String
        Property PAP_OBS As String
        Property CFC As String
        Property SITFINAL As String
    End Class
    Public Class Formula
        ''' <summary>
        ''' There are twelve discipline slots, while Dados has fourteen numbered CF groups, so
        ''' groups 13 and 14 have no matching Disciplina property.
        ''' </summary>
        Property Disciplina1 As String
        Property Disciplina2 As String
        Property Disciplina3 As String
        Property Disciplina4 As String
        Property Disciplina5 As String
        Property Disciplina6 As String
        Property Disciplina7 As String
        Property Disciplina8 As String
        Property Disciplina9 As String
        Property Disciplina10 As String
        Property Disciplina11 As String
        Property Disciplina12 As String
        ''' <summary>
        ''' The New initializer means a fresh Formula starts with an empty list rather than Nothing,
        ''' so rows can be added at once.
        ''' </summary>
        Property Dados As New List(Of Dados)
        ''' <summary>
        ''' This is the only non-string member, and it stays 0 until assigned.
        ''' </summary>
        Property Pagina As Integer

    End Class

End Class

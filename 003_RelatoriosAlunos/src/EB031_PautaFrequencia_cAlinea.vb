Imports System.Drawing
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos
Partial Public Class EB031_PautaFrequencia_cAlinea
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' This report's placeholder, which its rows and header row are given.
    ''' </summary>
    Friend valor As String

    ''' <summary>
    ''' Friend, so other code in the same assembly can set it before rendering. As a Boolean field
    ''' it starts as False until something assigns it.
    ''' </summary>
    Friend comSombreado As Boolean

#Region " Class Memberes Declarations "

    ''' <summary>
    ''' Per instance and private, unlike valor, so each report holds its own Source.
    ''' </summary>
    Private Source As Formula

#End Region

End Class
End Namespace

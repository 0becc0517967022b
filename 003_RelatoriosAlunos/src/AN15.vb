Namespace Relatorios.Alunos
Partial Public Class AN15
    Inherits Telerik.Reporting.Report

#Region "Propriedades Privadas"
    ''' <summary>
    ''' This report's placeholder, which its rows and header row are given. It is Nothing until
    ''' first assigned.
    ''' </summary>
    Friend valor As String
    ''' <summary>
    ''' Unlike valor, this is held per report instance, so each AN15 keeps its own Source. It is
    ''' Nothing until assigned.
    ''' </summary>
    Private Source As Formula
#End Region
End Class
End Namespace

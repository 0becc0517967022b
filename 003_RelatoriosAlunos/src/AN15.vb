Namespace Relatorios.Alunos
Partial Public Class AN15
    Inherits Telerik.Reporting.Report

#Region "Propriedades Privadas"
    ''' <summary>
    ''' Shared, so there is one value for all AN15 instances in the application domain. Whatever one
    ''' report sets is what every other instance reads until it is set again. It is Nothing until
    ''' first assigned.
    ''' </summary>
    Friend Shared valor As String
    ''' <summary>
    ''' Unlike valor, this is held per report instance, so each AN15 keeps its own Source. It is
    ''' Nothing until assigned.
    ''' </summary>
    Private Source As Formula
#End Region
End Class
End Namespace

Namespace Relatorios.Alunos
Partial Public Class AN27
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Items inside a panel are positioned relative to it. Moving or hiding the panel moves or
    ''' hides all of them together, and the same holds for PanelCorpoJuri and Panel5.
    ''' </summary>
    Friend WithEvents Panel1 As Telerik.Reporting.Panel
    Friend WithEvents Panel2 As Telerik.Reporting.Panel
    Friend WithEvents Panel3 As Telerik.Reporting.Panel
    Friend WithEvents PanelCorpoJuri As Telerik.Reporting.Panel
    Friend WithEvents Panel5 As Telerik.Reporting.Panel

    ''' <summary>
    ''' This report's placeholder, which its rows and header row are given.
    ''' </summary>
    Friend valor As String

    ''' <summary>
    ''' Private and declared without WithEvents, so only this class can reach it and no Handles
    ''' clause can bind to it. Any events it raises must be attached with AddHandler.
    ''' </summary>
    Private Source As Formula

End Class
End Namespace

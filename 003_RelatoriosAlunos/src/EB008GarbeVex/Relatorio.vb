Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core

Namespace Relatorios.Alunos.EB008GarbeVex
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Implements IRelatoriosEB008

    ''' <summary>
    ''' WithEvents lets methods in this partial class handle this section's events through a Handles
    ''' clause.
    ''' </summary>
    Friend WithEvents groupHeaderSection4 As Telerik.Reporting.GroupHeaderSection
    ''' <summary>
    ''' Friend makes this footer section reachable from code elsewhere in the same assembly.
    ''' </summary>
    Friend WithEvents footerEspacamento As Telerik.Reporting.GroupFooterSection

End Class
End Namespace

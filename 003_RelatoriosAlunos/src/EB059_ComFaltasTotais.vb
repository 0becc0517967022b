Namespace Relatorios.Alunos
Partial Public Class EB059_ComFaltasTotais
    Inherits EB013Worker

    ''' <summary>
    ''' WithEvents lets any part of this partial class handle these report items' events through
    ''' Handles clauses.
    ''' </summary>
    Friend WithEvents groupFooterSection3 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents SubReport5 As Telerik.Reporting.SubReport
    Friend WithEvents SubReport6 As Telerik.Reporting.SubReport
End Class
End Namespace

' Telerik report that shows one Formula, bound through SetToReport.
Namespace Relatorios.Alunos.S003F_PF
Partial Public Class Relatorio
   Inherits Telerik.Reporting.Report

   Public Sub New()
      InitializeComponent()
      ' Applied after InitializeComponent, once the designed layout exists.
      Utils.SetDadosComuns(Me)
   End Sub

   Public Sub SetToReport(ByVal item As Formula)
      DataSource = item
   End Sub

End Class
End Namespace

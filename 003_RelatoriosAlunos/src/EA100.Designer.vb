Namespace Relatorios.Alunos
Partial Class EA100
    Inherits Telerik.Reporting.Report
    Friend WithEvents groupHeaderSection2 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents SubDisciplinaFrequenciaFacultativa1 As SubEducacaoMoralReligiosa
End Class
End Namespace

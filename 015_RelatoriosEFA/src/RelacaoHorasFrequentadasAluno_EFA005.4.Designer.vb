Partial Class RelacaoHorasFrequentadasAluno_EFA005
    Inherits Telerik.Reporting.Report

End Class

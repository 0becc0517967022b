Partial Class RelHrsFreqAlunAnual_EFA007_EFA006
    Inherits Telerik.Reporting.Report
End Class

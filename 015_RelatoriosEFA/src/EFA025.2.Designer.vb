Partial Class EFA025
    Inherits Telerik.Reporting.Report
End Class

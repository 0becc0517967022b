Partial Class P14
    Inherits Telerik.Reporting.Report

End Class

Partial Public Class P12
    Inherits Telerik.Reporting.Report
End Class

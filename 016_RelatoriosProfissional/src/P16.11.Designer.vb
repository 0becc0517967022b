Partial Public Class P16
    Inherits Telerik.Reporting.Report
End Class

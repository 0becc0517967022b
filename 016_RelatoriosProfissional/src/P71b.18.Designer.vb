Partial Class P71b
    Inherits Telerik.Reporting.Report

End Class

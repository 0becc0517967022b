Partial Class P44
    Inherits Telerik.Reporting.Report

End Class

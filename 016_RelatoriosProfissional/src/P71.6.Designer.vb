Partial Class P71

    Inherits Telerik.Reporting.Report

End Class

Partial Public Class P36
    Inherits Telerik.Reporting.Report

End Class

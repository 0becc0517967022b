Partial Public Class HorasExtraordinarias
    Inherits Telerik.Reporting.Report
End Class

Namespace Relatorios.Alunos
''' <summary>
''' The subreport EB012 places in SubReport1 when printed landscape. It is given no data and no
''' file declares its controls, so it holds only its detail section.
''' </summary>
Public Class SubEB012_Landscape
    Inherits Telerik.Reporting.Report
    Friend WithEvents detail As Telerik.Reporting.DetailSection

    Private Sub InitializeComponent()
        Me.detail = New Telerik.Reporting.DetailSection()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        'detail
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.detail.Name = "detail"
        'SubEB012_Landscape
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail})
        Me.Name = "SubEB012_Landscape"
        Me.PageSettings.Landscape = True
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
End Namespace

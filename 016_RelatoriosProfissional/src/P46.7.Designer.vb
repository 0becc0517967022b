Partial Class P46
    Inherits Telerik.Reporting.Report
    
    Private WithEvents txtEscolaLicenciada As Telerik.Reporting.TextBox
    
    Private WithEvents txtEmpresa As Telerik.Reporting.TextBox
    
    Private WithEvents txtNomeMod As Telerik.Reporting.TextBox
    
    Private WithEvents TextBox85 As Telerik.Reporting.TextBox
    
    Private WithEvents txtNomeDocente As Telerik.Reporting.TextBox
    
    Private WithEvents pbLogoMinTrabalho As Telerik.Reporting.PictureBox
    
    Private WithEvents pbLogoSoMinEducacao As Telerik.Reporting.PictureBox
    
    Private WithEvents pbLogoSoMinTrabalho As Telerik.Reporting.PictureBox
    
    Private WithEvents pbLogoMinEducacao As Telerik.Reporting.PictureBox
    
    Private WithEvents TextBox5 As Telerik.Reporting.TextBox
    
    Private WithEvents txtOut2 As Telerik.Reporting.TextBox
    
    Private WithEvents TextBox88 As Telerik.Reporting.TextBox
    
    Private WithEvents TextBox89 As Telerik.Reporting.TextBox
    
    Private WithEvents TextBox90 As Telerik.Reporting.TextBox
    
    Private WithEvents TextBox91 As Telerik.Reporting.TextBox
    
    Private WithEvents txtNov2 As Telerik.Reporting.TextBox
    
    Private WithEvents txtJan2 As Telerik.Reporting.TextBox
    
    Private WithEvents TextBox94 As Telerik.Reporting.TextBox
    
    Private WithEvents TextBox95 As Telerik.Reporting.TextBox
    
    Private WithEvents TextBox96 As Telerik.Reporting.TextBox
    
    Private WithEvents TextBox97 As Telerik.Reporting.TextBox
    
    Private WithEvents txtDez2 As Telerik.Reporting.TextBox
    
    Private WithEvents txtAbr2 As Telerik.Reporting.TextBox
    
    Private WithEvents TextBox100 As Telerik.Reporting.TextBox
    
    Private WithEvents TextBox101 As Telerik.Reporting.TextBox
    
    Private WithEvents TextBox102 As Telerik.Reporting.TextBox
    
    Private WithEvents TextBox103 As Telerik.Reporting.TextBox
    
    Private WithEvents txtMai2 As Telerik.Reporting.TextBox
    
    Private WithEvents txtMar2 As Telerik.Reporting.TextBox
    
    Private WithEvents TextBox106 As Telerik.Reporting.TextBox
    
    Private WithEvents TextBox107 As Telerik.Reporting.TextBox
    
    Private WithEvents TextBox108 As Telerik.Reporting.TextBox
    
    Private WithEvents TextBox109 As Telerik.Reporting.TextBox
    
    Private WithEvents txtFev2 As Telerik.Reporting.TextBox
    
    Private WithEvents txtJun2 As Telerik.Reporting.TextBox
    
    Private WithEvents TextBox112 As Telerik.Reporting.TextBox
    
    Private WithEvents TextBox113 As Telerik.Reporting.TextBox
    
    Private WithEvents TextBox114 As Telerik.Reporting.TextBox
    
    Private WithEvents TextBox115 As Telerik.Reporting.TextBox
    
    Private WithEvents txtJul2 As Telerik.Reporting.TextBox
    
    Private WithEvents TextBox117 As Telerik.Reporting.TextBox
    
    Private WithEvents TextBox118 As Telerik.Reporting.TextBox
    
    Private WithEvents TextBox119 As Telerik.Reporting.TextBox
    
    Private WithEvents TextBox120 As Telerik.Reporting.TextBox
    
    Private WithEvents TextBox121 As Telerik.Reporting.TextBox
    
    Private WithEvents txtAgo2 As Telerik.Reporting.TextBox
    
    Private WithEvents TextBox123 As Telerik.Reporting.TextBox
    
    Private WithEvents TextBox124 As Telerik.Reporting.TextBox
    
    Private WithEvents txtSet2 As Telerik.Reporting.TextBox
    
    Private WithEvents TextBox126 As Telerik.Reporting.TextBox
    
End Class

Partial Public Class EFA004b

    Inherits Telerik.Reporting.Report
    

    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection

    Friend WithEvents detail As Telerik.Reporting.DetailSection

    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection

    Friend WithEvents Shape1 As Telerik.Reporting.Shape

    Friend WithEvents Shape2 As Telerik.Reporting.Shape

    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox

    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox

    Private WithEvents txtEFA As Telerik.Reporting.TextBox

    Friend WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection

    Friend WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection

    Friend WithEvents Table1 As Telerik.Reporting.Table

    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox35 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox52 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox55 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc1 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc2 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc3 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc4 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc5 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox38 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox48 As Telerik.Reporting.TextBox

    Friend WithEvents Table2 As Telerik.Reporting.Table

    Friend WithEvents TextBox43 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox44 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox46 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox49 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox51 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox53 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox54 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox56 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox57 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox58 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox65 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox66 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox67 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox68 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox69 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox70 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc6 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox72 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox73 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc7 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox75 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox76 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc8 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox78 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox79 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc9 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox81 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox82 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc10 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox93 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox94 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox95 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox96 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox97 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox98 As Telerik.Reporting.TextBox

    Private WithEvents pbLogoRodape As Telerik.Reporting.PictureBox

    Private WithEvents txtEscolaLicenciada As Telerik.Reporting.TextBox
End Class

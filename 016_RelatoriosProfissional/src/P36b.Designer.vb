Partial Class P36b

    Inherits Telerik.Reporting.Report

    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection

    Friend WithEvents detail As Telerik.Reporting.DetailSection

    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection

    Friend WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource

    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection

    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection

    Friend WithEvents txtDiretorTurma As Telerik.Reporting.HtmlTextBox

    Friend WithEvents TextBox49 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox48 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox47 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox46 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox45 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox44 As Telerik.Reporting.TextBox

    Friend WithEvents txtEncEducacaoNomeAlunoProcesso As Telerik.Reporting.TextBox

    Friend WithEvents TextBox43 As Telerik.Reporting.TextBox

    Friend WithEvents pbLogoRodape As Telerik.Reporting.PictureBox

    Friend WithEvents txtEmpresa As Telerik.Reporting.TextBox

    Friend WithEvents txtEscolaLicenciada As Telerik.Reporting.TextBox

    Friend WithEvents txtNomeMod As Telerik.Reporting.TextBox

    Friend WithEvents DiaSemanaHoraAtend As Telerik.Reporting.TextBox

    Friend WithEvents TextBox42 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox41 As Telerik.Reporting.TextBox

    Friend WithEvents txtConcelhoDataDiretor As Telerik.Reporting.TextBox

    Friend WithEvents TextBox40 As Telerik.Reporting.TextBox

    Friend WithEvents Panel3 As Telerik.Reporting.Panel

    Friend WithEvents txtEncEducacao As Telerik.Reporting.TextBox

    Friend WithEvents txtMorada As Telerik.Reporting.TextBox

    Friend WithEvents txtLocalidade As Telerik.Reporting.TextBox

    Friend WithEvents txtCodigoPostal As Telerik.Reporting.TextBox

    Friend WithEvents txtPeriodoAnoAluno As Telerik.Reporting.HtmlTextBox

    Friend WithEvents HtmlTextBox1 As Telerik.Reporting.HtmlTextBox

    Friend WithEvents TextBox59 As Telerik.Reporting.TextBox

    Friend WithEvents pbLogoMinTrabalho As Telerik.Reporting.PictureBox

    Friend WithEvents pbLogoSoMinEducacao As Telerik.Reporting.PictureBox

    Friend WithEvents pbLogoSoMinTrabalho As Telerik.Reporting.PictureBox

    Friend WithEvents pbLogoMinEducacao As Telerik.Reporting.PictureBox

    Friend WithEvents Shape2 As Telerik.Reporting.Shape

    Friend WithEvents Shape1 As Telerik.Reporting.Shape

    Friend WithEvents txtNomeEscola As Telerik.Reporting.TextBox

    Friend WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox

    Friend WithEvents pbLogoDireita As Telerik.Reporting.PictureBox

    Friend WithEvents Panel2 As Telerik.Reporting.Panel

    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox60 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox61 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox62 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox63 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox64 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox65 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox66 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox67 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox68 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox69 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox70 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox71 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox72 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox73 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox74 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox75 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox76 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox77 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox78 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox79 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox80 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox81 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox82 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox83 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox84 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox85 As Telerik.Reporting.TextBox

    Friend WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection

    Friend WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection

    Friend WithEvents Table1 As Telerik.Reporting.Table

    Friend WithEvents TextBox96 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox86 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox87 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox88 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox90 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox91 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox92 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox94 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox95 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox97 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox99 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox100 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox101 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox102 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox103 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox104 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox105 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox106 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox109 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox110 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox111 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox114 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox115 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox116 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox119 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox120 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox121 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox122 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox123 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox107 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox129 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox130 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox133 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox131 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox98 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox118 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox93 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox126 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox125 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox112 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox127 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox113 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox117 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox108 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox124 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox132 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox128 As Telerik.Reporting.TextBox
End Class

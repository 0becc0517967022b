Namespace Relatorios.Alunos
Partial Class EA031_PautaFrequencia_cAlinea
    Inherits Telerik.Reporting.Report

    Friend WithEvents TextBox125 As Telerik.Reporting.TextBox

#Region "Component Designer generated code"
    Private WithEvents TextBox422 As Telerik.Reporting.TextBox
    Private WithEvents TextBox423 As Telerik.Reporting.TextBox
    Private WithEvents TextBox424 As Telerik.Reporting.TextBox
    Private WithEvents TextBox425 As Telerik.Reporting.TextBox
    Private WithEvents TextBox426 As Telerik.Reporting.TextBox
    Private WithEvents TextBox427 As Telerik.Reporting.TextBox
    Private WithEvents TextBox432 As Telerik.Reporting.TextBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents TextBox1 As Telerik.Reporting.TextBox
    Private WithEvents TextBox9 As Telerik.Reporting.TextBox
    Private WithEvents TextBox3 As Telerik.Reporting.TextBox
    Private WithEvents TextBox4 As Telerik.Reporting.TextBox
    Private WithEvents TextBox5 As Telerik.Reporting.TextBox
    Private WithEvents TextBox6 As Telerik.Reporting.TextBox
    Private WithEvents TextBox7 As Telerik.Reporting.TextBox
    Private WithEvents TextBox290 As Telerik.Reporting.TextBox
    Private WithEvents TextBox311 As Telerik.Reporting.TextBox
    Private WithEvents Table1 As Telerik.Reporting.Table
    Private WithEvents TextBox8 As Telerik.Reporting.TextBox
    Private WithEvents TextBox10 As Telerik.Reporting.TextBox
    Private WithEvents TextBox11 As Telerik.Reporting.TextBox
    Private WithEvents TextBox33 As Telerik.Reporting.TextBox
    Private WithEvents TextBox34 As Telerik.Reporting.TextBox
    Private WithEvents TextBox35 As Telerik.Reporting.TextBox
    Private WithEvents TextBox36 As Telerik.Reporting.TextBox
    Private WithEvents TextBox37 As Telerik.Reporting.TextBox
    Private WithEvents TextBox38 As Telerik.Reporting.TextBox
    Private WithEvents TextBox39 As Telerik.Reporting.TextBox
    Private WithEvents TextBox40 As Telerik.Reporting.TextBox
    Private WithEvents TextBox41 As Telerik.Reporting.TextBox
    Private WithEvents TextBox42 As Telerik.Reporting.TextBox
    Private WithEvents TextBox43 As Telerik.Reporting.TextBox
    Private WithEvents TextBox44 As Telerik.Reporting.TextBox
    Private WithEvents TextBox45 As Telerik.Reporting.TextBox
    Private WithEvents TextBox46 As Telerik.Reporting.TextBox
    Private WithEvents TextBox47 As Telerik.Reporting.TextBox
    Private WithEvents TextBox55 As Telerik.Reporting.TextBox
    Private WithEvents TextBox56 As Telerik.Reporting.TextBox
    Private WithEvents TextBox57 As Telerik.Reporting.TextBox
    Private WithEvents TextBox58 As Telerik.Reporting.TextBox
    Private WithEvents TextBox59 As Telerik.Reporting.TextBox
    Private WithEvents TextBox60 As Telerik.Reporting.TextBox
    Private WithEvents TextBox61 As Telerik.Reporting.TextBox
    Private WithEvents TextBox97 As Telerik.Reporting.TextBox
    Private WithEvents TextBox98 As Telerik.Reporting.TextBox
    Private WithEvents TextBox99 As Telerik.Reporting.TextBox
    Private WithEvents TextBox100 As Telerik.Reporting.TextBox
    Private WithEvents TextBox101 As Telerik.Reporting.TextBox
    Private WithEvents TextBox102 As Telerik.Reporting.TextBox
    Private WithEvents TextBox103 As Telerik.Reporting.TextBox
    Private WithEvents TextBox104 As Telerik.Reporting.TextBox
    Private WithEvents TextBox105 As Telerik.Reporting.TextBox
    Private WithEvents TextBox106 As Telerik.Reporting.TextBox
    Private WithEvents TextBox107 As Telerik.Reporting.TextBox
    Private WithEvents TextBox108 As Telerik.Reporting.TextBox
    Private WithEvents TextBox109 As Telerik.Reporting.TextBox
    Private WithEvents TextBox110 As Telerik.Reporting.TextBox
    Private WithEvents TextBox111 As Telerik.Reporting.TextBox
    Private WithEvents TextBox112 As Telerik.Reporting.TextBox
    Private WithEvents TextBox114 As Telerik.Reporting.TextBox
    Private WithEvents TextBox115 As Telerik.Reporting.TextBox
    Private WithEvents TextBox116 As Telerik.Reporting.TextBox
    Private WithEvents TextBox117 As Telerik.Reporting.TextBox
    Private WithEvents TextBox118 As Telerik.Reporting.TextBox
    Private WithEvents TextBox119 As Telerik.Reporting.TextBox
    Private WithEvents TextBox120 As Telerik.Reporting.TextBox
    Private WithEvents TextBox121 As Telerik.Reporting.TextBox
    Private WithEvents TextBox122 As Telerik.Reporting.TextBox
    Private WithEvents TextBox123 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox127 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox129 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox131 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox133 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox135 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox137 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox139 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox141 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox143 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox145 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox147 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox149 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox151 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox152 As Telerik.Reporting.TextBox
#End Region

End Class
End Namespace

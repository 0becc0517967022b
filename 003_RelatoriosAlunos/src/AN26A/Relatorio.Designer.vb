Namespace Relatorios.Alunos.AN26A
Partial Class Relatorio
    Inherits Telerik.Reporting.Report

    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection

    Friend WithEvents detail As Telerik.Reporting.DetailSection

    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection

    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection

    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox

    Friend WithEvents Group1 As Telerik.Reporting.Group

    Friend WithEvents GroupFooterSection1 As Telerik.Reporting.GroupFooterSection

    Friend WithEvents GroupHeaderSection1 As Telerik.Reporting.GroupHeaderSection

    Friend WithEvents TextBox214 As Telerik.Reporting.TextBox

    Friend WithEvents Table1 As Telerik.Reporting.Table

    Friend WithEvents TextBox124 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox127 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox56 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox132 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox135 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox138 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox145 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox147 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox151 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox155 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox164 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox166 As Telerik.Reporting.TextBox

    Friend WithEvents txtSituacao1 As Telerik.Reporting.TextBox

    Friend WithEvents txtSituacao2 As Telerik.Reporting.TextBox

    Friend WithEvents txtSituacao4 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox167 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox170 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox173 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox139 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox137 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox134 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox131 As Telerik.Reporting.TextBox

    Friend WithEvents txtAnoCurricular1 As Telerik.Reporting.TextBox

    Friend WithEvents txtCabAnoLetivo1 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox60 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox128 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox133 As Telerik.Reporting.TextBox

    Friend WithEvents txtAnoCurricular2 As Telerik.Reporting.TextBox

    Friend WithEvents txtCabAnoLetivo2 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox58 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox130 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox126 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox141 As Telerik.Reporting.TextBox

    Friend WithEvents txtAnoCurricular4 As Telerik.Reporting.TextBox

    Friend WithEvents txtCabAnoLetivo4 As Telerik.Reporting.TextBox

    Friend WithEvents txtFaxEscola As Telerik.Reporting.TextBox

    Friend WithEvents txtTelfEscola As Telerik.Reporting.TextBox

    Friend WithEvents txtEmailEscola As Telerik.Reporting.TextBox

    Friend WithEvents txtIDRelatorio As Telerik.Reporting.TextBox

    Friend WithEvents txtMoradaEscola As Telerik.Reporting.TextBox

    Friend WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection

    Friend WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection

    Friend WithEvents TextBox35 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox42 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox48 As Telerik.Reporting.TextBox

    Friend WithEvents txtSituacao3 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox37 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox47 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox41 As Telerik.Reporting.TextBox

    Friend WithEvents txtAnoCurricular3 As Telerik.Reporting.TextBox

    Friend WithEvents txtCabAnoLetivo3 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox38 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox49 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox43 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox50 As Telerik.Reporting.TextBox

    Friend WithEvents Shape1 As Telerik.Reporting.Shape

    Friend WithEvents Shape2 As Telerik.Reporting.Shape

    Friend WithEvents Panel2 As Telerik.Reporting.Panel

    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox

    Friend WithEvents Panel3 As Telerik.Reporting.Panel

    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox40 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox

    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox

    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
End Class
End Namespace

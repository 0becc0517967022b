Namespace Relatorios.Alunos
Partial Class EB059_ComFaltasTotais
    Inherits EB013Worker

    Private WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection

    Private WithEvents detail As Telerik.Reporting.DetailSection

    Private WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection

    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox

    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox

    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox

    Private WithEvents pbLogoCentral As Telerik.Reporting.PictureBox

    Private WithEvents TextBox9 As Telerik.Reporting.TextBox

    Private WithEvents TextBox3 As Telerik.Reporting.TextBox

    Private WithEvents TextBox4 As Telerik.Reporting.TextBox

    Private WithEvents TextBox5 As Telerik.Reporting.TextBox

    Private WithEvents TextBox6 As Telerik.Reporting.TextBox

    Private WithEvents TextBox7 As Telerik.Reporting.TextBox

    Private WithEvents TextBox1 As Telerik.Reporting.TextBox

    Private WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource

    Private WithEvents txtAbcenses33 As Telerik.Reporting.TextBox

    Private WithEvents Table1 As Telerik.Reporting.Table

    Private WithEvents TextBox52 As Telerik.Reporting.TextBox

    Private WithEvents TextBox53 As Telerik.Reporting.TextBox

    Private WithEvents TextBox54 As Telerik.Reporting.TextBox

    Private WithEvents TextBox55 As Telerik.Reporting.TextBox

    Private WithEvents TextBox56 As Telerik.Reporting.TextBox

    Private WithEvents txtAbcenses57 As Telerik.Reporting.TextBox

    Private WithEvents TextBox58 As Telerik.Reporting.TextBox

    Private WithEvents TextBox59 As Telerik.Reporting.TextBox

    Private WithEvents TextBox84 As Telerik.Reporting.TextBox

    Private WithEvents TextBox60 As Telerik.Reporting.TextBox

    Private WithEvents TextBox61 As Telerik.Reporting.TextBox

    Private WithEvents TextBox62 As Telerik.Reporting.TextBox

    Private WithEvents TextBox63 As Telerik.Reporting.TextBox

    Private WithEvents TextBox64 As Telerik.Reporting.TextBox

    Private WithEvents TextBox65 As Telerik.Reporting.TextBox

    Private WithEvents TextBox66 As Telerik.Reporting.TextBox

    Private WithEvents TextBox67 As Telerik.Reporting.TextBox

    Private WithEvents TextBox69 As Telerik.Reporting.TextBox

    Private WithEvents TextBox70 As Telerik.Reporting.TextBox

    Private WithEvents txtColNome1 As Telerik.Reporting.TextBox

    Private WithEvents txtnivel2 As Telerik.Reporting.TextBox

    Private WithEvents txtano2 As Telerik.Reporting.TextBox

    Private WithEvents TextBox74 As Telerik.Reporting.TextBox

    Private WithEvents TextBox75 As Telerik.Reporting.TextBox

    Private WithEvents TextBox76 As Telerik.Reporting.TextBox

    Private WithEvents TextBox77 As Telerik.Reporting.TextBox

    Private WithEvents TextBox78 As Telerik.Reporting.TextBox

    Private WithEvents TextBox79 As Telerik.Reporting.TextBox

    Private WithEvents TextBox80 As Telerik.Reporting.TextBox

    Private WithEvents TextBox81 As Telerik.Reporting.TextBox

    Private WithEvents TextBox82 As Telerik.Reporting.TextBox

    Private WithEvents TextBox83 As Telerik.Reporting.TextBox

    Private WithEvents TextBox85 As Telerik.Reporting.TextBox

    Private WithEvents TextBox86 As Telerik.Reporting.TextBox

    Private WithEvents TextBox87 As Telerik.Reporting.TextBox

    Private WithEvents txtColAverbamentos1 As Telerik.Reporting.TextBox

    Private WithEvents TextBox93 As Telerik.Reporting.TextBox

    Private WithEvents Group1 As Telerik.Reporting.Group

    Private WithEvents footer1 As Telerik.Reporting.GroupFooterSection

    Private WithEvents ComSombreadoAte10 As Telerik.Reporting.GroupHeaderSection

    Private WithEvents Table2 As Telerik.Reporting.Table

    Private WithEvents TextBox10 As Telerik.Reporting.TextBox

    Private WithEvents TextBox11 As Telerik.Reporting.TextBox

    Private WithEvents TextBox12 As Telerik.Reporting.TextBox

    Private WithEvents TextBox13 As Telerik.Reporting.TextBox

    Private WithEvents TextBox14 As Telerik.Reporting.TextBox

    Private WithEvents TextBox15 As Telerik.Reporting.TextBox

    Private WithEvents TextBox16 As Telerik.Reporting.TextBox

    Private WithEvents TextBox35 As Telerik.Reporting.TextBox

    Private WithEvents TextBox17 As Telerik.Reporting.TextBox

    Private WithEvents TextBox18 As Telerik.Reporting.TextBox

    Private WithEvents TextBox19 As Telerik.Reporting.TextBox

    Private WithEvents TextBox20 As Telerik.Reporting.TextBox

    Private WithEvents TextBox21 As Telerik.Reporting.TextBox

    Private WithEvents TextBox22 As Telerik.Reporting.TextBox

    Private WithEvents TextBox23 As Telerik.Reporting.TextBox

    Private WithEvents TextBox24 As Telerik.Reporting.TextBox

    Private WithEvents txtAbcenses25 As Telerik.Reporting.TextBox

    Private WithEvents TextBox27 As Telerik.Reporting.TextBox

    Private WithEvents txtAbcenses97 As Telerik.Reporting.TextBox

    Private WithEvents TextBox28 As Telerik.Reporting.TextBox

    Private WithEvents txtColNome2 As Telerik.Reporting.TextBox

    Private WithEvents txtnivel4 As Telerik.Reporting.TextBox

    Private WithEvents txtano4 As Telerik.Reporting.TextBox

    Private WithEvents TextBox95 As Telerik.Reporting.TextBox

    Private WithEvents TextBox32 As Telerik.Reporting.TextBox

    Private WithEvents TextBox34 As Telerik.Reporting.TextBox

    Private WithEvents TextBox36 As Telerik.Reporting.TextBox

End Class
End Namespace

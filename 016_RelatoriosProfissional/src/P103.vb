Partial Public Class P103
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Every control is declared WithEvents so that a method in this class can bind to its events
    ''' with a Handles clause. Renaming or removing a field breaks every Handles clause that names
    ''' it.
    ''' </summary>
    Private WithEvents detail As Telerik.Reporting.DetailSection
    ''' <summary>
    ''' Each section field holds a distinct Telerik section class. A field can only be assigned a
    ''' section of its own kind, so this page footer and the report footer further down are not
    ''' interchangeable.
    ''' </summary>
    Private WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    ''' <summary>
    ''' A field that is WithEvents stays Nothing until an instance is assigned to it. Its events
    ''' reach no handler before that assignment.
    ''' </summary>
    Private WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    ''' <summary>
    ''' The group header and footer are separate section types. In Telerik Reporting they print
    ''' before and after each instance of a group, so content placed in them repeats once per group
    ''' rather than once per data row.
    ''' </summary>
    Private WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Private WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection
    ''' <summary>
    ''' TextBox7 to TextBox81 all share one type. Swapping which of these fields a Handles clause
    ''' names therefore still compiles, and the mistake only shows when the report runs.
    ''' </summary>
    Private WithEvents TextBox7 As Telerik.Reporting.TextBox
    Private WithEvents TextBox8 As Telerik.Reporting.TextBox
    Private WithEvents TextBox9 As Telerik.Reporting.TextBox
    Private WithEvents TextBox10 As Telerik.Reporting.TextBox
    Private WithEvents TextBox11 As Telerik.Reporting.TextBox
    Private WithEvents TextBox12 As Telerik.Reporting.TextBox
    Private WithEvents TextBox13 As Telerik.Reporting.TextBox
    Private WithEvents TextBox16 As Telerik.Reporting.TextBox
    Private WithEvents TextBox17 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' TextBox19 is declared before TextBox18. Apart from that, TextBox7 to TextBox33 run in
    ''' ascending order, with TextBox14 and TextBox15 skipped.
    ''' </summary>
    Private WithEvents TextBox19 As Telerik.Reporting.TextBox
    Private WithEvents TextBox18 As Telerik.Reporting.TextBox
    Private WithEvents TextBox20 As Telerik.Reporting.TextBox
    Private WithEvents TextBox21 As Telerik.Reporting.TextBox
    Private WithEvents TextBox22 As Telerik.Reporting.TextBox
    Private WithEvents TextBox23 As Telerik.Reporting.TextBox
    Private WithEvents TextBox24 As Telerik.Reporting.TextBox
    Private WithEvents TextBox25 As Telerik.Reporting.TextBox
    Private WithEvents TextBox26 As Telerik.Reporting.TextBox
    Private WithEvents TextBox27 As Telerik.Reporting.TextBox
    Private WithEvents TextBox28 As Telerik.Reporting.TextBox
    Private WithEvents TextBox29 As Telerik.Reporting.TextBox
    Private WithEvents TextBox30 As Telerik.Reporting.TextBox
    Private WithEvents TextBox31 As Telerik.Reporting.TextBox
    Private WithEvents TextBox32 As Telerik.Reporting.TextBox
    Private WithEvents TextBox33 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' TextBox80 sits between TextBox33 and TextBox34, and TextBox81 follows TextBox34. The number
    ''' in a name gives no position among these fields, so look a box up by its full name.
    ''' </summary>
    Private WithEvents TextBox80 As Telerik.Reporting.TextBox
    Private WithEvents TextBox34 As Telerik.Reporting.TextBox
    Private WithEvents TextBox81 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The month boxes come in eleven pairs, txt_T_MesNT and txt_T_MesNH, for N from 1 to 11. Each
    ''' month needs both its T and its H box, so keep the pairs whole when adding or renaming.
    ''' </summary>
    Private WithEvents txt_T_Mes1T As Telerik.Reporting.TextBox
    ''' <summary>
    ''' For months 1 to 4, each H box is declared right after its T box. From month 5 on, that
    ''' pattern breaks.
    ''' </summary>
    Private WithEvents txt_T_Mes1H As Telerik.Reporting.TextBox
    Private WithEvents txt_T_Mes2T As Telerik.Reporting.TextBox
    Private WithEvents txt_T_Mes2H As Telerik.Reporting.TextBox
    Private WithEvents txt_T_Mes3T As Telerik.Reporting.TextBox
    Private WithEvents txt_T_Mes3H As Telerik.Reporting.TextBox
    Private WithEvents txt_T_Mes4T As Telerik.Reporting.TextBox
    Private WithEvents txt_T_Mes4H As Telerik.Reporting.TextBox
    Private WithEvents txt_T_Mes5T As Telerik.Reporting.TextBox
    ''' <summary>
    ''' These fields are declared out of numeric order, with month 9 before month 5. Field order has
    ''' no effect on the printed layout, so sorting them changes nothing on the page.
    ''' </summary>
    Private WithEvents txt_T_Mes9H As Telerik.Reporting.TextBox
    ''' <summary>
    ''' From here down to month 6, each pair is declared H first, then T, counting down from month
    ''' 9.
    ''' </summary>
    Private WithEvents txt_T_Mes9T As Telerik.Reporting.TextBox
    Private WithEvents txt_T_Mes8H As Telerik.Reporting.TextBox
    Private WithEvents txt_T_Mes8T As Telerik.Reporting.TextBox
    Private WithEvents txt_T_Mes7H As Telerik.Reporting.TextBox
    Private WithEvents txt_T_Mes7T As Telerik.Reporting.TextBox
    Private WithEvents txt_T_Mes6H As Telerik.Reporting.TextBox
    Private WithEvents txt_T_Mes6T As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Month 5's H box is declared here, apart from its T box above the month 9 to 6 run. A search
    ''' for either half of that pair has to cover both places.
    ''' </summary>
    Private WithEvents txt_T_Mes5H As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Months 10 and 11 return to T before H. With them, every month from 1 to 11 has both boxes,
    ''' with no gap.
    ''' </summary>
    Private WithEvents txt_T_Mes10T As Telerik.Reporting.TextBox
    Private WithEvents txt_T_Mes10H As Telerik.Reporting.TextBox
    Private WithEvents txt_T_Mes11T As Telerik.Reporting.TextBox
    Private WithEvents txt_T_Mes11H As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The overall totals have their own pair of fields, apart from the eleven month pairs.
    ''' </summary>
    Private WithEvents txt_Total_T As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The H total follows the T total, using the same T/H suffix scheme as the month boxes.
    ''' </summary>
    Private WithEvents txt_Total_H As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Shape2 is the only Shape field in the class. The other fields are sections, text boxes,
    ''' picture boxes and one object data source.
    ''' </summary>
    Private WithEvents Shape2 As Telerik.Reporting.Shape
    ''' <summary>
    ''' TextBox14 and TextBox15 fill the gap left between TextBox13 and TextBox16 in the first run
    ''' of text boxes.
    ''' </summary>
    Private WithEvents TextBox14 As Telerik.Reporting.TextBox
    Private WithEvents TextBox15 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The report footer is declared apart from the other sections. In Telerik Reporting it prints
    ''' once, after all data.
    ''' </summary>
    Private WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    ''' <summary>
    ''' The boxes from here to TextBox79 mostly count down. TextBox1, TextBox38, TextBox39 and
    ''' TextBox79 break the pattern, and some numbers are skipped, such as TextBox57, which is
    ''' declared further down.
    ''' </summary>
    Private WithEvents TextBox1 As Telerik.Reporting.TextBox
    Private WithEvents TextBox38 As Telerik.Reporting.TextBox
    Private WithEvents TextBox39 As Telerik.Reporting.TextBox
    Private WithEvents TextBox77 As Telerik.Reporting.TextBox
    Private WithEvents TextBox78 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Neighbours swap places within this countdown, such as TextBox71 before TextBox72 and
    ''' TextBox68 before TextBox69.
    ''' </summary>
    Private WithEvents TextBox76 As Telerik.Reporting.TextBox
    Private WithEvents TextBox75 As Telerik.Reporting.TextBox
    Private WithEvents TextBox74 As Telerik.Reporting.TextBox
    Private WithEvents TextBox73 As Telerik.Reporting.TextBox
    Private WithEvents TextBox71 As Telerik.Reporting.TextBox
    Private WithEvents TextBox72 As Telerik.Reporting.TextBox
    Private WithEvents TextBox70 As Telerik.Reporting.TextBox
    Private WithEvents TextBox68 As Telerik.Reporting.TextBox
    Private WithEvents TextBox69 As Telerik.Reporting.TextBox
    Private WithEvents TextBox67 As Telerik.Reporting.TextBox
    Private WithEvents TextBox65 As Telerik.Reporting.TextBox
    Private WithEvents TextBox66 As Telerik.Reporting.TextBox
    Private WithEvents TextBox64 As Telerik.Reporting.TextBox
    Private WithEvents TextBox63 As Telerik.Reporting.TextBox
    Private WithEvents TextBox62 As Telerik.Reporting.TextBox
    Private WithEvents TextBox61 As Telerik.Reporting.TextBox
    Private WithEvents TextBox60 As Telerik.Reporting.TextBox
    Private WithEvents TextBox59 As Telerik.Reporting.TextBox
    Private WithEvents TextBox58 As Telerik.Reporting.TextBox
    Private WithEvents TextBox56 As Telerik.Reporting.TextBox
    Private WithEvents TextBox55 As Telerik.Reporting.TextBox
    Private WithEvents TextBox54 As Telerik.Reporting.TextBox
    Private WithEvents TextBox53 As Telerik.Reporting.TextBox
    Private WithEvents TextBox52 As Telerik.Reporting.TextBox
    Private WithEvents TextBox51 As Telerik.Reporting.TextBox
    Private WithEvents TextBox50 As Telerik.Reporting.TextBox
    Private WithEvents TextBox49 As Telerik.Reporting.TextBox
    Private WithEvents TextBox48 As Telerik.Reporting.TextBox
    Private WithEvents TextBox47 As Telerik.Reporting.TextBox
    Private WithEvents TextBox46 As Telerik.Reporting.TextBox
    Private WithEvents TextBox45 As Telerik.Reporting.TextBox
    Private WithEvents TextBox44 As Telerik.Reporting.TextBox
    Private WithEvents TextBox43 As Telerik.Reporting.TextBox
    Private WithEvents TextBox41 As Telerik.Reporting.TextBox
    Private WithEvents TextBox37 As Telerik.Reporting.TextBox
    Private WithEvents TextBox36 As Telerik.Reporting.TextBox
    Private WithEvents TextBox35 As Telerik.Reporting.TextBox
    Private WithEvents TextBox6 As Telerik.Reporting.TextBox
    Private WithEvents TextBox5 As Telerik.Reporting.TextBox
    Private WithEvents TextBox4 As Telerik.Reporting.TextBox
    Private WithEvents TextBox2 As Telerik.Reporting.TextBox
    Private WithEvents TextBox79 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Six PictureBox fields follow, all named with a pbLogo prefix. Assigning a new instance to a
    ''' WithEvents field moves its Handles-bound handlers from the old instance to the new one, and
    ''' assigning Nothing detaches them.
    ''' </summary>
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoMinEducacao As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoMinTrabalho As Telerik.Reporting.PictureBox
    ''' <summary>
    ''' pbLogoSoMinTrabalho and pbLogoSoMinEducacao are fields separate from pbLogoMinTrabalho and
    ''' pbLogoMinEducacao, so each of the four can be bound to events on its own.
    ''' </summary>
    Private WithEvents pbLogoSoMinTrabalho As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoSoMinEducacao As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    ''' <summary>
    ''' TextBox3 and TextBox40 fill numbers skipped in the countdown above.
    ''' </summary>
    Private WithEvents TextBox3 As Telerik.Reporting.TextBox
    Private WithEvents TextBox40 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The report header and page header are the last section fields. In Telerik Reporting the
    ''' report header prints once at the start, and the page header prints at the top of each page.
    ''' </summary>
    Private WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Private WithEvents PageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    ''' <summary>
    ''' The forty text boxes from here to the end are TextBox42, TextBox57 and an unbroken run from
    ''' TextBox82 to TextBox119. TextBox42 and TextBox57 fill numbers skipped earlier.
    ''' </summary>
    Private WithEvents TextBox42 As Telerik.Reporting.TextBox
    Private WithEvents TextBox57 As Telerik.Reporting.TextBox
    Private WithEvents TextBox82 As Telerik.Reporting.TextBox
    Private WithEvents TextBox83 As Telerik.Reporting.TextBox
    Private WithEvents TextBox84 As Telerik.Reporting.TextBox
    Private WithEvents TextBox85 As Telerik.Reporting.TextBox
    Private WithEvents TextBox86 As Telerik.Reporting.TextBox
    Private WithEvents TextBox87 As Telerik.Reporting.TextBox
    Private WithEvents TextBox88 As Telerik.Reporting.TextBox
    Private WithEvents TextBox89 As Telerik.Reporting.TextBox
    Private WithEvents TextBox90 As Telerik.Reporting.TextBox
    Private WithEvents TextBox91 As Telerik.Reporting.TextBox
    Private WithEvents TextBox92 As Telerik.Reporting.TextBox
    Private WithEvents TextBox93 As Telerik.Reporting.TextBox
    Private WithEvents TextBox94 As Telerik.Reporting.TextBox
    Private WithEvents TextBox95 As Telerik.Reporting.TextBox
    Private WithEvents TextBox96 As Telerik.Reporting.TextBox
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
    Private WithEvents TextBox113 As Telerik.Reporting.TextBox
    Private WithEvents TextBox114 As Telerik.Reporting.TextBox
    Private WithEvents TextBox115 As Telerik.Reporting.TextBox
    Private WithEvents TextBox116 As Telerik.Reporting.TextBox
    Private WithEvents TextBox117 As Telerik.Reporting.TextBox
    Private WithEvents TextBox118 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' TextBox119 carries the highest number of any text box field, so a new box numbered 120 or
    ''' above cannot clash with an existing field name.
    ''' </summary>
    Private WithEvents TextBox119 As Telerik.Reporting.TextBox

#Region " Variaveis "

#End Region

End Class

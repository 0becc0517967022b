Imports MilaLia.Core.Controllers
Imports MilaLia.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos.EB15_sub2
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Declares the controls that make up a Telerik report, namely text boxes, one table and one
    ''' group footer section, each as a Friend WithEvents field. Friend lets any code in the same
    ''' assembly reach a control directly. WithEvents means that whenever a field is assigned, any
    ''' handler bound to it with a Handles clause is detached from the old instance and attached to
    ''' the new one. Each field holds Nothing until it is assigned, so reading a control's
    ''' properties before then throws a NullReferenceException.
    ''' </summary>
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The txtClass fields are declared from 8 down to 5, while the txtAno and txtAnoEscolar fields
    ''' run from 5 up to 8. Field order has no effect on layout or event wiring, so matching
    ''' controls must be found by the digit in the name, not by position.
    ''' </summary>
    Friend WithEvents txtClass8 As Telerik.Reporting.TextBox
    Friend WithEvents txtClass7 As Telerik.Reporting.TextBox
    Friend WithEvents txtClass6 As Telerik.Reporting.TextBox
    Friend WithEvents txtClass5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Table2 is the only Table among these fields, so any code that needs a table in this report
    ''' reaches it through this name.
    ''' </summary>
    Friend WithEvents Table2 As Telerik.Reporting.Table
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox35 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox36 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox38 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox40 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox41 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox42 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox43 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox44 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox45 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox46 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox47 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox48 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox49 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox50 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox51 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox52 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox53 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox54 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox55 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox56 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox57 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The txtAno and txtAnoEscolar fields come in four pairs numbered 5, 6, 7 and 8, and each pair
    ''' closes a run of plain TextBox fields. Code that treats one numbered pair the same way as the
    ''' others must be kept in step across all four pairs.
    ''' </summary>
    Friend WithEvents txtAno5 As Telerik.Reporting.TextBox
    Friend WithEvents txtAnoEscolar5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox60 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox61 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox62 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox63 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox64 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox65 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox66 As Telerik.Reporting.TextBox
    Friend WithEvents txtAno6 As Telerik.Reporting.TextBox
    Friend WithEvents txtAnoEscolar6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox97 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox119 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox121 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox123 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox125 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox127 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox128 As Telerik.Reporting.TextBox
    Friend WithEvents txtAno7 As Telerik.Reporting.TextBox
    Friend WithEvents txtAnoEscolar7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox131 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox132 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox133 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox134 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox135 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox136 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox137 As Telerik.Reporting.TextBox
    Friend WithEvents txtAno8 As Telerik.Reporting.TextBox
    Friend WithEvents txtAnoEscolar8 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' In Telerik Reporting a GroupFooterSection is printed once at the end of each group instance.
    ''' Content placed in groupFooterSection1 therefore repeats once per group rather than once per
    ''' report.
    ''' </summary>
    Friend WithEvents groupFooterSection1 As Telerik.Reporting.GroupFooterSection

    ''' <summary>
    ''' A Dim at class level is Private, so Source is visible only inside this class, including its
    ''' other partial parts. It stays Nothing until something assigns it. Code that reads it before
    ''' that point must allow for Nothing, and an empty list is a different case that may also reach
    ''' it.
    ''' </summary>
    Dim Source As List(Of Formula)

End Class
End Namespace

' Declares the controls and layout sections of a Telerik report as fields, together with two
' private fields that can carry state between the report's event handlers. The class is Partial,
' so these declarations merge with every other part of Relatorio in the same namespace into one
' type deriving from Telerik.Reporting.Report. The fields include text boxes, two tables, portrait
' and landscape group header sections with their footers, a picture box, a subreport and several
' panels. Every field holds Nothing until code of the class assigns it, so members that touch a
' control must run after that assignment.
Imports System.Data.SqlClient
Imports System.Threading.Thread
Imports Relatorios.DevExtensions
Imports MilaLia.Core

Namespace Relatorios.Alunos.EB012
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Each control is declared Friend WithEvents, so methods of this class can handle its events
    ''' through Handles clauses, and code in the same assembly can reach it. Assigning a different
    ''' object to one of these fields moves its Handles-based handlers to the new object and
    ''' detaches them from the old one.
    ''' </summary>
    Friend WithEvents TextBox121 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox123 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox124 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox127 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox128 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox113 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox130 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox131 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox133 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox136 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox137 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox138 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox141 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox142 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox146 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox148 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox150 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox152 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox153 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox162 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox163 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox167 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox169 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox171 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox173 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox174 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox220 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox223 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox221 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox222 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Unlike most neighbouring fields, this text box has a descriptive name, so code can refer to
    ''' it by that name.
    ''' </summary>
    Friend WithEvents txtCargoAdministrativo As Telerik.Reporting.TextBox
    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Table2 and Table4 are Telerik table items whose rows and columns come from their own
    ''' definitions, not from these declarations.
    ''' </summary>
    Friend WithEvents Table2 As Telerik.Reporting.Table
    Friend WithEvents Table4 As Telerik.Reporting.Table
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox35 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox36 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox38 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' grpIdentAlunoPortrait and grpIdentAlunoLandscape are separate GroupHeaderSection fields, so
    ''' each can be shown, hidden or configured on its own. groupFooterSection3 and
    ''' groupFooterSection4, declared next to them, are the corresponding footer sections.
    ''' </summary>
    Friend WithEvents grpIdentAlunoPortrait As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection3 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents grpIdentAlunoLandscape As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection4 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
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
    Friend WithEvents Panel2 As Telerik.Reporting.Panel
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' A Telerik SubReport item renders another report inside this one, so its output depends on
    ''' the report it is given.
    ''' </summary>
    Friend WithEvents SubReport1 As Telerik.Reporting.SubReport
    Friend WithEvents Panel3 As Telerik.Reporting.Panel
    Friend WithEvents TextBox37 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox39 As Telerik.Reporting.TextBox
    Friend WithEvents Panel4 As Telerik.Reporting.Panel
    Friend WithEvents Panel5 As Telerik.Reporting.Panel
    Friend WithEvents TextBox51 As Telerik.Reporting.TextBox
    Friend WithEvents Panel6 As Telerik.Reporting.Panel
    Friend WithEvents TextBox53 As Telerik.Reporting.TextBox
    Friend WithEvents Panel7 As Telerik.Reporting.Panel
    Friend WithEvents TextBox55 As Telerik.Reporting.TextBox
    Friend WithEvents Panel8 As Telerik.Reporting.Panel
    Friend WithEvents TextBox57 As Telerik.Reporting.TextBox
    Friend WithEvents Panel9 As Telerik.Reporting.Panel
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
    Friend WithEvents Panel10 As Telerik.Reporting.Panel
    Friend WithEvents TextBox59 As Telerik.Reporting.TextBox
    Friend WithEvents Panel12 As Telerik.Reporting.Panel
    Friend WithEvents TextBox61 As Telerik.Reporting.TextBox
    Friend WithEvents Panel13 As Telerik.Reporting.Panel
    Friend WithEvents TextBox62 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' As a WithEvents field like the rest, this text box can have handlers that set its value
    ''' while the report is rendered.
    ''' </summary>
    Friend WithEvents txt_Impressao As Telerik.Reporting.TextBox
    Friend WithEvents TextBox111 As Telerik.Reporting.TextBox

#Region "Atributos"

    ''' <summary>
    ''' An instance field, so each report object keeps its own count, starting at 0 until code
    ''' assigns a value.
    ''' </summary>
    Private currentPageNumber As Integer
    ''' <summary>
    ''' A String field starts as Nothing, so any comparison made before the first assignment has to
    ''' handle Nothing.
    ''' </summary>
    Private currentGroup As String

#End Region

End Class
End Namespace

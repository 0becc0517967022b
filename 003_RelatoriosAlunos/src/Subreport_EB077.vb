Namespace Relatorios.Alunos
Partial Public Class Subreport_EB077
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Each field here is declared WithEvents, so any method of this class that names the field in
    ''' a Handles clause is attached to that TextBox's events automatically. When a different
    ''' TextBox is later assigned to the field, the handlers are detached from the old object and
    ''' attached to the new one. Assigning Nothing simply detaches them.
    ''' </summary>
    Friend WithEvents TextBox93 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox165 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox168 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox171 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox174 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox177 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox234 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox237 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox240 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox242 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox245 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox246 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox247 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox256 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox257 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox258 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox259 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox260 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' No field carries an initializer, so each one reads Nothing until an instance is assigned to
    ''' it. Reading a property such as Value through an unassigned field throws a
    ''' NullReferenceException.
    ''' </summary>
    Friend WithEvents TextBox273 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox274 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox275 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox276 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox277 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox278 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox282 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox283 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox284 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox285 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox286 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox287 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox288 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox290 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox291 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox292 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox293 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox294 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Friend scope makes these fields reachable from any code in the same assembly but not from
    ''' other assemblies. Renaming or removing one can therefore break callers outside this class,
    ''' and such breaks show up as build errors because every access is by field name.
    ''' </summary>
    Friend WithEvents TextBox296 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox297 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox298 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox299 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox300 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox302 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox303 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox304 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox305 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox306 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox308 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox309 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox310 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox311 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox312 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox314 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox315 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox316 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox317 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox318 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox320 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox321 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox322 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox323 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox324 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The numeric suffixes are neither contiguous nor sorted, as with TextBox338 followed by
    ''' TextBox13. Nothing in the shown code relies on that ordering, and without initializers the
    ''' order of these declarations has no effect at run time.
    ''' </summary>
    Friend WithEvents TextBox338 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox41 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox101 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox103 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox105 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox151 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox156 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' A Telerik TextBox prints its Value either as literal text or, when the Value starts with an
    ''' equals sign, as an expression evaluated for each data item of the section that contains it.
    ''' The same field can therefore show a different result on every detail row.
    ''' </summary>
    Friend WithEvents TextBox158 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox160 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox164 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox52 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox88 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox90 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox95 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox99 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox102 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox104 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox141 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox155 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox157 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox159 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox161 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox169 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox185 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox190 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox191 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox163 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox162 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Visual Basic names are case-insensitive, so adding a field such as textbox10 would collide
    ''' with TextBox10 and fail to build. Pick an unused number or a distinct prefix, as
    ''' txtTextBox40 does further down.
    ''' </summary>
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox40 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox42 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox53 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox89 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox92 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox98 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' TextBox100 differs from TextBox10 only by a trailing zero, and TextBox8 from TextBox88 only
    ''' by a repeated digit. Each is a separate object, so an edit aimed at one never changes the
    ''' other.
    ''' </summary>
    Friend WithEvents TextBox100 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Printed once, after the last group and detail row of the whole report.
    ''' </summary>
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    ''' <summary>
    ''' TextBox21 is declared between the two section fields, but a declaration's position gives it
    ''' no place on the page. A Telerik item prints in whichever section's Items collection holds
    ''' it, whether that is the report header, the report footer or another section.
    ''' </summary>
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Printed once, at the very start of the whole report, before any page-level or group-level
    ''' content.
    ''' </summary>
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    ''' <summary>
    ''' txtTextBox40 and TextBox40 are two distinct fields despite the shared number. Code that sets
    ''' one does not touch the other, so references must use the exact name.
    ''' </summary>
    Friend WithEvents txtTextBox40 As Telerik.Reporting.TextBox

End Class
End Namespace

Imports MilaLia.Reporting.Controls

Namespace Relatorios.Alunos
Partial Public Class EB234b
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Every control field below carries DebuggerBrowsable Never, which only hides it from the
    ''' debugger's variable windows and has no effect on how the report renders. Friend makes each
    ''' field reachable from any code in the same assembly, so renaming one also breaks those
    ''' references. WithEvents lets a Handles clause bind to the field, and assigning a new object
    ''' to it moves such handlers from the old object to the new one.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    ''' <summary>
    ''' A DetailSection repeats once for each record the report's data source yields. Anything
    ''' placed in it is laid out again for every row. VB names are case-insensitive, so no other
    ''' member of this class can be called Detail.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    ''' <summary>
    ''' A ReportHeaderSection prints once at the start of the report output. The page header, by
    ''' contrast, can repeat on every page.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    ''' <summary>
    ''' An ObjectDataSource produces rows by reading a business object, or the method or property
    ''' named in its DataMember. A report, group or subreport sees those rows only if its DataSource
    ''' refers to this object.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    ''' <summary>
    ''' A TextBox whose Value starts with = is evaluated as an expression against the current data
    ''' row; any other Value is shown as it stands. Like every field here, it is Nothing until
    ''' assigned, and touching its members before then throws NullReferenceException.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' A Group splits the detail rows by its grouping expressions. Each distinct value starts a new
    ''' instance, with the group's header printed before its rows and its footer after them.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents Group1 As Telerik.Reporting.Group
    ''' <summary>
    ''' A group footer prints after the last row of each group instance, so an aggregate placed in
    ''' it covers only that instance's rows.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents GroupFooterSection1 As Telerik.Reporting.GroupFooterSection
    ''' <summary>
    ''' A header section is tied to a group only through that Group's GroupHeader property. Matching
    ''' numbers in the field names create no link.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents GroupHeaderSection1 As Telerik.Reporting.GroupHeaderSection
    ''' <summary>
    ''' Nesting is decided by position in the report's Groups collection, not by the number in the
    ''' name. The earlier group in the collection is the outer one.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents Group2 As Telerik.Reporting.Group
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents GroupFooterSection2 As Telerik.Reporting.GroupFooterSection
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents GroupHeaderSection2 As Telerik.Reporting.GroupHeaderSection
    ''' <summary>
    ''' The numbers in the TextBox names are not in sequence, and field order has no effect on
    ''' layout. A control's section and place come from the Items collection it is added to and its
    ''' Location.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox49 As Telerik.Reporting.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox46 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Through WithEvents, a Handles clause can bind a report item's ItemDataBinding or
    ''' ItemDataBound events. These fire each time the item is processed for a data row.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' When a third group is nested inside two others, each row is placed by all three grouping
    ''' expressions in turn, outermost first.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents Group3 As Telerik.Reporting.Group
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents GroupFooterSection3 As Telerik.Reporting.GroupFooterSection
    ''' <summary>
    ''' A SubReport renders another report, taken from its ReportSource, inside whatever section
    ''' holds it. That report uses its own data source and sections, and runs again each time the
    ''' host section prints.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents SubReportAvaliacaoGlobal As Telerik.Reporting.SubReport
    ''' <summary>
    ''' A Shape draws a line, rectangle, ellipse or similar figure chosen by its ShapeType. It binds
    ''' no data.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents Shape1 As Telerik.Reporting.Shape
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents Shape2 As Telerik.Reporting.Shape
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox45 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' A TextBox with CanGrow set can become taller than its designed height when its text wraps.
    ''' Items below it in the same section are then pushed down.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox38 As Telerik.Reporting.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents txtAulasOuDias As Telerik.Reporting.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox68 As Telerik.Reporting.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox67 As Telerik.Reporting.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox69 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Group4 adds a further grouping level. Its header and footer fields below are separate
    ''' objects and are linked only through the Group's properties.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents Group4 As Telerik.Reporting.Group
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents GroupFooterSection4 As Telerik.Reporting.GroupFooterSection
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents GroupHeaderSection4 As Telerik.Reporting.GroupHeaderSection
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    ''' <summary>
    ''' A PictureBox shows an image given as an Image object, a path or URL, or a binding
    ''' expression. Its Sizing setting decides whether the picture is stretched, scaled or clipped
    ''' to the box.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents txtEncEducacao As Telerik.Reporting.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents txtMorada As Telerik.Reporting.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents txtLocalidade As Telerik.Reporting.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents txtCodigoPostal As Telerik.Reporting.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents txtCicloEnsino As Telerik.Reporting.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents txtAnoLetivoPeriodo As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The txt prefix on these fields changes nothing in behaviour. Each is an ordinary TextBox
    ''' like the numbered ones.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents txtNomeAluno As Telerik.Reporting.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents txtNProcesso As Telerik.Reporting.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents txtNivel As Telerik.Reporting.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents txtAlineas As Telerik.Reporting.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents txtMedidasApoio As Telerik.Reporting.TextBox
    ''' <summary>
    ''' ParametroAvaliacao is unqualified. VB looks for it first in the enclosing namespaces and
    ''' only then through the imported MilaLia.Reporting.Controls namespace, so a same-named type in
    ''' a closer namespace would take precedence. Because the field is WithEvents, the type must be
    ''' a class or interface.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents ParametroAvaliacao1 As ParametroAvaliacao
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents txtTransita As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Like other text fields, this box can show a literal, or an expression evaluated per row if
    ''' its Value begins with =.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents txtAPrevistas As Telerik.Reporting.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents txtADadas As Telerik.Reporting.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents txtAAssistidas As Telerik.Reporting.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents txtFJustificadas As Telerik.Reporting.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents txtFInjustificadas As Telerik.Reporting.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents txtFTotal As Telerik.Reporting.TextBox
    ''' <summary>
    ''' A Panel is a container. Items added to its own Items collection are positioned relative to
    ''' the panel and move with it.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents Panel1 As Telerik.Reporting.Panel
    ''' <summary>
    ''' An HtmlTextBox renders text that carries HTML formatting. Only the subset of tags and styles
    ''' the library supports affects the output.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents htmlSinteseParametro As Telerik.Reporting.HtmlTextBox
    ''' <summary>
    ''' A PictureBox bound to an expression is evaluated per row. An empty or null image value
    ''' leaves the box without a picture.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents pbFotoAluno As Telerik.Reporting.PictureBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox48 As Telerik.Reporting.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox47 As Telerik.Reporting.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' An HtmlTextBox also accepts an expression Value, so markup can be built from data fields for
    ''' each row.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents htmlTurma As Telerik.Reporting.HtmlTextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox62 As Telerik.Reporting.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox52 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' This header is declared far from GroupFooterSection3. Declaration order carries no meaning,
    ''' so the pairing comes only from the Group's GroupHeader and GroupFooter properties.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents GroupHeaderSection3 As Telerik.Reporting.GroupHeaderSection
    ''' <summary>
    ''' A second PictureBox follows. Each box holds its own image and sizing independently of the
    ''' other picture boxes.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents HtmlTextBox1 As Telerik.Reporting.HtmlTextBox
    ''' <summary>
    ''' A ReportFooterSection prints once, after all detail rows and group footers, at the end of
    ''' the report.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    ''' <summary>
    ''' A PageFooterSection repeats at the foot of every page. Its name starts in lower case, but VB
    ''' names are case-insensitive, so no member called PageFooterSection1 could also be declared
    ''' here.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents txtTituloDocente As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Numbered text boxes that appear near the page footer fields are still placed only by the
    ''' section whose Items collection holds them.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox58 As Telerik.Reporting.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox60 As Telerik.Reporting.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox59 As Telerik.Reporting.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents txtMoradaEscola As Telerik.Reporting.TextBox
    ''' <summary>
    ''' A text box in the page footer repeats on every page. An expression such as a page number is
    ''' evaluated separately for each page.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents txtIDRelatorio As Telerik.Reporting.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents txtEmailEscola As Telerik.Reporting.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents txtFaxEscola As Telerik.Reporting.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents txtTelfEscola As Telerik.Reporting.TextBox
    ''' <summary>
    ''' A third Shape draws its own figure. Whether it is a line or another figure depends only on
    ''' its ShapeType.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents Shape3 As Telerik.Reporting.Shape
    ''' <summary>
    ''' GroupHeaderSection5 and GroupFooterSection5 take part in the output only once some Group
    ''' refers to them through its GroupHeader and GroupFooter properties.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents GroupHeaderSection5 As Telerik.Reporting.GroupHeaderSection
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents GroupFooterSection5 As Telerik.Reporting.GroupFooterSection
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents GroupHeaderSection6 As Telerik.Reporting.GroupHeaderSection
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents GroupFooterSection6 As Telerik.Reporting.GroupFooterSection
    ''' <summary>
    ''' Despite the lbl prefix, this is the same TextBox type as the txt fields and behaves the same
    ''' way.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents lblNumeroAluno As Telerik.Reporting.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox66 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The number in this name is far above the others but carries no count or order. It adds no
    ''' meaning of its own.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox164 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' This attribute has no trailing underscore. VB allows an attribute on its own line to
    ''' continue implicitly onto the next line, so this pair means the same as the pairs above.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents HtmlTextBox2 As Telerik.Reporting.HtmlTextBox
    ''' <summary>
    ''' This is the last control field. ReportConfigs below is neither Friend nor WithEvents, so
    ''' other classes in the assembly cannot reach it and a Handles clause cannot bind its events.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents txtApreciacaoGlobal As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Because this is ReadOnly, it can be assigned only here or in a constructor of this class,
    ''' and any later reassignment will not compile. The members of the Configuracao object it
    ''' refers to can still change after construction.
    ''' </summary>
    Private ReadOnly ReportConfigs As Configuracao

End Class
End Namespace

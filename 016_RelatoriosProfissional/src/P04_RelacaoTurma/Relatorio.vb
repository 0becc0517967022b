' Declares the items of a Telerik Reporting report layout as Friend WithEvents fields: page, group
' and detail sections, groups, tables, text boxes, picture boxes, shapes, panels and one
' ObjectDataSource. In Telerik Reporting, the page header and footer print at the top and bottom
' of pages. Group headers and footers wrap each run of rows that share a group's key, and the
' detail section repeats once per data row. The ObjectDataSource gets its rows by calling into a
' .NET object. Bound items show values computed from expressions over those rows. The fields hold
' no data themselves; they give typed handles to the items.
Namespace P04_RelacaoTurma

    Partial Public Class Relatorio
        Inherits Telerik.Reporting.Report

        ''' <summary>
        ''' Each field is Friend, so code anywhere in this assembly can reach the item through a
        ''' Relatorio instance. WithEvents lets a method attach to the item's events with a Handles
        ''' clause naming the field. Assigning a new object to a WithEvents field moves those
        ''' handlers from the old object to the new one. Renaming or deleting a field breaks every
        ''' Handles clause and every reference that uses its name.
        ''' </summary>
        Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
        ''' <summary>
        ''' The detail section is rendered once for each row that reaches the report from its data
        ''' source. With zero rows it produces nothing, while the page sections and the report's own
        ''' layout still render.
        ''' </summary>
        Friend WithEvents detail As Telerik.Reporting.DetailSection
        ''' <summary>
        ''' Items in the page footer belong to the page, not to a data row. Values there are
        ''' evaluated in page context, such as page numbers, rather than per record.
        ''' </summary>
        Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
        ''' <summary>
        ''' An ObjectDataSource obtains its data by invoking a type or member of a .NET object when
        ''' the report is processed. Items bound to it read fields of the returned rows by name. A
        ''' renamed property in the source objects therefore makes the expressions that use the old
        ''' name fail at render time, not at compile time.
        ''' </summary>
        Friend WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
        ''' <summary>
        ''' A Telerik TextBox shows its Value. The Value is either literal text or an expression
        ''' evaluated in the data scope of the section or table cell that contains the box. The
        ''' numbered names carry no meaning, so read a box's Value and position before changing it.
        ''' </summary>
        Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
        ''' <summary>
        ''' A Table is a data item with its own DataSource and column and row groups. Its body cells
        ''' are report items, usually TextBoxes, so some of the numbered boxes that follow can be
        ''' cells rather than free-standing items. Which box belongs to which table cannot be seen
        ''' from these declarations alone.
        ''' </summary>
        Friend WithEvents Table1 As Telerik.Reporting.Table
        Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox40 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox27 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox35 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox37 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
        ''' <summary>
        ''' A Group splits the report's rows by its grouping expressions. Its header section prints
        ''' before each partition and its footer section after it. Aggregates placed in those
        ''' sections, such as Count or Sum, cover only the rows of the current partition.
        ''' </summary>
        Friend WithEvents Group1 As Telerik.Reporting.Group
        Friend WithEvents Group4 As Telerik.Reporting.Group
        ''' <summary>
        ''' A group footer prints once at the end of each partition of its group. With no rows, no
        ''' partition exists and the footer does not print.
        ''' </summary>
        Friend WithEvents GroupFooterSection9 As Telerik.Reporting.GroupFooterSection
        ''' <summary>
        ''' Table2 binds to data independently of the report's own detail rows. It can show a
        ''' different data set or a filtered one inside whatever section holds it.
        ''' </summary>
        Friend WithEvents Table2 As Telerik.Reporting.Table
        Friend WithEvents TextBox39 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox44 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox45 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox46 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox47 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox48 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox49 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox51 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox52 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox53 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox54 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox55 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox56 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox57 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox58 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox59 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox60 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox61 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox62 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox77 As Telerik.Reporting.TextBox
        ''' <summary>
        ''' These header and footer sections pair up with the Group fields. Each section takes its
        ''' data context from the group that owns it, not from the detail rows.
        ''' </summary>
        Friend WithEvents GroupHeaderSection9 As Telerik.Reporting.GroupHeaderSection
        Friend WithEvents GroupHeaderSection6 As Telerik.Reporting.GroupHeaderSection
        Friend WithEvents GroupFooterSection6 As Telerik.Reporting.GroupFooterSection
        ''' <summary>
        ''' These boxes fill the cells or captions of the surrounding layout. Their text comes from
        ''' their Value, not from their field name.
        ''' </summary>
        Friend WithEvents TextBox156 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox38 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox41 As Telerik.Reporting.TextBox
        ''' <summary>
        ''' A PictureBox renders an image taken from its Value. That Value may be an image object, a
        ''' path or URL, or an expression. Code can swap the picture per report instance through the
        ''' field, for example to show a different image at the same position.
        ''' </summary>
        Friend WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
        Friend WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
        ''' <summary>
        ''' Unlike the numbered boxes, these named text boxes are addressed by meaningful field
        ''' names. Code that fills them per run can set Value directly, for example
        ''' txtNomeEscola.Value = someText. A literal set this way replaces any expression the box
        ''' held.
        ''' </summary>
        Friend WithEvents txtNomeEscola As Telerik.Reporting.TextBox
        ''' <summary>
        ''' A Shape draws a fixed figure such as a line or rectangle. It has no data binding and
        ''' only affects layout and appearance.
        ''' </summary>
        Friend WithEvents Shape1 As Telerik.Reporting.Shape
        Friend WithEvents Shape2 As Telerik.Reporting.Shape
        ''' <summary>
        ''' These picture boxes sit alongside pbLogoDireita and pbLogoEsquerda. Which of them shows
        ''' on a given run depends on the Visible and Value settings applied to each field.
        ''' </summary>
        Friend WithEvents pbLogoMinEducacao As Telerik.Reporting.PictureBox
        Friend WithEvents pbLogoSoMinTrabalho As Telerik.Reporting.PictureBox
        Friend WithEvents pbLogoSoMinEducacao As Telerik.Reporting.PictureBox
        Friend WithEvents pbLogoMinTrabalho As Telerik.Reporting.PictureBox
        ''' <summary>
        ''' These boxes hold descriptive header values for the report. Being named fields, they can
        ''' be assigned before rendering like txtNomeEscola.
        ''' </summary>
        Friend WithEvents txtNomeCursoAnoInicioFim As Telerik.Reporting.TextBox
        Friend WithEvents txtAnoLetivo As Telerik.Reporting.TextBox
        Friend WithEvents txtNomeTurma As Telerik.Reporting.TextBox
        Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
        ''' <summary>
        ''' pbLogoRodape and the named boxes after it can be set from code per run in the same way
        ''' as the header items.
        ''' </summary>
        Friend WithEvents pbLogoRodape As Telerik.Reporting.PictureBox
        Friend WithEvents txtEscolaLicenciada As Telerik.Reporting.TextBox
        Friend WithEvents txtEmpresa As Telerik.Reporting.TextBox
        Friend WithEvents txtNomeMod As Telerik.Reporting.TextBox
        Friend WithEvents TextBox43 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox66 As Telerik.Reporting.TextBox
        ''' <summary>
        ''' A Panel is a container. The items inside it are positioned relative to the panel, and
        ''' they move, hide or grow together with it. Hiding Panel2 therefore hides everything
        ''' placed in it.
        ''' </summary>
        Friend WithEvents Panel2 As Telerik.Reporting.Panel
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
        Friend WithEvents TextBox78 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox79 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox80 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox81 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox82 As Telerik.Reporting.TextBox
        ''' <summary>
        ''' A run of numbered text boxes like these is typical of table cells or panel contents.
        ''' </summary>
        Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
        ''' <summary>
        ''' Panel1 groups a second block of items that are laid out and toggled as one unit, like
        ''' Panel2.
        ''' </summary>
        Friend WithEvents Panel1 As Telerik.Reporting.Panel
        Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox28 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox36 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox42 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox50 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox63 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox64 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox65 As Telerik.Reporting.TextBox
        ''' <summary>
        ''' groupHeaderSection and groupFooterSection, like groupHeaderSection3 and
        ''' groupFooterSection3, are matched header and footer pairs. Each pair wraps the rows of
        ''' one partition of its group.
        ''' </summary>
        Friend WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
        Friend WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection
        Friend WithEvents groupHeaderSection3 As Telerik.Reporting.GroupHeaderSection
        Friend WithEvents groupFooterSection3 As Telerik.Reporting.GroupFooterSection
        ''' <summary>
        ''' Table3 is bound and sized independently of Table1 and Table2. Its cells repeat per row
        ''' of its own data, so its height grows with the number of rows it receives.
        ''' </summary>
        Friend WithEvents Table3 As Telerik.Reporting.Table
        Friend WithEvents TextBox83 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox84 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox85 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox86 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox87 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox88 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox89 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox90 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox91 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox92 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox93 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox94 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox95 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox96 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox97 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox98 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox99 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox100 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox101 As Telerik.Reporting.TextBox
        ''' <summary>
        ''' The higher-numbered boxes, from TextBox553 on, are typically the contents of Panel13 and
        ''' Table13 declared around them.
        ''' </summary>
        Friend WithEvents TextBox553 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox554 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox555 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox557 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox559 As Telerik.Reporting.TextBox
        ''' <summary>
        ''' Panel13 keeps a fixed block of items together as one movable and hideable unit.
        ''' </summary>
        Friend WithEvents Panel13 As Telerik.Reporting.Panel
        Friend WithEvents TextBox560 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox561 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox562 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox563 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox564 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox565 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox566 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox567 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox568 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox569 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox570 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox571 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox572 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox573 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox574 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox575 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox576 As Telerik.Reporting.TextBox
        ''' <summary>
        ''' Table13 lays out another data-bound grid. Its header cells print once and its detail
        ''' cells repeat per row of its data source.
        ''' </summary>
        Friend WithEvents Table13 As Telerik.Reporting.Table
        Friend WithEvents TextBox577 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox578 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox579 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox580 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox581 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox582 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox583 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox584 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox585 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox586 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox587 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox588 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox589 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox590 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox591 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox592 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox593 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox595 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox596 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox597 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox598 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox599 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox614 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox615 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox616 As Telerik.Reporting.TextBox
        ''' <summary>
        ''' groupHeaderSection4 and groupFooterSection4 form another header and footer pair for a
        ''' group's partitions. They print around each partition in turn.
        ''' </summary>
        Friend WithEvents groupHeaderSection4 As Telerik.Reporting.GroupHeaderSection
        Friend WithEvents groupFooterSection4 As Telerik.Reporting.GroupFooterSection
        ''' <summary>
        ''' Panel14 holds its own block of boxes, and its visibility governs them all.
        ''' </summary>
        Friend WithEvents Panel14 As Telerik.Reporting.Panel
        Friend WithEvents TextBox617 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox618 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox619 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox620 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox621 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox622 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox623 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox624 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox625 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox626 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox627 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox628 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox629 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox630 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox631 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox632 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox633 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox605 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox606 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox607 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox608 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox609 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox610 As Telerik.Reporting.TextBox
        ''' <summary>
        ''' TextBox374 and TextBox375 sit outside Panel16 in declaration order. Declaration order
        ''' does not decide placement, however: each item's parent collection does.
        ''' </summary>
        Friend WithEvents TextBox374 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox375 As Telerik.Reporting.TextBox
        ''' <summary>
        ''' Panel16 groups the boxes declared after it into a single movable and hideable block.
        ''' </summary>
        Friend WithEvents Panel16 As Telerik.Reporting.Panel
        Friend WithEvents TextBox376 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox377 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox378 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox379 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox380 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox381 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox382 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox383 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox384 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox385 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox427 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox428 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox429 As Telerik.Reporting.TextBox
        ''' <summary>
        ''' Table9 is a further independently bound table. Rows that reach it determine how many
        ''' times its body cells repeat.
        ''' </summary>
        Friend WithEvents Table9 As Telerik.Reporting.Table
        Friend WithEvents TextBox331 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox332 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox333 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox334 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox335 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox336 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox337 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox338 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox339 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox340 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox341 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox362 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox363 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox364 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox365 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox368 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox369 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox370 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox367 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox371 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox372 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox373 As Telerik.Reporting.TextBox
        ''' <summary>
        ''' The final boxes in this list are, like the rest, plain handles to layout items. Their
        ''' meaning comes from their Value and their place in the layout.
        ''' </summary>
        Friend WithEvents TextBox386 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox388 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox389 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox390 As Telerik.Reporting.TextBox
    End Class
End Namespace

Namespace Relatorios.Alunos
Partial Public Class Subreport_P004
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Items inside a Panel are positioned relative to the panel. Moving, resizing or hiding the
    ''' panel moves, clips or hides all of them together.
    ''' </summary>
    Friend WithEvents Panel2 As Telerik.Reporting.Panel
    ''' <summary>
    ''' Every field in this class is declared WithEvents, so VB wraps it in a property. Assigning a
    ''' new item moves any Handles-clause handlers from the old instance to the new one. Swapping an
    ''' item inside a container without reassigning the field leaves those handlers on the old
    ''' object.
    ''' </summary>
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
    ''' TextBox12, TextBox14 and TextBox16 are declared after TextBox82 although their numbers are
    ''' lower. The suffixes are only names, and the order of field declarations has no effect on
    ''' where or in what order the items render.
    ''' </summary>
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Panel1 is declared after Panel2. The numbers in panel names fix neither nesting nor drawing
    ''' order, so look at what each panel holds before moving or resizing one.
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
    ''' VB identifiers ignore case, so this field has the same name as the type
    ''' Telerik.Reporting.GroupHeaderSection. Inside this class an unqualified GroupHeaderSection
    ''' resolves to the field, not the type. Types here must stay fully qualified.
    ''' </summary>
    Friend WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
    ''' <summary>
    ''' Same case-insensitive clash as above, here with Telerik.Reporting.GroupFooterSection. Keep
    ''' the type name fully qualified inside this class.
    ''' </summary>
    Friend WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection
    ''' <summary>
    ''' The numeric suffix keeps this name distinct from the Telerik.Reporting.GroupHeaderSection
    ''' type. The case clash above therefore involves only the unnumbered fields. Types still need
    ''' full qualification, because that unnumbered field is in scope throughout the class.
    ''' </summary>
    Friend WithEvents groupHeaderSection3 As Telerik.Reporting.GroupHeaderSection
    ''' <summary>
    ''' This name does not collide with the type either. Inside this class, though, the bare word
    ''' GroupFooterSection in any letter case still means the unnumbered field, not this one and not
    ''' the type.
    ''' </summary>
    Friend WithEvents groupFooterSection3 As Telerik.Reporting.GroupFooterSection
    ''' <summary>
    ''' A Table lays its cells out on a grid of rows and columns, so an item placed in a cell takes
    ''' that cell's width and height. Resizing such an item alone is overridden by its row and
    ''' column sizes.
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
    Friend WithEvents TextBox102 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox103 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' txtDisc1_ through txtDisc14_ form one block of fourteen fields. The trailing underscore is
    ''' part of the name. txtDisc1_ and txtDisc1 are different fields.
    ''' </summary>
    Friend WithEvents txtDisc1_ As Telerik.Reporting.TextBox
    Friend WithEvents txtDisc2_ As Telerik.Reporting.TextBox
    Friend WithEvents txtDisc3_ As Telerik.Reporting.TextBox
    Friend WithEvents txtDisc4_ As Telerik.Reporting.TextBox
    Friend WithEvents txtDisc5_ As Telerik.Reporting.TextBox
    Friend WithEvents txtDisc6_ As Telerik.Reporting.TextBox
    Friend WithEvents txtDisc7_ As Telerik.Reporting.TextBox
    Friend WithEvents txtDisc8_ As Telerik.Reporting.TextBox
    Friend WithEvents txtDisc9_ As Telerik.Reporting.TextBox
    Friend WithEvents txtDisc10_ As Telerik.Reporting.TextBox
    Friend WithEvents txtDisc11_ As Telerik.Reporting.TextBox
    Friend WithEvents txtDisc12_ As Telerik.Reporting.TextBox
    Friend WithEvents txtDisc13_ As Telerik.Reporting.TextBox
    Friend WithEvents txtDisc14_ As Telerik.Reporting.TextBox
    ''' <summary>
    ''' TextBox119 and TextBox120 come right after the txtDisc block but are outside it. Only the
    ''' fourteen fields from txtDisc1_ to txtDisc14_ carry that prefix and the trailing underscore.
    ''' A name built from txtDisc, a number and an underscore matches a declared field only for
    ''' numbers 1 through 14.
    ''' </summary>
    Friend WithEvents TextBox119 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox120 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Panel3, Panel8 and Panel10 carry no hint in their names about which items they contain. Find
    ''' each panel's children before shrinking it, or they may be cut off at its edges.
    ''' </summary>
    Friend WithEvents Panel3 As Telerik.Reporting.Panel
    Friend WithEvents TextBox121 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox122 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox123 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox124 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox125 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' TextBox311 to TextBox327 form an unbroken run of seventeen names, and TextBox342 to
    ''' TextBox346 a run of five. Consecutive numbers do not show that the items share a container,
    ''' a row or a purpose.
    ''' </summary>
    Friend WithEvents TextBox311 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox312 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox313 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox314 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox315 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox316 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox317 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox318 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox319 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox320 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox321 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox322 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox323 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox324 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox325 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox326 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox327 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox342 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox343 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox344 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox345 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox346 As Telerik.Reporting.TextBox
    Friend WithEvents Panel8 As Telerik.Reporting.Panel
    Friend WithEvents TextBox347 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox348 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox349 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox350 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox351 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox352 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox353 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox354 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox355 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox356 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox357 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox358 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox359 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox360 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox361 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' groupHeaderSection1 and groupFooterSection1 avoid the type-name clash, like the pair
    ''' numbered 3. Because the fields are WithEvents, any Handles clause on their events follows
    ''' whichever section instance the field holds when events fire.
    ''' </summary>
    Friend WithEvents groupHeaderSection1 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection1 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents Panel10 As Telerik.Reporting.Panel
    ''' <summary>
    ''' This run is declared in descending order, from TextBox401 down to TextBox391. It then jumps
    ''' to 387, 366, 252 and 251 before 402 and 403. Declaration order carries no layout meaning, so
    ''' do not infer positions from it.
    ''' </summary>
    Friend WithEvents TextBox401 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox400 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox399 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox398 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox397 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox396 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox395 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox394 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox393 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox392 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox391 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox387 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox366 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox252 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox251 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox402 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox403 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Table10 and Table3 are separate Table items, each with its own row and column sizes.
    ''' Resizing a column in one leaves the other unchanged, even when their cells hold text boxes
    ''' with neighbouring numbers.
    ''' </summary>
    Friend WithEvents Table10 As Telerik.Reporting.Table
    Friend WithEvents TextBox404 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox405 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox406 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox407 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox408 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox409 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox410 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox411 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox412 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' By number, TextBox331 to TextBox341 sit between the runs starting at 311 and 342. They are
    ''' declared here, after TextBox404 to TextBox412, so search for fields by exact name rather
    ''' than by position in this list.
    ''' </summary>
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
    ''' <summary>
    ''' TextBox367 is declared after TextBox370 rather than before TextBox368. As elsewhere in this
    ''' class, the order is only textual and changes nothing at run time.
    ''' </summary>
    Friend WithEvents TextBox368 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox369 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox370 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox367 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox371 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox372 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox373 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' TextBox386 and TextBox388 to TextBox390 close the long list of numbered text boxes. After
    ''' them, only the page and report sections and txtTextBox40 are declared, each with its own
    ''' comment on when it prints.
    ''' </summary>
    Friend WithEvents TextBox386 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox388 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox389 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox390 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' When this report is shown through a SubReport item, its page header and footer are not
    ''' rendered. They only print when this report is processed as the top-level report.
    ''' </summary>
    Friend WithEvents PageFooterSection1 As Telerik.Reporting.PageFooterSection
    ''' <summary>
    ''' A report header prints once per processed instance of this report. As a subreport it
    ''' therefore repeats each time the hosting SubReport item is rendered.
    ''' </summary>
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    ''' <summary>
    ''' txtTextBox40 and TextBox40 are separate fields. Only the prefix tells them apart, so an edit
    ''' meant for one can easily land on the other.
    ''' </summary>
    Friend WithEvents txtTextBox40 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Same rule as the page footer. When this report runs as a subreport, this section does not
    ''' render.
    ''' </summary>
    Friend WithEvents PageHeaderSection1 As Telerik.Reporting.PageHeaderSection

End Class
End Namespace

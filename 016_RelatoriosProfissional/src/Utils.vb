' Helpers that prepare Telerik reports before rendering. They fill shared school data (name,
' course, company, logos) into leaf items by name, walking the item tree recursively. They also
' copy same-named properties from one object to many, escape text for HTML text boxes, format
' doubles, and size a filler section to pad an A4 page. Finally, they hide or resize table column
' groups. Group lookups search the top-level column groups and then exactly one level of child
' groups, and hidden groups get a filter comparing False with True.
Imports MilaLia.Core
Imports MilaLia.Core.Extensions
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Friend Class Utils

    ''' <summary>
    ''' Wraps the already-built document in an InstanceReportSource, so the subreport renders that
    ''' instance rather than creating a new one.
    ''' </summary>
    Public Shared Sub SetSubReport(ByRef subreport As SubReport, rpt As IReportDocument)

        Dim instanceReport As New InstanceReportSource()
        instanceReport.ReportDocument = rpt
        subreport.ReportSource = instanceReport

    End Sub

    ''' <summary>
    ''' Fills the shared school data into every item of the report, optionally letting
    ''' PictureBoxHelper adjust logos.
    ''' </summary>
    Public Shared Sub SetDadosComuns(rpt As Telerik.Reporting.Report)

        If DadosComuns.Escola.AjustarLogotiposComMuitaInformacao Then
            ' Hands the report and SetDadosComuns to PictureBoxHelper as a callback; which
            ' overload is bound depends on the delegate type that helper expects.
            MilaLia.Reporting.PictureBoxHelper.AjustaLogotiposComMuitaInformacao(rpt, AddressOf SetDadosComuns)
        Else
            ' On this path configurePictureBox is False, so ConfigurePictureBox is never called.
            SetDadosComuns(rpt.Items, False)
        End If
    End Sub

    ''' <summary>
    ''' Together with the overload below, this recurses through containers until every leaf item in
    ''' the tree has been visited.
    ''' </summary>
    Private Shared Sub SetDadosComuns(items As IEnumerable(Of ReportItemBase), configurePictureBox As Boolean)

        For Each item As ReportItemBase In items
            SetDadosComuns(item, configurePictureBox)
        Next
    End Sub

    Private Shared Sub SetDadosComuns(item As ReportItemBase, configurePictureBox As Boolean)

        ' Only leaf items are matched by name; an item that has children is never filled itself,
        ' only descended into.
        If item.Items.Count = 0 Then

            Dim usarMTE As Boolean = False
            ' usarMTE is True only when both ministry logos are set. It then shows
            ' pbLogoMinTrabalho and pbLogoMinEducacao and hides the "So" variants; otherwise it
            ' does the reverse.
            If DadosComuns.Escola.LogotipoMinisterioEducacao IsNot Nothing AndAlso DadosComuns.Escola.LogotipoMinisterioTrabalho IsNot Nothing Then usarMTE = True

            ' Names not listed are left untouched. ToTxt and ToPic use CType, so an item with a
            ' listed name but a different control type throws InvalidCastException.
            Select Case item.Name
                Case "txtNomeEscola" : ToTxt(item).Value = DadosComuns.Escola.Nome
                Case "txtNomeCurso" : ToTxt(item).Value = DadosComuns.Escola.Curso
                Case "txtAnoInicioFim" : ToTxt(item).Value = DadosComuns.Escola.AnoInicioFim
                Case "pbLogoEsquerda"
                    Dim pbLogoEscola As PictureBox = ToPic(item)

                    pbLogoEscola.Sizing = ImageSizeMode.ScaleProportional
                    pbLogoEscola.Value = DadosComuns.Escola.ImagemEsquerda
                Case "pbLogoDireita"
                    Dim pbLogoEscola As PictureBox = ToPic(item)

                    pbLogoEscola.Sizing = ImageSizeMode.ScaleProportional
                    pbLogoEscola.Value = DadosComuns.Escola.ImagemDireita
                Case "txtEmpresa" : ToTxt(item).Value = DadosComuns.Escola.Empresa
                Case "txtEscolaLicenciada" : ToTxt(item).Value = DadosComuns.Escola.EscolaLicenciada
                Case "pbLogoRodape"
                    Dim pbLogoRodape As PictureBox = ToPic(item)

                    pbLogoRodape.Sizing = ImageSizeMode.ScaleProportional
                    pbLogoRodape.Value = DadosComuns.Escola.ImagemRodape

                Case "pbLogoMinTrabalho"
                    Dim pbLogoMTE As PictureBox = ToPic(item)

                    pbLogoMTE.Visible = usarMTE
                    pbLogoMTE.Sizing = ImageSizeMode.ScaleProportional
                    pbLogoMTE.Value = DadosComuns.Escola.MinisterioTrabalho
                Case "pbLogoSoMinTrabalho"
                    Dim pbLogoSoMTE As PictureBox = ToPic(item)

                    pbLogoSoMTE.Visible = Not usarMTE
                    pbLogoSoMTE.Sizing = ImageSizeMode.ScaleProportional
                    pbLogoSoMTE.Value = DadosComuns.Escola.SoMinisterioTrabalho

                Case "pbLogoMinEducacao"
                    Dim pbLogoMEC As PictureBox = ToPic(item)

                    pbLogoMEC.Visible = usarMTE
                    pbLogoMEC.Sizing = ImageSizeMode.ScaleProportional
                    pbLogoMEC.Value = DadosComuns.Escola.MinisterioEducacao
                Case "pbLogoSoMinEducacao"
                    Dim pbLogoSoMEC As PictureBox = ToPic(item)

                    pbLogoSoMEC.Visible = Not usarMTE
                    pbLogoSoMEC.Sizing = ImageSizeMode.ScaleProportional
                    pbLogoSoMEC.Value = DadosComuns.Escola.SoMinisterioEducacao
            End Select

            ' When enabled, this runs for every leaf item, not only picture boxes.
            If configurePictureBox Then
                Dim landscape As Boolean = item.Report.PageSettings.Landscape
                ' A report width in millimetres is divided by 10 (210 mm gives 21); any other unit
                ' passes its raw value unchanged.
                Dim width As Single = If(item.Report.Width.Type = UnitType.Mm, item.Report.Width.Value / 10.0F, item.Report.Width.Value)
                MilaLia.Reporting.PictureBoxHelper.ConfigurePictureBox(item, landscape, width)
            End If
        Else
            SetDadosComuns(item.Items, configurePictureBox)
        End If
    End Sub

    ''' <summary>
    ''' Copies each readable, writable, non-null property of de onto every element of para whose
    ''' first element has a property with the same name. The PropertyInfo comes from de's type, so
    ''' each target must be an instance of a type that declares it.
    ''' </summary>
    Public Shared Sub FillPropertiesValues(Of T, TT)(de As T, para As IEnumerable(Of TT), Optional dataToSkip As IEnumerable(Of Tuple(Of Type, Object)) = Nothing)

        ' Empty para returns at once; First below would otherwise fail.
        If para.Count = 0 Then Exit Sub

        ' needs to get the first item of the collection in order to enumerate properties
        ' (the other ones may be null)
        Dim propertiesDe = de.GetType().GetProperties().ToDictionary(Function(k) k.Name, Function(v) v)
        ' Only the first element's runtime type decides which names are shared; later elements are
        ' assumed to expose the same properties.
        Dim propertiesPara = para.First.GetType().GetProperties().[Select](Function(n) n.Name)

        For Each fillBy In para

            ' filtra apenas as que possuem o mesmo nome para as 2 coleções
            For Each prop In propertiesDe.Where(Function(x) propertiesPara.Contains(x.Key))

                If Not prop.Value.CanRead Then Continue For
                If Not prop.Value.CanWrite Then Continue For

                Dim value As Object = prop.Value.GetValue(de, Nothing)
                ' Null source values are not copied, so targets keep whatever they already hold.
                If value Is Nothing Then Continue For

                ' para não dar o valor de alguma propriedade já preenchida com as anteriores.
                ' ex 100% no label
                If dataToSkip IsNot Nothing Then


                    Dim tipo = value.GetType()
                    ' The match uses the value's exact runtime type and only the first tuple of
                    ' that type. For example, with (GetType(Integer), 0), every Integer property
                    ' equal to 0 on de is skipped, and a second Integer tuple is ignored.
                    Dim tuple = dataToSkip.FirstOrDefault(Function(x) x.Item1 Is tipo)

                    If tuple IsNot Nothing AndAlso Object.[Equals](value, tuple.Item2) Then

                        Continue For
                    End If
                End If

                prop.Value.SetValue(fillBy, value, Nothing)
            Next
        Next
    End Sub

    Public Shared Function ToHtml(txt As String) As String
        ' Null or whitespace input yields an empty string without running the replacements.
        If txt.NullOrWhiteSpace Then Return ""

        Dim replacements As New List(Of Tuple(Of String, String))
        ' "&" goes first, or the "&" of the entities added after it would be escaped again.
        replacements.Add(Tuple.Create("&", "&amp;"))
        replacements.Add(Tuple.Create("<", "&lt;"))
        replacements.Add(Tuple.Create(">", "&gt;"))
        ' Only CRLF pairs become line breaks; a lone LF stays as is. This runs after "<" is
        ' escaped, so the tag's brackets survive. For example, "a<b" CRLF "{x}" becomes "a&lt;b<br
        ' />{{x}}".
        replacements.Add(Tuple.Create(vbCrLf, "<br />"))
        ' Braces are doubled so the report shows them instead of reading embedded expressions.
        replacements.Add(Tuple.Create("{", "{{"))
        replacements.Add(Tuple.Create("}", "}}"))

        For Each item In replacements
            txt = Replace(txt, item.Item1, item.Item2)
        Next

        Return txt
    End Function

    Private Shared Function ToTxt(item As ReportItemBase) As TextBox
        Return CType(item, TextBox)
    End Function
    Private Shared Function ToPic(item As ReportItemBase) As PictureBox
        Return CType(item, PictureBox)
    End Function

    ''' <summary>
    ''' Parses with the current culture; null or unparsable text returns 0, indistinguishable from a
    ''' real "0".
    ''' </summary>
    Public Shared Function TryDbl(source As String) As Double
        Dim temp As Double
        If Double.TryParse(source, temp) Then
            Return temp
        End If

        Return 0
    End Function

    ''' <summary>
    ''' Zero and negatives share one branch, so -3 returns "0.0" (or "--" when emptyIfZero is set);
    ''' negatives are never printed.
    ''' </summary>
    Public Shared Function DoubleToString(source As Double, Optional emptyIfZero As Boolean = False) As String
        If source > 0 Then
            Return source.ToString()
        Else

            Return If(emptyIfZero, "--", "0.0")

        End If
    End Function

    ''' <summary>
    ''' Same as DoubleToString, but emptyIfZero gives an empty string instead of "--".
    ''' </summary>
    Public Shared Function DoubleToStringPreencheVazio(source As Double, Optional emptyIfZero As Boolean = False) As String
        If source > 0 Then
            Return source.ToString()
        Else

            Return If(emptyIfZero, "", "0.0")

        End If
    End Function

    ''' <summary>
    ''' Positive values get two decimals in the current culture (3.456 gives "3.46"), while the
    ''' fallback stays "0.0", not "0.00".
    ''' </summary>
    Public Shared Function DoubleToStringPreencheVazio2CasasDecimais(source As Double, Optional emptyIfZero As Boolean = False) As String
        If source > 0 Then
            Return source.ToString("f2")
        Else
            Return If(emptyIfZero, "", "0.0")
        End If
    End Function

    ''' <summary>
    ''' Sizes whiteSection to fill the rest of a 29.5 cm page. For example, 1 cm top and bottom
    ''' margins leave 27.5 cm; shown sections totalling 20 cm leave a 7.5 cm white section.
    ''' </summary>
    Friend Shared Sub SetWhiteSpaceA4(ByVal report As Telerik.Reporting.Report, ByVal toShow As IEnumerable(Of Telerik.Reporting.ReportSectionBase), ByVal toHide As IEnumerable(Of Telerik.Reporting.ReportSectionBase), ByVal whiteSection As Telerik.Reporting.ReportSectionBase)

        Dim whiteSpaceA4Height As Telerik.Reporting.Drawing.Unit = New Telerik.Reporting.Drawing.Unit(29.5, Telerik.Reporting.Drawing.UnitType.Cm)

        'Get the total height (page A4 of White Space
        whiteSpaceA4Height = whiteSpaceA4Height.Subtract(report.PageSettings.Margins.Bottom.Add(report.PageSettings.Margins.Top))

        Dim toShowHeight As New Telerik.Reporting.Drawing.Unit(0, Telerik.Reporting.Drawing.UnitType.Cm)

        'Get the total height of all Sections that shows
        For Each secao As Telerik.Reporting.ReportSectionBase In toShow
            ' Each shown section is forced visible and its height is counted.
            secao.Visible = True
            toShowHeight += secao.Height
        Next

        'hide all selected sections
        For Each secao As Telerik.Reporting.ReportSectionBase In toHide
            ' Hiding runs after showing, so a section in both lists ends hidden while its height
            ' stays counted.
            secao.Visible = False
        Next

        whiteSection.Visible = True
        whiteSection.Height = whiteSpaceA4Height - (toShowHeight)

    End Sub

    ''' <summary>
    ''' Hides a column group by name and gives its width to another body column, keeping the table's
    ''' total width.
    ''' </summary>
    Friend Shared Sub HideColumnGroup(ByVal table As Telerik.Reporting.Table, ByVal groupName As String, ByVal columnIndexToGrow As Integer)

        If table.ColumnGroups Is Nothing Then
            Return
        End If

        'Get the group by Name 
        Dim relatedDataGroup As Telerik.Reporting.TableGroup = table.ColumnGroups.FirstOrDefault(Function(x) x.Name = groupName)

        If relatedDataGroup Is Nothing Then

            'try get inside childrens
            If relatedDataGroup Is Nothing Then
                ' Searches only direct children of the top-level groups; deeper groups are not
                ' found and the method returns unchanged.
                Dim allgroups = table.ColumnGroups.SelectMany(Function(y) y.ChildGroups)
                relatedDataGroup = allgroups.FirstOrDefault(Function(x) x.Name = groupName)
                If relatedDataGroup Is Nothing Then
                    Return
                End If
            End If
        End If

        ' An out-of-range target column returns before any group is hidden or resized.
        If table.Body.Columns.Count <= columnIndexToGrow Then
            Return
        End If

        ' A group without its own header item takes its width from the first child's header, which
        ' assumes at least one child exists.
        If relatedDataGroup.ReportItem Is Nothing Then

            If relatedDataGroup.ChildGroups(0).ReportItem Is Nothing Then
                Return
            End If

            ' Widening the target by the hidden group's width fills the gap the hidden column
            ' leaves.
            table.Body.Columns(columnIndexToGrow).Width += relatedDataGroup.ChildGroups(0).ReportItem.Width
        Else
            table.Body.Columns(columnIndexToGrow).Width += relatedDataGroup.ReportItem.Width
        End If

        'Hide via filter
        relatedDataGroup.Filters.Add(New Telerik.Reporting.Filter("= False", Telerik.Reporting.FilterOperator.Equal, "True"))

    End Sub

    ''' <summary>
    ''' Hides several groups and adds all their widths to the target column in one step at the end.
    ''' </summary>
    Friend Shared Sub HideColumnGroup(ByVal table As Telerik.Reporting.Table, ByVal GroupsName As List(Of String), ByVal columnIndexToGrow As Integer)

        If table.ColumnGroups Is Nothing Then
            Return
        End If

        If table.Body.Columns.Count <= columnIndexToGrow Then
            Return
        End If

        Dim relatedDataGroup As Telerik.Reporting.TableGroup
        Dim columnWidthToResize As Telerik.Reporting.Drawing.Unit


        For Each GroupName In GroupsName
            'Get the group by Name 
            relatedDataGroup = table.ColumnGroups.FirstOrDefault(Function(x) x.Name = GroupName)

            If relatedDataGroup Is Nothing Then

                'try get inside childrens
                Dim allgroups = table.ColumnGroups.SelectMany(Function(y) y.ChildGroups)
                relatedDataGroup = allgroups.FirstOrDefault(Function(x) x.Name = GroupName)
                ' Names not found are skipped; the remaining groups are still processed.
                If relatedDataGroup Is Nothing Then Continue For
            End If

            If relatedDataGroup.ReportItem Is Nothing Then

                If relatedDataGroup.ChildGroups(0).ReportItem Is Nothing Then
                    ' This exits the whole method, so groups already filtered earlier in the loop
                    ' stay hidden and their widths are never added to the target.
                    Return
                End If

                columnWidthToResize += relatedDataGroup.ChildGroups(0).ReportItem.Width
            Else

                columnWidthToResize += relatedDataGroup.ReportItem.Width
            End If

            'Hide via filter
            relatedDataGroup.Filters.Add(New Telerik.Reporting.Filter("= False", Telerik.Reporting.FilterOperator.Equal, "True"))

        Next

        ' The accumulated width is applied once, after all named groups have been handled.
        table.Body.Columns(columnIndexToGrow).Width += columnWidthToResize

    End Sub

    ''' <summary>
    ''' The tuple holds the column to resize, its new width, and the column that absorbs the change.
    ''' </summary>
    Friend Shared Sub ResizeColumnGroup(ByVal table As Telerik.Reporting.Table, ByVal groupIndexAndValue As Tuple(Of Integer, Unit, Integer))

        ResizeColumnGroup(table, New List(Of Tuple(Of Integer, Unit, Integer))({groupIndexAndValue}))

    End Sub
    ''' <summary>
    ''' Only Item1 is checked against the column count; Item3 must also be a valid index.
    ''' </summary>
    Friend Shared Sub ResizeColumnGroup(ByVal table As Telerik.Reporting.Table, ByVal groupsIndexAndValues As List(Of Tuple(Of Integer, Unit, Integer)))

        If table.ColumnGroups Is Nothing Then Exit Sub

        Dim lstGroups As New List(Of TableGroup)
        lstGroups.AddRange(table.ColumnGroups.Select(Function(x) x))
        lstGroups.AddRange(table.ColumnGroups.SelectMany(Function(y) y.ChildGroups))

        Dim columnCount As Integer = table.Body.Columns.Count
        For Each groupIndexAndValue In groupsIndexAndValues

            If columnCount <= groupIndexAndValue.Item1 Then Continue For

            Dim colunaAumentar As TableBodyColumn = table.Body.Columns(groupIndexAndValue.Item1)
            Dim colunaDiminuir As TableBodyColumn = table.Body.Columns(groupIndexAndValue.Item3)

            ' The absorbing column shrinks by the resized column's old width before the new width
            ' is set. For example, col 1 at 3 cm, col 4 at 5 cm and (1, 4 cm, 4) give col 4 at 2
            ' cm and col 1 at 4 cm.
            colunaDiminuir.Width -= colunaAumentar.Width

            colunaAumentar.Width = groupIndexAndValue.Item2

        Next

    End Sub

    ''' <summary>
    ''' Convenience overload that wraps one index and width in a list.
    ''' </summary>
    Friend Shared Sub ResizeColumnGroup(ByVal table As Telerik.Reporting.Table, ByVal groupIndexAndValue As Tuple(Of Integer, Unit))

        ResizeColumnGroup(table, New List(Of Tuple(Of Integer, Unit))({groupIndexAndValue}))

    End Sub
    ''' <summary>
    ''' Sets each listed column's width directly, with no compensation elsewhere, so the table's
    ''' total width can change.
    ''' </summary>
    Friend Shared Sub ResizeColumnGroup(ByVal table As Telerik.Reporting.Table, ByVal groupsIndexAndValues As List(Of Tuple(Of Integer, Unit)))

        If table.ColumnGroups Is Nothing Then Exit Sub

        Dim lstGroups As New List(Of TableGroup)
        lstGroups.AddRange(table.ColumnGroups.Select(Function(x) x))
        lstGroups.AddRange(table.ColumnGroups.SelectMany(Function(y) y.ChildGroups))

        Dim columnCount As Integer = table.Body.Columns.Count
        For Each groupIndexAndValue In groupsIndexAndValues

            ' Indexes beyond the body's columns are skipped silently.
            If columnCount <= groupIndexAndValue.Item1 Then Continue For

            table.Body.Columns(groupIndexAndValue.Item1).Width = groupIndexAndValue.Item2

        Next

    End Sub
End Class

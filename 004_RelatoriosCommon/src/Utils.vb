' Shared helpers for building Telerik reports: text and number formatting, copying property values
' by name through reflection, and adjusting report layouts. SetDadosComuns walks a report's item
' tree and fills items with known names from the school data in Common.DadosComuns. The column,
' row-group and section helpers change a report in place: they hide groups with an always-failing
' filter, move the freed width to another column or panel, and size sections or spacer sections
' from the heights of their items. The helpers keep no state of their own, so they can be called
' in any order on a report before it is rendered.
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Collections
Imports MilaLia.Reporting
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Friend Class Utils

    Public Shared Function CInteger(valor As String) As Integer
        Return CInteger(valor, 0)
    End Function

    ''' <summary>
    ''' Whitespace-only or null input returns the fallback without parsing; otherwise the trimmed
    ''' text must be a whole integer in Int32 range, so "12a" or "99999999999" also yields ifCant.
    ''' </summary>
    Public Shared Function CInteger(valor As String, ifCant As Integer) As Integer
        If String.IsNullOrWhiteSpace(valor) Then Return ifCant
        Dim resultado As Integer
        If Not Integer.TryParse(Trim(valor), resultado) Then
            Return ifCant
        End If

        Return resultado
    End Function


    Public Shared Sub SetSubReport(ByRef subreport As SubReport, rpt As Telerik.Reporting.IReportDocument)
        Dim src = New InstanceReportSource
        src.ReportDocument = rpt
        subreport.ReportSource = src

    End Sub


    ''' <summary>
    ''' Only the exact string "0" is replaced; "00", " 0" or "0.0" come back unchanged.
    ''' </summary>
    Public Shared Function ReplaceIfZero(source As String, Optional toReplaceIfZero As String = "--") As String
        If source = "0" Then Return toReplaceIfZero
        Return source
    End Function

    Public Shared Function ReplaceIfZero(source As Integer, Optional toReplaceIfZero As String = "--") As String
        If source = 0 Then Return toReplaceIfZero
        Return source.ToString
    End Function

    ''' <summary>
    ''' Copies each readable and writable property value of de onto every element of para that has a
    ''' writable property of the same name. A null value is never written. A value is also skipped
    ''' when a dataToSkip entry has the same runtime type and an equal value: for example,
    ''' Tuple.Create(GetType(Integer), CObj(0)) leaves zero integers unwritten. The type match uses
    ''' Is on the exact runtime type, so an entry for a base type does not match a derived value.
    ''' </summary>
    Public Shared Sub FillPropertiesValues(Of T, TT)(de As T, para As IEnumerable(Of TT), ParamArray dataToSkip As Tuple(Of Type, Object)())
        ' Returning on an empty sequence also keeps para.First below from throwing.
        If para.Count = 0 Then Exit Sub

        ' ToDictionary throws if the runtime type exposes two public properties with one name,
        ' such as overloaded indexers.
        Dim fPropsDe = de.GetType.GetProperties.ToDictionary(Function(x) x.Name, Function(x) x)

        ' Candidate names come from the first element's type only; the per-item GetProperty lookup
        ' below still checks each element's own type.
        Dim propsPara = para.First.GetType.GetProperties.Select(Function(x) x.Name)

        For Each item In para

            For Each itemInfo In fPropsDe.Where(Function(x) propsPara.Contains(x.Key))

                If Not itemInfo.Value.CanRead Then Continue For
                If Not itemInfo.Value.CanWrite Then Continue For

                Dim value = itemInfo.Value.GetValue(de, Nothing)

                If value Is Nothing Then Continue For

                If dataToSkip IsNot Nothing Then
                    Dim type = value.GetType
                    Dim ignore = dataToSkip.FirstOrDefault(Function(x) x.Item1 Is type)
                    If ignore IsNot Nothing AndAlso Equals(value, ignore.Item2) Then Continue For
                End If

                ' The value is written through the item's own property of the same name.
                Dim targetInfo = item.GetType.GetProperty(itemInfo.Key)
                If targetInfo IsNot Nothing AndAlso targetInfo.CanWrite Then targetInfo.SetValue(item, value, Nothing)
            Next
        Next
    End Sub

    ''' <summary>
    ''' Copies every readable property of de onto the writable property of the same name on para.
    ''' Unlike FillPropertiesValues, null values are copied too. A value whose type does not fit the
    ''' target property makes SetValue throw.
    ''' </summary>
    Public Shared Sub CopyValues(Of T, TT)(de As T, para As TT)
        Dim fPropsRef = de.GetType.GetProperties.ToDictionary(Function(x) x.Name, Function(x) x)
        Dim fPropsPara = para.GetType.GetProperties.ToDictionary(Function(x) x.Name, Function(x) x)

        For Each item In fPropsRef
            If Not fPropsPara.ContainsKey(item.Key) Then
                Continue For
            End If

            If Not item.Value.CanRead Then Continue For

            Dim info = fPropsPara.Try(item.Key, Nothing)

            If info Is Nothing Then Continue For

            If Not info.CanWrite Then
                Continue For
            End If

            ' The value is read through the source's PropertyInfo and written through the
            ' target's own PropertyInfo of the same name.
            info.SetValue(para, item.Value.GetValue(de, Nothing), Nothing)

        Next
    End Sub

    ''' <summary>
    ''' Escapes text for HTML-capable text boxes and doubles braces so the result can go through a
    ''' composite format string without its braces being read as placeholders. For example, "a&lt;b
    ''' &amp; {x}" becomes "a&amp;lt;b &amp;amp; {{x}}".
    ''' </summary>
    Public Shared Function ToHtml(txt As String) As String
        If txt.NullOrWhiteSpace Then Return ""

        Dim replacements As New List(Of Tuple(Of String, String))
        ' Ampersand must be escaped first; otherwise the "&" in "&lt;", "&gt;" added later would
        ' be turned into "&amp;lt;".
        replacements.Add(Tuple.Create("&", "&amp;"))
        replacements.Add(Tuple.Create("<", "&lt;"))
        replacements.Add(Tuple.Create(">", "&gt;"))
        ' Only the CR+LF pair becomes a line break; a lone LF or CR passes through unchanged.
        replacements.Add(Tuple.Create(vbCrLf, "<br />"))
        replacements.Add(Tuple.Create("{", "{{"))
        replacements.Add(Tuple.Create("}", "}}"))

        For Each item In replacements
            txt = Replace(txt, item.Item1, item.Item2)
        Next

        Return txt
    End Function

    ''' <summary>
    ''' Keys are property names of the runtime type of obj, not of T.
    ''' </summary>
    Public Shared Function ExtractProps(Of T)(obj As T) As Dictionary(Of String, Reflection.PropertyInfo)
        Return obj.GetType.GetProperties.ToDictionary(Function(x) x.Name, Function(x) x)
    End Function

#Region "DadosComuns"

    ''' <summary>
    ''' Fills the school header and footer items of a report. When the school flag is set, the work
    ''' goes through PictureBoxHelper with this method group as a callback. Otherwise the item tree
    ''' is walked directly, without resizing picture boxes.
    ''' </summary>
    Public Shared Sub SetDadosComuns(rpt As Report)
        If Common.DadosComuns.Escola.AjustarLogotiposComMuitaInformacao Then
            PictureBoxHelper.AjustaLogotiposComMuitaInformacao(rpt, AddressOf SetDadosComuns)
        Else
            SetDadosComuns(rpt.Items, False)
        End If
    End Sub

    Private Shared Sub SetDadosComuns(items As IEnumerable(Of ReportItemBase), configurePictureBox As Boolean)
        For Each item In items
            SetDadosComuns(item, configurePictureBox)
        Next
    End Sub

    ''' <summary>
    ''' Only leaf items (those with no child items) are matched by name; containers are descended
    ''' recursively. The DirectCast helpers throw InvalidCastException if an item with one of these
    ''' names is not the expected TextBox or PictureBox.
    ''' </summary>
    Private Shared Sub SetDadosComuns(item As ReportItemBase, configurePictureBox As Boolean)
        If item.Items.Count = 0 Then
            Select Case item.Name
                Case "txtNomeEscola"
                    ToTxt(item).Value = Common.DadosComuns.Escola.Nome
                Case "pbLogoCentral"
                    Dim img = ToPic(item)
                    img.Sizing = ImageSizeMode.Stretch
                    img.Value = Common.DadosComuns.Escola.ImagemCentro
                Case "pbLogoEsquerda"
                    Dim img = ToPic(item)
                    img.Sizing = ImageSizeMode.Stretch
                    img.Value = Common.DadosComuns.Escola.ImagemEsquerda
                Case "pbLogoDireita"
                    Dim img = ToPic(item)
                    img.Sizing = ImageSizeMode.Stretch
                    img.Value = Common.DadosComuns.Escola.ImagemDireita
                Case "pbImagemRodape"
                    Dim img = ToPic(item)
                    img.Sizing = ImageSizeMode.Stretch
                    img.Value = Common.DadosComuns.Escola.ImagemFundoSocialEuropeu
                Case "txtTelfEscola"
                    Dim txt = ToTxt(item)
                    ' Contact lines are hidden rather than emptied when the school value is blank,
                    ' so a blank value never shows a bare "Telf:" label.
                    If String.IsNullOrWhiteSpace(Common.DadosComuns.Escola.Telefone) Then
                        txt.Visible = False
                    Else
                        txt.Value = "Telf: {0}".FormatWith(Common.DadosComuns.Escola.Telefone)
                    End If
                Case "txtMoradaEscola"
                    Dim txt = ToTxt(item)
                    If String.IsNullOrWhiteSpace(Common.DadosComuns.Escola.Morada) Then
                        txt.Visible = False
                    Else
                        txt.Value = Common.DadosComuns.Escola.Morada
                    End If

                Case "txtFaxEscola"
                    Dim txt = ToTxt(item)
                    If String.IsNullOrWhiteSpace(Common.DadosComuns.Escola.Fax) Then
                        txt.Visible = False
                    Else
                        txt.Value = "Fax: {0}".FormatWith(Common.DadosComuns.Escola.Fax)
                    End If
                Case "txtEmailEscola"
                    Dim txt = ToTxt(item)
                    If String.IsNullOrWhiteSpace(Common.DadosComuns.Escola.Email) Then
                        txt.Visible = False
                    Else
                        txt.Value = "Email: {0}".FormatWith(Common.DadosComuns.Escola.Email)
                    End If
                Case "txtImpresso"
                    ToTxt(item).Value = "Impresso em: {0} - {1}".FormatWith(Dates.To_ddmmyyyy_ZeroPadded(Now), Now.ToShortTimeString)
                Case "txtImpressoSoData"
                    ToTxt(item).Value = "Impresso em: {0}".FormatWith(Dates.To_ddmmyyyy_ZeroPadded(Now))
            End Select

            ' When enabled, this runs for every leaf item, not only for picture boxes;
            ' PictureBoxHelper receives the page orientation and a report width.
            If configurePictureBox Then
                Dim landscape = item.Report.PageSettings.Landscape
                ' A width in millimetres is divided by 10 and any other unit is passed as its raw
                ' value, so 210 mm and 21 cm both give 21.
                Dim imageSize = If(item.Report.Width.Type <> UnitType.Mm, item.Report.Width.Value, item.Report.Width.Value / 10)
                PictureBoxHelper.ConfigurePictureBox(item, landscape, imageSize)
            End If
        Else
            SetDadosComuns(item.Items, configurePictureBox)
        End If
    End Sub

    Private Shared Function ToTxt(item As ReportItemBase) As Telerik.Reporting.TextBox
        Return DirectCast(item, Telerik.Reporting.TextBox)
    End Function

    Private Shared Function ToPic(item As ReportItemBase) As Telerik.Reporting.PictureBox
        Return DirectCast(item, Telerik.Reporting.PictureBox)
    End Function
#End Region

#Region "Collumns"

    ''' <summary>
    ''' Wraps one table column group so callers can treat its header text box and the group's
    ''' visibility as one column. The header text, name and width read and write the text box, while
    ''' Visible toggles the group itself.
    ''' </summary>
    Friend Class Column
        Private ReadOnly TableGroup As Telerik.Reporting.TableGroup
        Private ReadOnly ReportItem As Telerik.Reporting.TextBox
        Public Property HeaderText As String
            Get
                Return ReportItem.Value
            End Get
            Set(value As String)
                ReportItem.Value = value
            End Set
        End Property
        Public Property Name As String
            Get
                Return ReportItem.Name
            End Get
            Set(value As String)
                ReportItem.Name = value
            End Set
        End Property

        Public Property Width As Unit
            Get
                Return ReportItem.Width
            End Get
            Set(value As Unit)
                ReportItem.Width = value
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return TableGroup.Visible
            End Get
            Set(value As Boolean)
                TableGroup.Visible = value
            End Set
        End Property

        Friend Sub New(column As Telerik.Reporting.TableGroup)
            TableGroup = column
            ' Throws InvalidCastException if the group's header item is not a TextBox.
            ReportItem = DirectCast(column.ReportItem, Telerik.Reporting.TextBox)
        End Sub
    End Class

    ''' <summary>
    ''' One wrapper per top-level column group; child groups are not included.
    ''' </summary>
    Public Shared Function GetColumns(table As Telerik.Reporting.Table) As List(Of Column)
        Return table.ColumnGroups.Select(Function(x) New Column(x)).ToList
    End Function

    Public Shared Sub TrySetColumnVisibility(table As Telerik.Reporting.Table, colNameStartsWith As String, visible As Boolean)
        ' Matches the first group whose header item name begins with the prefix (ordinal-sensitive
        ' to case); if no group matches, nothing changes.
        Dim col = table.ColumnGroups.FirstOrDefault(Function(x) x.ReportItem.Name.StartsWith(colNameStartsWith))
        If col Is Nothing Then Exit Sub

        col.Visible = visible
    End Sub

#End Region

#Region "Geral"

    Friend Shared Sub SetGroupHeaderSectionHeight(ByRef grp As GroupHeaderSection)
        grp.Height = SetHeight(grp.Items)
    End Sub

    Friend Shared Sub SetGroupFooterSectionHeight(ByRef grp As GroupFooterSection)
        grp.Height = SetHeight(grp.Items)
    End Sub

    Friend Shared Sub SetPanelWithPanelsHeight(ByRef grp As Telerik.Reporting.Panel)
        grp.Height = SetHeight(grp.Items)
    End Sub

    ''' <summary>
    ''' Sums the heights of the visible Panel, TextBox and SubReport items directly in the
    ''' collection; other item types and nested children are ignored. For example, a visible 1 cm
    ''' text box, a 2 cm panel and a hidden sub-report give 3 cm.
    ''' </summary>
    Private Shared Function SetHeight(items As ReportItemBase.ItemCollection) As Unit
        Dim calculatedHeight As New Unit()
        For Each item In items

            Dim panel = TryCast(item, Telerik.Reporting.Panel)
            If panel IsNot Nothing AndAlso panel.Visible Then calculatedHeight += panel.Height

            Dim txt = TryCast(item, Telerik.Reporting.TextBox)
            If txt IsNot Nothing AndAlso txt.Visible Then calculatedHeight += txt.Height

            Dim sub1 = TryCast(item, Telerik.Reporting.SubReport)
            If sub1 IsNot Nothing AndAlso sub1.Visible Then calculatedHeight += sub1.Height

        Next
        Return calculatedHeight
    End Function

    ''' <summary>
    ''' Shows and hides the given sections, then sizes whiteSection to fill what is left of a 29.5
    ''' cm page after the top and bottom margins. For example, margins of 1 cm each leave 27.5 cm,
    ''' and 20 cm of shown sections leave a 7.5 cm spacer.
    ''' </summary>
    Friend Shared Sub SetWhiteSpaceA4(report As Telerik.Reporting.Report, toShow As IEnumerable(Of Telerik.Reporting.ReportSectionBase), toHide As IEnumerable(Of Telerik.Reporting.ReportSectionBase), whiteSection As Telerik.Reporting.ReportSectionBase)
        Dim pageHeight = New Unit(29.5, UnitType.Cm)
        pageHeight = pageHeight.Subtract(report.PageSettings.Margins.Bottom.Add(report.PageSettings.Margins.Top))

        Dim sectionsHeight As New Unit(0, UnitType.Cm)
        For Each item In toShow
            item.Visible = True
            sectionsHeight += item.Height
        Next

        For Each item In toHide
            item.Visible = False
        Next

        whiteSection.Visible = True
        whiteSection.Height = pageHeight - sectionsHeight
    End Sub

    ''' <summary>
    ''' Like SetWhiteSpaceA4, but does not subtract the report margins, and counts the
    ''' toShowRepeating sections once per page when the content spans several pages.
    ''' </summary>
    Friend Shared Sub SetWhiteSpaceA4_MultiPage(toShowRepeating As IEnumerable(Of Telerik.Reporting.ReportSectionBase), toShow As IEnumerable(Of Telerik.Reporting.ReportSectionBase), toHide As IEnumerable(Of Telerik.Reporting.ReportSectionBase), whiteSection As Telerik.Reporting.ReportSectionBase)
        Dim pageHeight = New Unit(29.5, UnitType.Cm)
        Dim singlePageHeight As Unit

        Dim sectionsHeight As New Unit(0, UnitType.Cm)
        Dim repeatingSectionsHeight As New Unit(0, UnitType.Cm)

        For Each item In toShow
            item.Visible = True
            sectionsHeight += item.Height
        Next

        For Each item In toShowRepeating
            item.Visible = True
            repeatingSectionsHeight += item.Height
        Next

        For Each item In toHide
            item.Visible = False
        Next

        whiteSection.Visible = True

        singlePageHeight = sectionsHeight + repeatingSectionsHeight

        ' For example, 20 cm of sections plus 15 cm of repeating sections give 35 cm, which
        ' exceeds 29.5 cm, so the ratio of about 1.19 rounds up to 2 pages. The total becomes 20 +
        ' 15 × 2 = 50 cm, and the spacer is 59 − 50 − 5 = 4 cm.
        If singlePageHeight > pageHeight Then
            Dim pageCount = Math.Ceiling(CDbl(singlePageHeight / pageHeight))
            singlePageHeight = sectionsHeight + (repeatingSectionsHeight * pageCount)
            whiteSection.Height = (pageHeight * pageCount) - singlePageHeight - (New Unit(5, UnitType.Cm)) 'margem inf
        Else
            ' With one page, for example 10 cm + 5 cm, the spacer is 29.5 − 15 = 14.5 cm.
            whiteSection.Height = pageHeight - singlePageHeight
        End If
    End Sub

#End Region

#Region "RowGroup"

    ''' <summary>
    ''' Looks for the group among the top-level row groups and then among their direct children
    ''' only; a deeper or missing group leaves the table unchanged.
    ''' </summary>
    Friend Shared Sub HideRowGroup(table As Table, groupName As String)

        If table.RowGroups Is Nothing Then Exit Sub
        Dim columnGroup = table.RowGroups.FirstOrDefault(Function(x) x.Name = groupName)

        If columnGroup Is Nothing Then
            Dim child = table.RowGroups.SelectMany(Function(x) x.ChildGroups)
            columnGroup = child.FirstOrDefault(Function(x) x.Name = groupName)
            If columnGroup Is Nothing Then Exit Sub
        End If

        ' The filter expression evaluates to False and is compared with "True", so no data passes
        ' and every instance of the group is hidden.
        columnGroup.Filters.Add(New Filter("= False", FilterOperator.Equal, "True"))
        Exit Sub

    End Sub

#End Region

#Region "ColumnGroups"

    ''' <summary>
    ''' Hides a column group with the same always-failing filter and adds the group's width to the
    ''' body column at columnIndexToGrow, so the table keeps its overall width. If the header item
    ''' is missing, the width of the first child group's item is used instead.
    ''' </summary>
    Friend Shared Sub HideColumnGroup(table As Telerik.Reporting.Table, groupName As String, columnIndexToGrow As Integer, Optional ignoreColumnToGrow As Boolean = False)

        If table.ColumnGroups Is Nothing Then Exit Sub
        Dim columnGroup = table.ColumnGroups.FirstOrDefault(Function(x) x.Name = groupName)

        If columnGroup Is Nothing Then
            Dim child = table.ColumnGroups.SelectMany(Function(x) x.ChildGroups)
            columnGroup = child.FirstOrDefault(Function(x) x.Name = groupName)
            If columnGroup Is Nothing Then Exit Sub
        End If

        If Not ignoreColumnToGrow Then
            ' With an out-of-range index, the method returns before adding the filter, so the
            ' group stays visible unless ignoreColumnToGrow is True.
            If table.Body.Columns.Count <= columnIndexToGrow Then Exit Sub

            If columnGroup.ReportItem Is Nothing Then
                If columnGroup.ChildGroups(0).ReportItem Is Nothing Then Exit Sub
                table.Body.Columns(columnIndexToGrow).Width += columnGroup.ChildGroups(0).ReportItem.Width
            Else
                table.Body.Columns(columnIndexToGrow).Width += columnGroup.ReportItem.Width
            End If

        End If

        columnGroup.Filters.Add(New Filter("= False", FilterOperator.Equal, "True"))
        Exit Sub

    End Sub

    ''' <summary>
    ''' Hides the group and, instead of widening a column, narrows the given panel by the width of
    ''' the group's header item.
    ''' </summary>
    Friend Shared Sub HideColumnGroupAndResizePanel(table As Telerik.Reporting.Table, groupName As String, panelToResize As Telerik.Reporting.Panel)

        If table.ColumnGroups Is Nothing Then Exit Sub
        Dim columnGroup = table.ColumnGroups.FirstOrDefault(Function(x) x.Name = groupName)

        If columnGroup Is Nothing Then
            Dim child = table.ColumnGroups.SelectMany(Function(x) x.ChildGroups)
            columnGroup = child.FirstOrDefault(Function(x) x.Name = groupName)
            If columnGroup Is Nothing Then Exit Sub
        End If


        columnGroup.Filters.Add(New Filter("= False", FilterOperator.Equal, "True"))

        If panelToResize IsNot Nothing Then
            panelToResize.Width -= columnGroup.ReportItem.Width
        End If

        Exit Sub

    End Sub

    ''' <summary>
    ''' Sums the widths of all matching groups, hides each one and widens the target column once by
    ''' the total. Names that match no group are skipped; an out-of-range index returns before
    ''' anything is hidden.
    ''' </summary>
    Friend Shared Sub HideColumnGroup(table As Telerik.Reporting.Table, GroupsName As List(Of String), columnIndexToGrow As Integer)
        If table.ColumnGroups Is Nothing Then Exit Sub

        If table.Body.Columns.Count <= columnIndexToGrow Then Exit Sub

        Dim columnWidthToResize As New Unit()

        For Each item In GroupsName
            Dim groupName = item

            Dim columnGroup = table.ColumnGroups.FirstOrDefault(Function(x) x.Name = groupName)

            If columnGroup Is Nothing Then
                Dim child = table.ColumnGroups.SelectMany(Function(x) x.ChildGroups)
                columnGroup = child.FirstOrDefault(Function(x) x.Name = groupName)
                If columnGroup Is Nothing Then Continue For
            End If

            If columnGroup.ReportItem Is Nothing Then
                If columnGroup.ChildGroups(0).ReportItem Is Nothing Then Continue For
                columnWidthToResize += columnGroup.ChildGroups(0).ReportItem.Width
            Else
                columnWidthToResize += columnGroup.ReportItem.Width
            End If

            columnGroup.Filters.Add(New Filter("= False", FilterOperator.Equal, "True"))

        Next

        table.Body.Columns(columnIndexToGrow).Width += columnWidthToResize
        Exit Sub


    End Sub

#End Region

    ''' <summary>
    ''' Builds a font size string such as "9pt": one point smaller when the text is longer than
    ''' maxTextSize, otherwise the current size. For example, 25 characters with a limit of 20, a
    ''' size of 10 and the suffix "pt" give "9pt". Null or empty text, or a length exactly at the
    ''' limit, keeps the size.
    ''' </summary>
    Public Shared Function GetFontSizeIfTextTooBig(text As String,
                                            maxTextSize As Integer,
                                            currentFontSize As Decimal,
                                            formatFont As String) As String

        If Not String.IsNullOrEmpty(text) AndAlso text.Length > maxTextSize Then
            ' Any "." decimal separator is turned into ",", so 9.5 becomes "9,5" whatever the
            ' current culture.
            Return (CDbl(currentFontSize) - 1).ToString.Replace(".", ",") + formatFont
        End If
        Return currentFontSize.ToString.Replace(".", ",") + formatFont
    End Function


End Class

' Shared helpers for Telerik reports: they attach subreports, copy property values between objects
' by reflection, HTML-escape text, fill the school header and footer items from
' DadosComuns.Escola, expose table columns, size sections from their children, pad A4 pages with a
' blank section, and format numbers. SetDadosComuns walks the report item tree recursively and
' fills only leaf items, matching them by name. When the school setting asks for logo adjustment,
' the report goes to PictureBoxHelper with a SetDadosComuns overload passed as a callback.
' Otherwise the tree is filled directly and picture-box configuration is skipped.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core.Extensions.Collections
Imports MilaLia.Core.Extensions
Imports MilaLia.Reporting

Friend Class Utils

    ''' <summary>
    ''' Wraps the document in an InstanceReportSource, so the subreport renders that already-built
    ''' report instance.
    ''' </summary>
    Public Shared Sub SetSubReport(ByRef subreport As SubReport, rpt As IReportDocument)
        Dim instanceReport As InstanceReportSource = New InstanceReportSource()
        instanceReport.ReportDocument = rpt
        subreport.ReportSource = instanceReport
    End Sub

    ''' <summary>
    ''' Copies each readable, writable, non-Nothing property of de onto every element of para,
    ''' limited to names that also exist on para's first element. dataToSkip can hold
    ''' (GetType(Integer), 0), for example; then integer properties equal to 0 leave the targets'
    ''' current values untouched.
    ''' </summary>
    Public Shared Sub FillPropertiesValues(Of T, TT)(de As T, para As IEnumerable(Of TT), Optional dataToSkip As IEnumerable(Of Tuple(Of Type, Object)) = Nothing)
        ' An empty para returns here, before any reflection runs.
        If para.Count = 0 Then Exit Sub

        ' ToDictionary throws if two public properties share a name.
        Dim deProps = de.GetType().GetProperties().ToDictionary(Function(p) p.Name, Function(p) p)

        ' Names come from the first element only, so the elements are expected to share one shape.
        Dim paraProps = para.First().GetType().GetProperties().Select(Function(p) p.Name)

        For Each target In para
            For Each prop In deProps.Where(Function(x) paraProps.Contains(x.Key))
                If (Not prop.Value.CanRead) Then Continue For
                If (Not prop.Value.CanWrite) Then Continue For

                Dim propValue As Object = prop.Value.GetValue(de)
                If (propValue Is Nothing) Then Continue For

                If (Not (dataToSkip Is Nothing)) Then
                    ' Only the first tuple whose type is exactly the value's runtime type is used;
                    ' further tuples for the same type are never checked.
                    Dim dataSkip = dataToSkip.FirstOrDefault(Function(x) x.Item1 Is propValue.GetType())
                    If (Not dataSkip Is Nothing AndAlso Object.Equals(propValue, dataSkip.Item2)) Then Continue For
                End If

                prop.Value.SetValue(target, propValue)
            Next
        Next

    End Sub
    ''' <summary>
    ''' Copies every readable property of de into the same-named writable property of para. Nothing
    ''' values are copied too, unlike in FillPropertiesValues.
    ''' </summary>
    Public Shared Sub CopyValues(Of T, TT)(de As T, para As TT)
        Dim dicDE = de.GetType().GetProperties().ToDictionary(Function(p) p.Name, Function(p) p)
        Dim dicPara = para.GetType().GetProperties().ToDictionary(Function(p) p.Name, Function(p) p)

        For Each itemDE In dicDE
            If Not dicPara.ContainsKey(itemDE.Key) Then Continue For
            If Not itemDE.Value.CanRead Then Continue For

            Dim dicParaItem = dicPara.Try(itemDE.Key, Nothing)
            ' Guards against the Try lookup returning Nothing even after ContainsKey passed.
            If dicParaItem Is Nothing Then Continue For
            If Not dicParaItem.CanWrite Then Continue For

            dicParaItem.SetValue(para, itemDE.Value.GetValue(de))
        Next
    End Sub

    ''' <summary>
    ''' Blank input returns an empty string. Other input has HTML special characters escaped and
    ''' each CRLF turned into a line break tag, so "a&lt;b" plus CRLF plus "c" becomes
    ''' "a&amp;lt;b&lt;br /&gt;c".
    ''' </summary>
    Public Shared Function ToHtml(txt As String) As String
        If txt.NullOrWhiteSpace() Then Return ""

        Dim replaceList As New List(Of Tuple(Of String, String))
        ' The ampersand must be replaced first; if it came later, the "&lt;" just produced would
        ' turn into "&amp;lt;".
        replaceList.Add(Tuple.Create("&", "&amp;"))
        replaceList.Add(Tuple.Create("<", "&lt;"))
        replaceList.Add(Tuple.Create(">", "&gt;"))
        ' Only the CRLF pair is converted, so a lone LF stays as it is.
        replaceList.Add(Tuple.Create(vbCrLf, "<br />"))

        For Each item In replaceList
            txt = Replace(txt, item.Item1, item.Item2)
        Next

        Return txt
    End Function


    Public Shared Function ExtractProps(Of T)(obj As T) As Dictionary(Of String, System.Reflection.PropertyInfo)
        Return obj.GetType().GetProperties().ToDictionary(Function(p) p.Name, Function(p) p)
    End Function

    ''' <summary>
    ''' Entry point for filling school data into a report; this is the only overload visible outside
    ''' the class.
    ''' </summary>
    Public Shared Sub SetDadosComuns(rpt As Telerik.Reporting.Report)
        If DadosComuns.Escola.AjustarLogotiposComMuitaInformacao Then
            MilaLia.Reporting.PictureBoxHelper.AjustaLogotiposComMuitaInformacao(rpt, AddressOf SetDadosComuns)
        Else
            ' Passes False, so on this path no item gets picture-box configuration.
            SetDadosComuns(rpt.Items, False)
        End If

    End Sub
    Private Shared Sub SetDadosComuns(items As IEnumerable(Of ReportItemBase), configurePictureBox As Boolean)
        For Each item In items
            Utils.SetDadosComuns(item, configurePictureBox)
        Next
    End Sub

    ''' <summary>
    ''' An item with children counts as a container: its children are filled recursively and it
    ''' exits early, so the container's own name and the picture-box step never apply to it.
    ''' </summary>
    Private Shared Sub SetDadosComuns(item As ReportItemBase, configurePictureBox As Boolean)
        If (Not item.Items.Count = 0) Then
            Utils.SetDadosComuns(item.Items, configurePictureBox)
            Exit Sub
        End If

        ' Names are matched exactly; items with other names keep their design-time values.
        Select Case item.Name
            Case "txtNomeEscola" : ToTxt(item).Value = DadosComuns.Escola.Nome
            Case "pbLogoCentral"
                With ToPic(item)
                    .Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
                    .Value = DadosComuns.Escola.ImagemCentro
                End With
            Case "pbLogoEsquerda"
                With ToPic(item)
                    .Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
                    .Value = DadosComuns.Escola.ImagemEsquerda
                End With
            Case "pbLogoDireita"
                With ToPic(item)
                    .Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
                    .Value = DadosComuns.Escola.ImagemDireita
                End With
            Case "txtTelfEscola"
                With ToTxt(item)
                    ' A blank contact field hides the TextBox instead of printing a bare label
                    ' such as "Telf: ".
                    If String.IsNullOrWhiteSpace(DadosComuns.Escola.Telefone) Then
                        .Visible = False
                    Else
                        .Value = "Telf: {0}".FormatWith(DadosComuns.Escola.Telefone)
                    End If
                End With
            Case "txtMoradaEscola"
                With ToTxt(item)
                    If String.IsNullOrWhiteSpace(DadosComuns.Escola.Morada) Then
                        .Visible = False
                    Else
                        .Value = DadosComuns.Escola.Morada
                    End If
                End With
            Case "txtFaxEscola"
                With ToTxt(item)
                    If String.IsNullOrWhiteSpace(DadosComuns.Escola.Fax) Then
                        .Visible = False
                    Else
                        .Value = "Fax: {0}".FormatWith(DadosComuns.Escola.Fax)
                    End If
                End With
            Case "txtEmailEscola"
                With ToTxt(item)
                    If String.IsNullOrWhiteSpace(DadosComuns.Escola.Email) Then
                        .Visible = False
                    Else
                        .Value = "Email: {0}".FormatWith(DadosComuns.Escola.Email)
                    End If
                End With
            Case "txtImpresso"
                ' The print timestamp is set when the data is filled, in zero-padded
                ' day-month-year form followed by the short time.
                ToTxt(item).Value = "Impresso em: {0} - {1}".FormatWith(Now.To_ddmmyyyy_ZeroPadded, Now.ToShortTimeString)
            Case "txtImpressoSoData"
                ToTxt(item).Value = "Impresso em: {0}".FormatWith(Now.To_ddmmyyyy_ZeroPadded)
            Case Else

        End Select

        ' When enabled, this runs for every leaf item, not only for the logo pictures.
        If (configurePictureBox) Then
            Dim isLandscape = item.Report.PageSettings.Landscape
            Dim itemWidth = item.Report.Width
            ' A width in millimetres is divided by 10, so 210 mm gives 21; widths in any other
            ' unit pass their raw number unchanged.
            Dim reportWidth As Single = If(itemWidth.Type = UnitType.Mm, itemWidth.Value / 10, itemWidth.Value)

            MilaLia.Reporting.PictureBoxHelper.ConfigurePictureBox(item, isLandscape, reportWidth)
        End If

    End Sub

    ''' <summary>
    ''' DirectCast throws InvalidCastException if an item with a matched name is not a TextBox;
    ''' ToPic behaves the same for PictureBox.
    ''' </summary>
    Private Shared Function ToTxt(item As ReportItemBase) As TextBox
        Return DirectCast(item, TextBox)
    End Function

    Private Shared Function ToPic(item As ReportItemBase) As PictureBox
        Return DirectCast(item, PictureBox)
    End Function



    ''' <summary>
    ''' Builds one Column wrapper per column group, in the order of ColumnGroups.
    ''' </summary>
    Public Shared Function GetColumns(table As Table) As List(Of Column)
        Return (From x In table.ColumnGroups Select New Column(x)).ToList()
    End Function

    ''' <summary>
    ''' Only the first column group whose item name starts with the prefix is changed; if none
    ''' matches, nothing happens.
    ''' </summary>
    Public Shared Sub TrySetColumnVisibility(table As Table, colNameStartsWith As String, visible As Boolean)
        Dim col = table.ColumnGroups.FirstOrDefault(Function(x) x.ReportItem.Name.StartsWith(colNameStartsWith))

        If (Not col Is Nothing) Then col.Visible = visible
    End Sub

    Friend Shared Sub SetGroupHeaderSectionHeight(ByRef grp As GroupHeaderSection)
        grp.Height = SetHeight(grp.Items)
    End Sub
    Friend Shared Sub SetGroupFooterSectionHeight(ByRef grp As GroupFooterSection)
        grp.Height = SetHeight(grp.Items)
    End Sub
    Friend Shared Sub SetPanelWithPanelsHeight(ByRef grp As Panel)
        grp.Height = SetHeight(grp.Items)
    End Sub
    ''' <summary>
    ''' Adds up the heights of visible Panels, TextBoxes and SubReports as if they were stacked,
    ''' ignoring their positions; other item types and hidden items add nothing. A visible 2 cm
    ''' panel, a hidden 0.5 cm TextBox and a visible 3 cm subreport give 5 cm.
    ''' </summary>
    Private Shared Function SetHeight(items As Telerik.Reporting.ReportItemBase.ItemCollection) As Unit
        Dim height As New Unit()

        For Each item As ReportItemBase In items
            Dim panelItem = TryCast(item, Panel)
            If (Not panelItem Is Nothing AndAlso panelItem.Visible) Then
                height += panelItem.Height
            End If

            Dim textItem = TryCast(item, TextBox)
            If (Not textItem Is Nothing AndAlso textItem.Visible) Then
                height += textItem.Height
            End If

            Dim itemSub = TryCast(item, SubReport)
            If (Not itemSub Is Nothing AndAlso itemSub.Visible) Then
                height += itemSub.Height
            End If
        Next

        Return height

    End Function

    ''' <summary>
    ''' Fills one A4 page. The usable height is 29.5 cm minus the top and bottom margins, and the
    ''' white section takes whatever the shown sections leave. With 1 cm margins and 20 cm of shown
    ''' sections, the white section gets 7.5 cm.
    ''' </summary>
    Friend Shared Sub SetWhiteSpaceA4(report As Report, toShow As IEnumerable(Of ReportSectionBase), toHide As IEnumerable(Of ReportSectionBase), whiteSection As ReportSectionBase)
        Dim heightToUse = New Unit(29.5, UnitType.Cm)
        heightToUse = heightToUse.Subtract(report.PageSettings.Margins.Bottom.Add(report.PageSettings.Margins.Top))

        Dim height As Unit = New Unit(0, UnitType.Cm)

        For Each item In toShow
            item.Visible = True
            height += item.Height
        Next

        For Each item In toHide
            item.Visible = False
        Next

        whiteSection.Visible = True
        whiteSection.Height = heightToUse - height

    End Sub

    ''' <summary>
    ''' Unlike SetWhiteSpaceA4, margins are not subtracted. toShowRepeating heights are counted once
    ''' per page, and the white section is sized to fill the last page.
    ''' </summary>
    Friend Shared Sub SetWhiteSpaceA4_MultiPage(toShowRepeating As IEnumerable(Of ReportSectionBase), toShow As IEnumerable(Of ReportSectionBase), toHide As IEnumerable(Of ReportSectionBase), whiteSection As ReportSectionBase)
        Dim heightToUse = New Unit(29.5, UnitType.Cm)

        Dim height = New Unit(0, UnitType.Cm)
        For Each item In toShow
            item.Visible = True
            height += item.Height
        Next

        Dim heightOnFirstPage = New Unit(0, UnitType.Cm)
        For Each item In toShowRepeating
            item.Visible = True
            heightOnFirstPage += item.Height
        Next

        For Each item In toHide
            item.Visible = False
        Next
        whiteSection.Visible = True

        Dim totalHeight = height + heightOnFirstPage
        If totalHeight > heightToUse Then
            ' The page count comes from the total that counts the repeating sections once. With 40
            ' cm shown and 5 cm repeating, ceil(45 / 29.5) = 2, the total becomes 40 + 10 = 50,
            ' and the white section gets 59 - 50 - 5 = 4 cm.
            Dim page As Double = Math.Ceiling(CDbl(totalHeight / heightToUse))
            totalHeight = height + (heightOnFirstPage * page)
            whiteSection.Height = heightToUse * page - totalHeight - New Unit(5, UnitType.Cm)
        Else
            ' Everything fits on one page: with 20 cm shown and 3 cm repeating, the white section
            ' gets 6.5 cm.
            whiteSection.Height = heightToUse - totalHeight

        End If
    End Sub

    ''' <summary>
    ''' Parses with the current culture; text that does not parse, including Nothing, yields 0.
    ''' </summary>
    Public Shared Function TryDbl(source As String) As Double
        Dim result As Double

        If Double.TryParse(source, result) Then Return result

        Return 0.0
    End Function

    ''' <summary>
    ''' Any value at or below zero, negatives included, gets the placeholder: "--" when emptyIfZero
    ''' is set, otherwise "0.0". Positive values use the default ToString.
    ''' </summary>
    Public Shared Function DoubleToString(source As Double, Optional emptyIfZero As Boolean = False) As String
        If (source > 0) Then
            Return source.ToString()
        End If

        Return If(emptyIfZero, "--", "0.0")
    End Function
    ''' <summary>
    ''' Same as DoubleToString, but the placeholder for emptyIfZero is an empty string.
    ''' </summary>
    Public Shared Function DoubleToStringPreencheVazio(source As Double, Optional emptyIfZero As Boolean = False) As String
        If (source > 0) Then
            Return source.ToString()
        End If

        Return If(emptyIfZero, "", "0.0")

    End Function
    Public Shared Function DoubleToStringPreencheVazio2CasasDecimais(source As Double, Optional emptyIfZero As Boolean = False) As String
        If (source > 0) Then
            ' Positive values get two decimals, so 3.456 becomes "3.46" with the culture's
            ' separator; the "0.0" fallback keeps one decimal.
            Return source.ToString("f2")
        End If

        Return If(emptyIfZero, "", "0.0")

    End Function

    ''' <summary>
    ''' Header text, name and width act on the column's header TextBox, while Visible acts on the
    ''' table group itself, so hiding a column hides the whole group.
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

        Public Property Width As Telerik.Reporting.Drawing.Unit
            Get
                Return ReportItem.Width
            End Get
            Set(value As Telerik.Reporting.Drawing.Unit)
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
            ' Throws if the group's report item is not a TextBox, so GetColumns fails on tables
            ' whose column headers are other item types.
            ReportItem = DirectCast(column.ReportItem, Telerik.Reporting.TextBox)
        End Sub
    End Class
End Class

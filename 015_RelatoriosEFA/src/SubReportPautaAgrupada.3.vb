' Builds a grouped column header for a Telerik sub-report and binds it to a
' Relatorios.EFA.PautaAgrupada.Dados source. SetSource is the entry point. It creates one centred
' silver caption per column group, writes the column names into a fixed set of twenty designer
' text boxes, and shows one of two parallel header/footer group pairs before it assigns the data
' source. The comSombreado flag selects the variant throughout: either the shaded panel with the
' txtColN boxes, or the unshaded panel with the txtCol_N boxes. GetItemCampo is a shared helper
' that reads a list entry by position without going past the end of the list.
Imports System.Drawing
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class SubReportPautaAgrupada
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Shaded variant: this group header/footer pair, the txtCol1..txtCol20 column boxes and
    ''' PanelHeaderComSombreado, which receives the generated group captions.
    ''' </summary>
    Friend WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection
    Private WithEvents txtCol1 As Telerik.Reporting.TextBox
    Private WithEvents txtCol2 As Telerik.Reporting.TextBox
    Private WithEvents txtCol3 As Telerik.Reporting.TextBox
    Private WithEvents txtCol4 As Telerik.Reporting.TextBox
    Private WithEvents txtCol5 As Telerik.Reporting.TextBox
    Private WithEvents txtCol6 As Telerik.Reporting.TextBox
    Private WithEvents txtCol7 As Telerik.Reporting.TextBox
    Private WithEvents txtCol8 As Telerik.Reporting.TextBox
    Private WithEvents txtCol9 As Telerik.Reporting.TextBox
    Private WithEvents txtCol10 As Telerik.Reporting.TextBox
    Private WithEvents txtCol11 As Telerik.Reporting.TextBox
    Private WithEvents txtCol12 As Telerik.Reporting.TextBox
    Private WithEvents txtCol13 As Telerik.Reporting.TextBox
    Private WithEvents txtCol14 As Telerik.Reporting.TextBox
    Private WithEvents txtCol15 As Telerik.Reporting.TextBox
    Friend WithEvents PanelHeaderComSombreado As Telerik.Reporting.Panel
    Friend WithEvents txtCol16 As Telerik.Reporting.TextBox
    Friend WithEvents txtCol17 As Telerik.Reporting.TextBox
    Friend WithEvents txtCol18 As Telerik.Reporting.TextBox
    Friend WithEvents txtCol19 As Telerik.Reporting.TextBox
    Friend WithEvents txtCol20 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Unshaded variant, mirroring the shaded one with txtCol_1..txtCol_20 and
    ''' PanelHeaderSemSombreado.
    ''' </summary>
    Friend WithEvents groupHeaderSection1 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection1 As Telerik.Reporting.GroupFooterSection
    Private WithEvents txtCol_1 As Telerik.Reporting.TextBox
    Private WithEvents txtCol_2 As Telerik.Reporting.TextBox
    Private WithEvents txtCol_3 As Telerik.Reporting.TextBox
    Private WithEvents txtCol_4 As Telerik.Reporting.TextBox
    Private WithEvents txtCol_5 As Telerik.Reporting.TextBox
    Private WithEvents txtCol_6 As Telerik.Reporting.TextBox
    Private WithEvents txtCol_7 As Telerik.Reporting.TextBox
    Private WithEvents txtCol_8 As Telerik.Reporting.TextBox
    Private WithEvents txtCol_9 As Telerik.Reporting.TextBox
    Private WithEvents txtCol_10 As Telerik.Reporting.TextBox
    Private WithEvents txtCol_11 As Telerik.Reporting.TextBox
    Private WithEvents txtCol_12 As Telerik.Reporting.TextBox
    Private WithEvents txtCol_13 As Telerik.Reporting.TextBox
    Private WithEvents txtCol_14 As Telerik.Reporting.TextBox
    Private WithEvents txtCol_15 As Telerik.Reporting.TextBox
    Friend WithEvents txtCol_16 As Telerik.Reporting.TextBox
    Friend WithEvents txtCol_17 As Telerik.Reporting.TextBox
    Friend WithEvents txtCol_18 As Telerik.Reporting.TextBox
    Friend WithEvents txtCol_19 As Telerik.Reporting.TextBox
    Friend WithEvents txtCol_20 As Telerik.Reporting.TextBox
    Friend WithEvents PanelHeaderSemSombreado As Telerik.Reporting.Panel

    ''' <summary>
    ''' Height of each generated caption box, in centimetres.
    ''' </summary>
    Const altura As Double = 0.6
    ''' <summary>
    ''' Width in centimetres for each column; a caption spans its group's columns, so a group of 3
    ''' columns gets a 3.3 cm box.
    ''' </summary>
    Const larguraSingleTxtBox As Double = 1.1

    Public Sub New()
        Me.InitializeComponent()
    End Sub

    ''' <summary>
    ''' The headers are built before DataSource is assigned, so the captions and column names are
    ''' already in place when the report binds the data.
    ''' </summary>
    Public Sub SetSource(dados As Relatorios.EFA.PautaAgrupada.Dados, comSombreado As Boolean)
        Me.BuildMainHeader(dados, comSombreado)
        ' Exactly one section pair is visible: true shows the shaded pair and false shows the
        ' unshaded one.
        Me.groupFooterSection.Visible = comSombreado
        Me.groupHeaderSection.Visible = comSombreado
        Me.groupFooterSection1.Visible = Not comSombreado
        Me.groupHeaderSection1.Visible = Not comSombreado
        MyBase.DataSource = dados
    End Sub

    ''' <summary>
    ''' Creates one caption box per group, sized from that group's column count, and adds the boxes
    ''' in group order to the panel of the chosen variant.
    ''' </summary>
    Private Sub BuildMainHeader(source As Relatorios.EFA.PautaAgrupada.Dados, comSombreado As Boolean)
        For Each grupo In source.GrupoColunas
            Dim newWidth = grupo.Colunas.Count() * larguraSingleTxtBox

            Dim txt As New Telerik.Reporting.TextBox
            ' A new GUID gives each generated box a name that cannot match the txtCol names that
            ' BuildSubHeaders looks up.
            txt.Name = Guid.NewGuid.ToString
            txt.Size = New Telerik.Reporting.Drawing.SizeU(New Unit(newWidth, UnitType.Cm), New Unit(altura, UnitType.Cm))
            txt.Multiline = True

            ' The first group gets a white left edge, and its right edge is silver when it is the
            ' only group; a later last group gets a white left edge.
            If grupo Is source.GrupoColunas.First Then 'Primeiro grupo.
                If source.GrupoColunas.Count() > 1 Then
                    txt.Style.BorderStyle.Right = BorderType.Solid
                    txt.Style.BorderColor.Right = Color.White
                Else 'Grupo único.
                    txt.Style.BorderStyle.Right = BorderType.Solid
                    txt.Style.BorderColor.Right = Color.Silver
                End If

                txt.Style.BorderStyle.Left = BorderType.Solid
                txt.Style.BorderColor.Left = Color.White
            ElseIf grupo Is source.GrupoColunas.Last Then 'Último grupo.
                txt.Style.BorderStyle.Left = BorderType.Solid
                txt.Style.BorderColor.Left = Color.White
            End If
            ' With more than one group, every caption, the first included, gets a white right edge
            ' that separates it from the next one on the silver background.
            If source.GrupoColunas.Count() > 1 Then
                txt.Style.BorderStyle.Right = BorderType.Solid
                txt.Style.BorderColor.Right = Color.White
            End If
            txt.Style.BorderStyle.Bottom = BorderType.Solid
            txt.Style.BorderColor.Bottom = Color.White
            txt.Style.BorderStyle.Top = BorderType.Solid
            txt.Style.BorderColor.Top = Color.Silver
            txt.Style.Font.Size = New Unit("8pt")
            txt.Style.Font.Name = "Arial"
            txt.Style.BackgroundColor = Color.Silver
            txt.Style.Color = Color.Navy
            txt.Style.TextAlign = HorizontalAlign.Center
            txt.Style.VerticalAlign = VerticalAlign.Middle
            ' Left docking places the captions side by side in the order they are added, which is
            ' the order of GrupoColunas.
            txt.Docking = DockingStyle.Left
            txt.Value = grupo.NomeGrupo

            If comSombreado Then
                Me.PanelHeaderComSombreado.Items.AddRange(New Telerik.Reporting.ReportItemBase() {txt})
            Else
                Me.PanelHeaderSemSombreado.Items.AddRange(New Telerik.Reporting.ReportItemBase() {txt})
            End If

            BuildSubHeaders(source.GrupoColunas, comSombreado)
        Next
    End Sub

    ''' <summary>
    ''' Writes the column names into the designer boxes in one running sequence across all groups,
    ''' so each name sits under the caption of the group it belongs to.
    ''' </summary>
    Private Sub BuildSubHeaders(source As List(Of Relatorios.EFA.PautaAgrupada.Grupo), comSombreado As Boolean)
        Dim lst As List(Of Telerik.Reporting.TextBox)

        If comSombreado Then
            lst = Me.GetTxtsSubHeaderComSombreado
        Else
            lst = Me.GetTxtsSubHeaderSemSombreado
        End If

        ' The counter carries over between groups: with groups of 2 and 3 columns, the names go to
        ' boxes 1-2 and then 3-5.
        Dim i As Integer = 1
        For Each grupo In source
            For Each col In grupo.Colunas
                ' Each box is found by its name, built from the variant prefix and the counter,
                ' such as "txtCol3" or "txtCol_3".
                Dim txtCol = lst.FirstOrDefault(Function(x) x.Name = Me.GetColName(comSombreado) & i)

                ' Each variant has only twenty boxes. Once the counter reaches 21, no box matches
                ' and the counter stops advancing, so every remaining column is skipped.
                If txtCol Is Nothing Then 'apenas preenchimento
                    Continue For
                End If
                txtCol.Value = col
                i += 1
            Next
        Next
    End Sub

    ''' <summary>
    ''' Returns the name prefix of the designer column boxes for the chosen variant.
    ''' </summary>
    Private Function GetColName(comSombread As Boolean) As String
        If comSombread Then
            Return "txtCol"
        Else
            Return "txtCol_"
        End If
    End Function

    ''' <summary>
    ''' Returns the entry at index, or an empty string for a null or empty list or an index past the
    ''' end; for example, three values with index 3 give 3 &lt; 4, so the result is empty.
    ''' </summary>
    Public Shared Function GetItemCampo(values As List(Of String), index As Integer) As String
        If values Is Nothing OrElse Not values.Any() Then Return String.Empty
        If values.Count < index + 1 Then Return String.Empty
        Return values(index)
    End Function

    ''' <summary>
    ''' Collects the twenty shaded column boxes for BuildSubHeaders to search by name.
    ''' </summary>
    Private Function GetTxtsSubHeaderComSombreado() As List(Of Telerik.Reporting.TextBox)
        Dim lst As New List(Of Telerik.Reporting.TextBox)(New Telerik.Reporting.TextBox() {txtCol1, txtCol2, txtCol3, txtCol4, txtCol5, txtCol6, txtCol7, txtCol8, txtCol9, txtCol10, txtCol11, txtCol12, txtCol13, txtCol14, txtCol15, txtCol16, txtCol17, txtCol18, txtCol19, txtCol20})
        Return lst
    End Function

    ''' <summary>
    ''' Collects the twenty unshaded column boxes in the same way.
    ''' </summary>
    Private Function GetTxtsSubHeaderSemSombreado() As List(Of Telerik.Reporting.TextBox)
        Dim lst As New List(Of Telerik.Reporting.TextBox)(New Telerik.Reporting.TextBox() {txtCol_1, txtCol_2, txtCol_3, txtCol_4, txtCol_5, txtCol_6, txtCol_7, txtCol_8, txtCol_9, txtCol_10, txtCol_11, txtCol_12, txtCol_13, txtCol_14, txtCol_15, txtCol_16, txtCol_17, txtCol_18, txtCol_19, txtCol_20})
        Return lst
    End Function

End Class

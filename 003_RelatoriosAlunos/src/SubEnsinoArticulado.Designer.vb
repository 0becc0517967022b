Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos
Public Class SubEnsinoArticulado
    Inherits Telerik.Reporting.Report

    Friend Sub New()
        Me.InitializeComponent()
    End Sub

    Friend Sub SetFormula(ByVal data As SubEnsinoArticulado.Formula)
        Me.DataSource = data
    End Sub

    Private Sub InitializeComponent()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Dim detail As Telerik.Reporting.DetailSection = New Telerik.Reporting.DetailSection()
        Dim TextBox119 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox118 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox116 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox66 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox95 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(SubEducacaoMoralReligiosa.Formula)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'detail
        '
        detail.Height = Telerik.Reporting.Drawing.Unit.Inch(0.25R)
        detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {TextBox119, TextBox118, TextBox116, TextBox66, TextBox95})
        detail.Name = "detail"
        '
        'TextBox119
        '
        TextBox119.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(0.09999994188547134R))
        TextBox119.Name = "TextBox119"
        TextBox119.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5997994542121887R), Telerik.Reporting.Drawing.Unit.Cm(0.4499994218349457R))
        TextBox119.Style.BorderColor.[Default] = System.Drawing.Color.Gainsboro
        TextBox119.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox119.Style.BorderWidth.[Default] = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        TextBox119.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox119.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox119.Value = "= Fields.TemEnsinoArticulado"
        '
        'TextBox118
        '
        TextBox118.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.646458148956299R), Telerik.Reporting.Drawing.Unit.Cm(0.09999994188547134R))
        TextBox118.Name = "TextBox118"
        TextBox118.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.281737327575684R), Telerik.Reporting.Drawing.Unit.Cm(0.4502018392086029R))
        TextBox118.Style.BorderColor.[Default] = System.Drawing.Color.Gainsboro
        TextBox118.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox118.Style.Color = System.Drawing.Color.Black
        TextBox118.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox118.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox118.Value = "= Fields.AreaArticulado"
        '
        'TextBox116
        '
        TextBox116.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.291666507720947R), Telerik.Reporting.Drawing.Unit.Cm(0.09999994188547134R))
        TextBox116.Name = "TextBox116"
        TextBox116.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3455631732940674R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        TextBox116.Style.BorderColor.[Default] = System.Drawing.Color.Gainsboro
        TextBox116.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        TextBox116.Style.Color = System.Drawing.Color.Navy
        TextBox116.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox116.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox116.Value = "Em que área?"
        '
        'TextBox66
        '
        TextBox66.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.608541965484619R), Telerik.Reporting.Drawing.Unit.Cm(0.09999994188547134R))
        TextBox66.Name = "TextBox66"
        TextBox66.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9881330728530884R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        TextBox66.Style.BorderColor.[Default] = System.Drawing.Color.Gainsboro
        TextBox66.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        TextBox66.Style.Color = System.Drawing.Color.Navy
        TextBox66.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox66.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox66.Value = "Sim"
        '
        'TextBox95
        '
        TextBox95.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.09999994188547134R))
        TextBox95.Name = "TextBox95"
        TextBox95.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9220666885375977R), Telerik.Reporting.Drawing.Unit.Cm(0.450000524520874R))
        TextBox95.Style.Color = System.Drawing.Color.Navy
        TextBox95.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox95.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox95.Value = "Ensino articulado"
        '
        'SubDisciplinaFrequenciaFacultativa
        '
        Me.DataSource = Me.ObjectDataSource1
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {detail})
        Me.Name = "SubDisciplinaFrequenciaFacultativa"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

#Region "Data"

    Public Class Formula

        Public ReadOnly Property TemEnsinoArticulado As String
            Get
                Dim x As String = ""
                If Me.EnsinoArticulado Then
                    x = "X"
                End If
                Return x
            End Get
        End Property

        Public Property EnsinoArticulado As Boolean

        Public Property AreaArticulado As String

    End Class

#End Region

    Private WithEvents ObjectDataSource1 As ObjectDataSource
End Class
End Namespace

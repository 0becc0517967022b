' Builds a report from a Dados object. It HTML-encodes the title and link fields, binds the object
' as the data source and fills four picture boxes from its image list, two per group footer.
' Groups whose footers get no image are then removed by index, so the removals depend on the group
' order: img3/img4 footer at 0, an empty footer at 1, img1/img2 at 2, another empty footer at 3.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports System.Web
Imports MilaLia.Core.Extensions

Namespace Relatorios.Alunos.EB225
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Public Sub New(dados As Dados)
        InitializeComponent()
        Call Utils.SetDadosComuns(Me)

        dados.Titulo = HttpUtility.HtmlEncode(dados.Titulo)
        dados.LinkTexto = HttpUtility.HtmlEncode(dados.LinkTexto)
        dados.LinkUrl = HttpUtility.HtmlEncode(dados.LinkUrl)

        Me.DataSource = dados

        SetImage(Me.img1, dados.Images, 0)
        SetImage(Me.img2, dados.Images, 1)
        ' Groups(2) holds img1 and img2, and Groups(0) holds img3 and img4.
        SetGroupPictureBoxsSameHeight(Groups(2).GroupFooter)

        SetImage(Me.img3, dados.Images, 2)
        SetImage(Me.img4, dados.Images, 3)
        SetGroupPictureBoxsSameHeight(Groups(0).GroupFooter)

        ' Index 2 is removed before index 1 so the first removal does not shift the second, which
        ' leaves the img3/img4 group at 0.
        If img1.Value Is Nothing AndAlso img2.Value Is Nothing Then
            Me.Groups.RemoveAt(2)
            Me.Groups.RemoveAt(1)
        End If

        ' With no images at all, the block above cuts four groups to two, and these two removals
        ' then empty the list.
        If img3.Value Is Nothing AndAlso img4.Value Is Nothing Then
            Try
                Me.Groups.RemoveAt(1)
            Catch
            End Try
            Me.Groups.RemoveAt(0)
        End If

        If Me.Groups.Count = 1 Then Me.Groups.RemoveAt(0)
    End Sub

    ''' <summary>
    ''' A Nothing list or an out-of-range position leaves the box as designed. Height in cm is
    ''' pixels / dpi * 2.54, so 300 px at 150 dpi gives 5.08 cm, and an 8 x 0.8 cm box grows to 5.08
    ''' cm. The height is capped at the box width.
    ''' </summary>
    Private Sub SetImage(pictureBox As PictureBox, images As List(Of Byte()), position As Int32)
        If images IsNot Nothing AndAlso position < images.Count Then
            Dim img = images(position).ToImage
            ' Png file can go wrong without this check, because its null value
            If img Is Nothing Then
                pictureBox.Visible = False
                Exit Sub
            End If

            Dim dpiY = img.VerticalResolution
            Dim cmHeight = (img.Height / dpiY) * 2.54F

            If cmHeight > pictureBox.Height.Value Then
                If cmHeight > pictureBox.Width.Value Then
                    cmHeight = pictureBox.Width.Value
                End If
                pictureBox.Height = New Unit(cmHeight, UnitType.Cm)
            End If
            pictureBox.Value = img
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Sets every picture box in the footer to the tallest one's height so the two boxes line up.
    ''' </summary>
    Private Sub SetGroupPictureBoxsSameHeight(groupFooter As GroupFooterSection)
        Dim pictureBoxes = groupFooter.Items _
                            .Select(Function(ctrl As ReportItemBase) TryCast(ctrl, PictureBox)) _
                            .Where(Function(ctrl As PictureBox) ctrl IsNot Nothing)
        Dim maxHeight = pictureBoxes.Select(Function(ctrl As PictureBox) ctrl.Height.Value).Max()

        For Each picture In pictureBoxes
            picture.Height = New Unit(maxHeight, UnitType.Cm)
        Next
    End Sub

    Public Class Dados
        Public Sub New()
            Me.IdRelatorio = "EB225"
            Me.Images = New List(Of Byte())
        End Sub
        Public Property IdRelatorio As String
        Public Property Images As List(Of Byte())
        Public Property Data As Date
        Public ReadOnly Property DataStr As String
            Get
                Return Data.To_ddmmyyyy_ZeroPadded
            End Get
        End Property
        Public Property Titulo As String
        Public Property Descricao As String

        Public Property LinkTexto As String
        Public Property LinkUrl As String
        ''' <summary>
        ''' True when either link field has non-blank text, checked on the already encoded values.
        ''' </summary>
        Public ReadOnly Property ShowLink As Boolean
            Get
                Return Not String.IsNullOrWhiteSpace(LinkTexto) OrElse Not String.IsNullOrWhiteSpace(LinkUrl)
            End Get
        End Property
    End Class
End Class
End Namespace

' Declares the controls of a Telerik report and the data object it is bound to. A caller builds a
' Formula and passes it to SetToReport, which copies header captions from each Nivel in the
' Formula into the ten text boxes cab1 to cab10. It then hands the whole Formula to the report as
' its DataSource. The header text boxes are class fields, so SetToReport can write to them
' directly before rendering.
Namespace Relatorios.Alunos.SubEstatistica_comMencoes
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Private WithEvents Table9 As Telerik.Reporting.Table
    Private WithEvents TextBox700 As Telerik.Reporting.TextBox
    Private WithEvents TextBox701 As Telerik.Reporting.TextBox
    Private WithEvents TextBox702 As Telerik.Reporting.TextBox
    Private WithEvents TextBox703 As Telerik.Reporting.TextBox
    Private WithEvents TextBox704 As Telerik.Reporting.TextBox
    Private WithEvents TextBox705 As Telerik.Reporting.TextBox
    Private WithEvents TextBox706 As Telerik.Reporting.TextBox
    Private WithEvents TextBox707 As Telerik.Reporting.TextBox
    Private WithEvents TextBox708 As Telerik.Reporting.TextBox
    Private WithEvents TextBox709 As Telerik.Reporting.TextBox
    Private WithEvents TextBox710 As Telerik.Reporting.TextBox
    Private WithEvents TextBox717 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' cab1 to cab10 are the only controls SetToReport writes to; slot N takes its caption from
    ''' DiscNdoCabecalho of the Nivel entries.
    ''' </summary>
    Private WithEvents cab1 As Telerik.Reporting.TextBox
    Private WithEvents cab2 As Telerik.Reporting.TextBox
    Private WithEvents cab3 As Telerik.Reporting.TextBox
    Private WithEvents cab4 As Telerik.Reporting.TextBox
    Private WithEvents cab5 As Telerik.Reporting.TextBox
    Private WithEvents cab6 As Telerik.Reporting.TextBox
    Private WithEvents cab7 As Telerik.Reporting.TextBox
    Private WithEvents cab8 As Telerik.Reporting.TextBox
    Private WithEvents cab9 As Telerik.Reporting.TextBox
    Private WithEvents cab10 As Telerik.Reporting.TextBox
    Private WithEvents Table5 As Telerik.Reporting.Table
    Private WithEvents TextBox502 As Telerik.Reporting.TextBox
    Private WithEvents TextBox503 As Telerik.Reporting.TextBox
    Private WithEvents TextBox504 As Telerik.Reporting.TextBox
    Private WithEvents TextBox505 As Telerik.Reporting.TextBox
    Private WithEvents TextBox506 As Telerik.Reporting.TextBox
    Private WithEvents TextBox507 As Telerik.Reporting.TextBox
    Private WithEvents TextBox508 As Telerik.Reporting.TextBox
    Private WithEvents TextBox509 As Telerik.Reporting.TextBox
    Private WithEvents TextBox510 As Telerik.Reporting.TextBox
    Private WithEvents TextBox511 As Telerik.Reporting.TextBox
    Private WithEvents TextBox512 As Telerik.Reporting.TextBox
    Private WithEvents TextBox519 As Telerik.Reporting.TextBox
    Private WithEvents TextBox520 As Telerik.Reporting.TextBox
    Private WithEvents TextBox521 As Telerik.Reporting.TextBox
    Private WithEvents TextBox522 As Telerik.Reporting.TextBox
    Private WithEvents TextBox523 As Telerik.Reporting.TextBox
    Private WithEvents TextBox524 As Telerik.Reporting.TextBox
    Private WithEvents TextBox525 As Telerik.Reporting.TextBox
    Private WithEvents TextBox526 As Telerik.Reporting.TextBox
    Private WithEvents TextBox527 As Telerik.Reporting.TextBox
    Private WithEvents TextBox528 As Telerik.Reporting.TextBox
    Private WithEvents TextBox529 As Telerik.Reporting.TextBox
    Private WithEvents TextBox536 As Telerik.Reporting.TextBox
    Private WithEvents TextBox537 As Telerik.Reporting.TextBox
    Private WithEvents TextBox538 As Telerik.Reporting.TextBox
    Private WithEvents TextBox539 As Telerik.Reporting.TextBox
    Private WithEvents TextBox540 As Telerik.Reporting.TextBox
    Private WithEvents TextBox541 As Telerik.Reporting.TextBox
    Private WithEvents TextBox542 As Telerik.Reporting.TextBox
    Private WithEvents TextBox543 As Telerik.Reporting.TextBox
    Private WithEvents TextBox544 As Telerik.Reporting.TextBox
    Private WithEvents TextBox545 As Telerik.Reporting.TextBox
    Private WithEvents TextBox546 As Telerik.Reporting.TextBox
    Private WithEvents TextBox553 As Telerik.Reporting.TextBox
    Private WithEvents TextBox554 As Telerik.Reporting.TextBox
    Private WithEvents TextBox555 As Telerik.Reporting.TextBox
    Private WithEvents TextBox556 As Telerik.Reporting.TextBox
    Private WithEvents TextBox557 As Telerik.Reporting.TextBox
    Private WithEvents TextBox558 As Telerik.Reporting.TextBox
    Private WithEvents TextBox559 As Telerik.Reporting.TextBox
    Private WithEvents TextBox560 As Telerik.Reporting.TextBox
    Private WithEvents TextBox561 As Telerik.Reporting.TextBox
    Private WithEvents TextBox562 As Telerik.Reporting.TextBox
    Private WithEvents TextBox563 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' InitializeComponent runs inside the constructor, so the designer's controls are set up
    ''' before any caller can reach SetToReport.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Telerik Report Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Shadows hides any inherited member called SetToReport. A call made through a reference typed
    ''' as the base Report class will therefore not reach this method.
    ''' </summary>
    Public Shadows Sub SetToReport(ByVal item As Formula)
        ' Every Nivel is visited in list order, and a later entry overwrites a slot an earlier one
        ' filled. For example, if the first Nivel has Disc1doCabecalho "A" and the second has "B",
        ' cab1 ends as "B"; if the second has Nothing, cab1 stays "A". With an empty Niveis list,
        ' no header is touched.
        For Each Nivel In item.Niveis

            ' A Nothing caption is skipped rather than written, so an earlier entry's text or the
            ' designer's default survives. An empty string is not Nothing and does overwrite.
            If Not Nivel.Disc1doCabecalho Is Nothing Then
                cab1.Value = Nivel.Disc1doCabecalho
            End If
            If Not Nivel.Disc2doCabecalho Is Nothing Then
                cab2.Value = Nivel.Disc2doCabecalho
            End If
            If Not Nivel.Disc3doCabecalho Is Nothing Then
                cab3.Value = Nivel.Disc3doCabecalho
            End If
            If Not Nivel.Disc4doCabecalho Is Nothing Then
                cab4.Value = Nivel.Disc4doCabecalho
            End If
            If Not Nivel.Disc5doCabecalho Is Nothing Then
                cab5.Value = Nivel.Disc5doCabecalho
            End If
            If Not Nivel.Disc6doCabecalho Is Nothing Then
                cab6.Value = Nivel.Disc6doCabecalho
            End If
            If Not Nivel.Disc7doCabecalho Is Nothing Then
                cab7.Value = Nivel.Disc7doCabecalho
            End If
            If Not Nivel.Disc8doCabecalho Is Nothing Then
                cab8.Value = Nivel.Disc8doCabecalho
            End If
            If Not Nivel.Disc9doCabecalho Is Nothing Then
                cab9.Value = Nivel.Disc9doCabecalho
            End If
            If Not Nivel.Disc10doCabecalho Is Nothing Then
                cab10.Value = Nivel.Disc10doCabecalho
            End If
        Next Nivel

        ' The binding is set after the header loop. The captions are plain values on the text
        ' boxes, while the rest of the report reads its data from this Formula object.
        Me.DataSource = item
    End Sub

    Partial Public Class Formula
        ''' <summary>
        ''' Because of the New initializer, each Formula starts with its own Percentagem instance
        ''' rather than Nothing.
        ''' </summary>
        Public Property Percentagens As New Percentagem
        ''' <summary>
        ''' Because of the New initializer, Niveis starts as an empty list. SetToReport can then
        ''' loop over it without a null check unless a caller replaces it with Nothing.
        ''' </summary>
        Public Property Niveis As New List(Of Nivel)
    End Class
End Class
End Namespace

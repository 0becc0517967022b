' A Telerik report that shows a table of evaluation results per student. The constructor builds
' the layout and can relabel two captions or hide the content around the table. Callers then bind
' a Formula object as the data source with SetToSubReport. They fill the seventeen column headers
' with SetCabecalhoDaTabela, passing a Cabecalho whose unset fields show as "--".
Namespace Relatorios.Alunos
Partial Public Class Sub_DistribuicaoAvaliacoesPorAlunos
    Inherits Telerik.Reporting.Report

#Region "Classes"
    Public Class Formula
        ''' <summary>
        ''' Holds the data the report binds to once SetToSubReport assigns a Formula as DataSource.
        ''' </summary>
        Public Property Avaliacoes As List(Of DistribuicaoAvaliacaoPALuno)
        Public Property Dados As Dados
    End Class

    ''' <summary>
    ''' Holds one header text per table column, from Disc1 to Disc17; any column the caller leaves
    ''' unset shows "--".
    ''' </summary>
    Public Class Cabecalho
        Public Property Disc1 As String = "--"
        Public Property Disc2 As String = "--"
        Public Property Disc3 As String = "--"
        Public Property Disc4 As String = "--"
        Public Property Disc5 As String = "--"
        Public Property Disc6 As String = "--"
        Public Property Disc7 As String = "--"
        Public Property Disc8 As String = "--"
        Public Property Disc9 As String = "--"
        Public Property Disc10 As String = "--"
        Public Property Disc11 As String = "--"
        Public Property Disc12 As String = "--"
        Public Property Disc13 As String = "--"
        Public Property Disc14 As String = "--"
        Public Property Disc15 As String = "--"
        Public Property Disc16 As String = "--"
        Public Property Disc17 As String = "--"
    End Class
#End Region

    Sub New(ByVal isPrimeiroCiclo As Boolean, Optional mostraSoTabela As Boolean = False)
        InitializeComponent()
        Utils.SetDadosComuns(Me)

        ' These changes come after InitializeComponent, because the controls they modify are
        ' created there.
        If isPrimeiroCiclo Then
            Me.TextBox123.Value = "% Sucesso Turma"
            Me.TextBox124.Value = "% Sucesso Ano"
        End If

        ' When only the table is wanted, Panel9 and two text boxes are hidden.
        If mostraSoTabela Then
            Me.Panel9.Visible = False
            Me.TextBox121.Visible = False
            Me.TextBox122.Visible = False
        End If
    End Sub

    Public Sub SetToSubReport(ByVal item As Formula)
        DataSource = item
    End Sub

    ''' <summary>
    ''' Copies each DiscN value to the matching txtCabN box, so Disc5 fills txtCab5.
    ''' </summary>
    Public Sub SetCabecalhoDaTabela(ByVal item As Cabecalho)
        Me.txtCab1.Value = item.Disc1
        Me.txtCab2.Value = item.Disc2
        Me.txtCab3.Value = item.Disc3
        Me.txtCab4.Value = item.Disc4
        Me.txtCab5.Value = item.Disc5
        Me.txtCab6.Value = item.Disc6
        Me.txtCab7.Value = item.Disc7
        Me.txtCab8.Value = item.Disc8
        Me.txtCab9.Value = item.Disc9
        Me.txtCab10.Value = item.Disc10
        Me.txtCab11.Value = item.Disc11
        Me.txtCab12.Value = item.Disc12
        Me.txtCab13.Value = item.Disc13
        Me.txtCab14.Value = item.Disc14
        Me.txtCab15.Value = item.Disc15
        Me.txtCab16.Value = item.Disc16
        Me.txtCab17.Value = item.Disc17
    End Sub

End Class
End Namespace

' Builds a Telerik report whose header, column titles and rows are filled from plain data objects.
' The constructor runs the designer setup and shared common data before writing the school year
' and module name. SetCabecalhoDaTabela then copies up to 22 column titles. One of two AddSource
' overloads binds the rows. The Formula overload also reveals the group footer, on a new page,
' when it finds one fully filled row.
Partial Public Class P44
    Inherits Telerik.Reporting.Report

    Private WithEvents pbLogoMinEducacao As Telerik.Reporting.PictureBox

    Public Class Construtor
        ''' <summary>Ano Letivo</summary>
        Public Property AnoLetivo As String
        Public Property NomeMod As String

    End Class

    Public Sub New(dados As P44.Construtor)
        InitializeComponent()
        Call Utils.SetDadosComuns(Me)
        txtAnoLetivo.Value = dados.AnoLetivo
        txtNomeMod.Value = dados.NomeMod

    End Sub

    Public Class NomeDisciplina
        Public Property Disc1 As String
        Public Property Disc2 As String
        Public Property Disc3 As String
        Public Property Disc4 As String
        Public Property Disc5 As String
        Public Property Disc6 As String
        Public Property Disc7 As String
        Public Property Disc8 As String
        Public Property Disc9 As String
        Public Property Disc10 As String
        Public Property Disc11 As String
        Public Property Disc12 As String
        Public Property Disc13 As String
        Public Property Disc14 As String
        Public Property Disc15 As String
        Public Property Disc16 As String
        Public Property Disc17 As String
        Public Property Disc18 As String
        Public Property Disc19 As String
        Public Property Disc20 As String
        Public Property Disc21 As String
        Public Property Disc22 As String
    End Class

    ''' <summary>
    ''' Each DiscN goes to txtDiscN one to one; a title left as Nothing is written unchanged.
    ''' </summary>
    Public Sub SetCabecalhoDaTabela(disciplina As NomeDisciplina)
        txtDisc1.Value = disciplina.Disc1
        txtDisc2.Value = disciplina.Disc2
        txtDisc3.Value = disciplina.Disc3
        txtDisc4.Value = disciplina.Disc4
        txtDisc5.Value = disciplina.Disc5
        txtDisc6.Value = disciplina.Disc6
        txtDisc7.Value = disciplina.Disc7
        txtDisc8.Value = disciplina.Disc8
        txtDisc9.Value = disciplina.Disc9
        txtDisc10.Value = disciplina.Disc10
        txtDisc11.Value = disciplina.Disc11
        txtDisc12.Value = disciplina.Disc12
        txtDisc13.Value = disciplina.Disc13
        txtDisc14.Value = disciplina.Disc14
        txtDisc15.Value = disciplina.Disc15
        txtDisc16.Value = disciplina.Disc16
        txtDisc17.Value = disciplina.Disc17
        txtDisc18.Value = disciplina.Disc18
        txtDisc19.Value = disciplina.Disc19
        txtDisc20.Value = disciplina.Disc20
        txtDisc21.Value = disciplina.Disc21
        txtDisc22.Value = disciplina.Disc22
    End Sub

    Partial Public Class Formula
        ''' <summary>
        ''' Starts as an empty list, so AddSource can search it even when the caller adds nothing.
        ''' </summary>
        Public Property ListaDados As List(Of Dados) = New List(Of Dados)()

    End Class


    Public Sub AddSource(items As P44.Formula)
        ' A row counts only if FI12, FJ12 and FT12 are all nonzero, e.g. 5, 0, 7 is skipped.
        ' Nothing found, or an empty list, leaves the footer as designed.
        Dim dadosCompletos = items.ListaDados.FirstOrDefault(Function(s) s.FI12 <> 0 And s.FJ12 <> 0 And s.FT12 <> 0)

        If Not IsNothing(dadosCompletos) Then
            Me.groupFooterSection.Visible = True
            Me.groupFooterSection.PageBreak = Telerik.Reporting.PageBreak.Before
        End If

        ' The Formula wrapper itself, not its list, becomes the data source.
        Me.DataSource = items

    End Sub

    ''' <summary>
    ''' This overload never changes the group footer's visibility or page break.
    ''' </summary>
    Public Sub AddSource(source As DataTable)
        Me.DataSource = source

    End Sub
End Class

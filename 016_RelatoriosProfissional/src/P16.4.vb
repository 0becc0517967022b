' Fills a Telerik report's header and column titles and binds its data. The constructor builds the
' designer controls, passes the report to Utils.SetDadosComuns and then writes the class-level
' fields from a Construtor. SetCabecalhoDaTabela later puts subject names into the numbered
' column-title boxes. One of the AddSource overloads supplies the rows. The shared number helpers
' are thin wrappers over Utils.
Imports MilaLia.Core
Imports MilaLia.Core.Extensions

Partial Public Class P16
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' InitializeComponent has to run first, because it creates the text boxes that the following
    ''' lines write into.
    ''' </summary>
    Public Sub New(dados As Construtor)
        InitializeComponent()
        Utils.SetDadosComuns(Me)

        txtAnoLetivo.Value = dados.AnoLetivo
        ' Fills the placeholders in order, so NomeCurso "A" and AnoInicioFim "B" give "A - B".
        txtCursoAnoIF.Value = "{0} - {1}".FormatWith(dados.NomeCurso, dados.AnoInicioFim)
        txtNomeMod.Value = dados.NomeMod
        txtNomeTurma.Value = dados.NomeTurma
    End Sub

#Region "Classes Auxiliares"
    ''' <summary>
    ''' Carries the subject names for the table header, one numbered property per column, so callers
    ''' can fill it in one object instead of passing many separate arguments.
    ''' </summary>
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
        Public Property Disc23 As String
        Public Property Disc24 As String
        Public Property Disc25 As String
        Public Property Disc26 As String
        Public Property Disc27 As String
        Public Property Disc28 As String
        Public Property Disc29 As String
        Public Property Disc30 As String
        Public Property Disc31 As String
        Public Property Disc32 As String
    End Class

    ''' <summary>
    ''' Each assignment pairs DiscN with the text box of the same number. Call it after
    ''' construction, since the boxes exist only once InitializeComponent has run.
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
        txtDisc17.Value = disciplina.Disc17
        txtDisc18.Value = disciplina.Disc18
        txtDisc19.Value = disciplina.Disc19
        txtDisc20.Value = disciplina.Disc20
        txtDisc21.Value = disciplina.Disc21
        txtDisc22.Value = disciplina.Disc22
        txtDisc23.Value = disciplina.Disc23
        txtDisc24.Value = disciplina.Disc24
        txtDisc25.Value = disciplina.Disc25
        txtDisc26.Value = disciplina.Disc26
        txtDisc27.Value = disciplina.Disc27
        txtDisc28.Value = disciplina.Disc28
        txtDisc29.Value = disciplina.Disc29
        txtDisc30.Value = disciplina.Disc30
        txtDisc31.Value = disciplina.Disc31
    End Sub
#End Region

    ''' <summary>
    ''' Both overloads assign the same DataSource, so a later call replaces whatever source was
    ''' bound before.
    ''' </summary>
    Public Sub AddSource(items As Formula)
        DataSource = items
    End Sub

    Public Sub AddSource(source As DataTable)
        DataSource = source
    End Sub

    ''' <summary>
    ''' Shared, so it can be called without a report instance; the parsing rules belong to
    ''' Utils.TryDbl.
    ''' </summary>
    Public Shared Function TryDbl(source As String) As Double
        Return Utils.TryDbl(source)
    End Function

    ''' <summary>
    ''' Passes True as the second argument of Utils.DoubleToString on every call, so callers cannot
    ''' choose that setting.
    ''' </summary>
    Public Shared Function DblToString(source As Double) As String
        Return Utils.DoubleToString(source, True)
    End Function
End Class

' Fills a Telerik report that lists student rows under up to 51 subject columns. The constructor
' writes the header text boxes from a Construtor and stores EscondeRepetente. SetCabecalhoDaTabela
' writes the column titles and sets the flags that show the second and third tables. AddSource
' loads the rows, blanks Repetente when asked, and binds MySource as the report's data. Rows and
' flags sit in the same Source object, so the bound object carries both.
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos
Partial Public Class EB030
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Header and row text boxes for subject columns 31–34 and 48–51, filled by
    ''' SetCabecalhoDaTabela and matched by the "txtRowDisc" prefix in AddSource.
    ''' </summary>
    Private WithEvents txtDisc48 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc49 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc50 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc51 As Telerik.Reporting.TextBox
    Private WithEvents txtRowDisc31 As Telerik.Reporting.TextBox
    Private WithEvents txtRowDisc32 As Telerik.Reporting.TextBox
    Private WithEvents txtRowDisc33 As Telerik.Reporting.TextBox
    Private WithEvents txtRowDisc34 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc31 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc32 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc33 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc34 As Telerik.Reporting.TextBox
    Private WithEvents txtRowDisc48 As Telerik.Reporting.TextBox
    Private WithEvents txtRowDisc49 As Telerik.Reporting.TextBox
    Private WithEvents txtRowDisc50 As Telerik.Reporting.TextBox
    Private WithEvents txtRowDisc51 As Telerik.Reporting.TextBox


    ''' <summary>
    ''' Everything the report binds to: the row list plus the two flags for the extra tables.
    ''' </summary>
    Public Class Source
        Public Property DataSource As List(Of Formula)
        Public Property MostraSegundaTabela As Boolean
        Public Property MostraTerceiraTabela As Boolean
    End Class

    Friend Property MySource As New Source

    Public Sub New(dados As Construtor)

        MyBase.New()

        InitializeComponent()

        SetDadosComuns(Me)

        ' Puts the school year on its own line above "Ano - Turma". For example, Ano "5" and Turma
        ' "A" give the school year, a line break, then "5 - A".
        txtAnoLetivoAnoTurma.Value = "{0}{1}{2} - {3}".FormatWith(dados.AnoLetivo, vbCrLf, dados.Ano, dados.Turma)
        txtCicloEnsinoDL.Value = "{0}".FormatWith(dados.CicloEnsino)
        ' Strips the literal "O(A)" from the teacher title wherever it appears.
        txtTituloDocente.Value = dados.TituloDocente.Replace("O(A)", "")
        txtDT.Value = dados.DT
        txtEscola.Value = dados.Escola

        txtIDRelatorio.Value = dados.IDRelatorio

        ' Kept so that AddSource, called later, knows whether to blank the Repetente column.
        Me.EscondeRepetente = dados.EscondeRepetente

    End Sub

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
        txtDisc23.Value = disciplina.Disc23
        txtDisc24.Value = disciplina.Disc24
        txtDisc25.Value = disciplina.Disc25
        txtDisc26.Value = disciplina.Disc26
        txtDisc27.Value = disciplina.Disc27
        txtDisc28.Value = disciplina.Disc28
        txtDisc29.Value = disciplina.Disc29
        txtDisc30.Value = disciplina.Disc30

        txtDisc31.Value = disciplina.Disc31
        txtDisc32.Value = disciplina.Disc32
        txtDisc33.Value = disciplina.Disc33
        txtDisc34.Value = disciplina.Disc34

        txtDisc35.Value = disciplina.Disc35
        txtDisc36.Value = disciplina.Disc36
        txtDisc37.Value = disciplina.Disc37
        txtDisc38.Value = disciplina.Disc38
        txtDisc39.Value = disciplina.Disc39
        txtDisc40.Value = disciplina.Disc40
        txtDisc41.Value = disciplina.Disc41
        txtDisc42.Value = disciplina.Disc42
        txtDisc43.Value = disciplina.Disc43
        txtDisc44.Value = disciplina.Disc44
        txtDisc45.Value = disciplina.Disc45
        txtDisc46.Value = disciplina.Disc46
        txtDisc47.Value = disciplina.Disc47

        txtDisc48.Value = disciplina.Disc48
        txtDisc49.Value = disciplina.Disc49
        txtDisc50.Value = disciplina.Disc50
        txtDisc51.Value = disciplina.Disc51

        ' The second table appears only when column 18 has a title. The third also needs column 35
        ' and the second table. With 20 subjects, Disc18 is filled and Disc35 is blank, so only
        ' the second table appears.
        MySource.MostraSegundaTabela = Not disciplina.Disc18.NullOrWhiteSpace
        MySource.MostraTerceiraTabela = MySource.MostraSegundaTabela AndAlso Not disciplina.Disc35.NullOrWhiteSpace

    End Sub

    Public Sub AddSource(items As IEnumerable(Of Formula))

        ' ToList gives a concrete list, so the blanking loop changes the same Formula objects that
        ' get bound.
        MySource.DataSource = items.ToList

        If EscondeRepetente Then
            For Each i In MySource.DataSource
                ' Changes each row in place. The value is lost for any other code that holds these
                ' objects.
                i.Repetente = ""
            Next
        End If

        Dim d As New DecreaseFontSize(Me)

        ' Adjusts the font of the text boxes whose names start with "txtRowDisc", before the data
        ' is bound.
        d.AddTextBox("txtRowDisc", 3, 2)
        Me.DataSource = MySource
    End Sub

    ''' <summary>
    ''' Converts each DataTable row to a Formula, then follows the same path as the list overload.
    ''' </summary>
    Public Sub AddSource(source As DataTable)
        AddSource(source.ToTypedList(Of Formula))
    End Sub

    Public Class Construtor
        ''' <summary>
        ''' Shown in txtIDRelatorio unless the caller sets another value.
        ''' </summary>
        Public Property IDRelatorio As String = "EB030"
        Public Property CicloEnsino As String
        Public Property DT As String
        Public Property TituloDocente As String
        Public Property Escola As String
        Public Property AnoLetivo As String
        Public Property Ano As String
        Public Property Turma As String
        ''' <summary>
        ''' By default the Repetente values are kept.
        ''' </summary>
        Public Property EscondeRepetente As Boolean = False
    End Class

End Class
End Namespace

' Builds a Telerik report that lists per-student rows in a table under a header of course, class,
' school year and title. The constructor lays out the report, applies shared settings through
' Utils, then writes the caller's Construtor values into the header text boxes. AddSource binds a
' sequence of Formula rows to both Table1 and the report itself. The DataTable overload first
' converts the rows into Formula objects. TryDbl is a shared wrapper that passes string-to-double
' conversion on to Utils.
Imports Telerik.Reporting
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Partial Public Class P17
    Inherits Telerik.Reporting.Report

    Friend WithEvents TextBox72 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox73 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox74 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox75 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox76 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox77 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox81 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox82 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox83 As Telerik.Reporting.TextBox
    Friend WithEvents Table1 As Telerik.Reporting.Table
    Friend WithEvents TextBox102 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox85 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox87 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox89 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox84 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox86 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox88 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox90 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox91 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox92 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox93 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox94 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox95 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox96 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox97 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox98 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox99 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox100 As Telerik.Reporting.TextBox

#Region "Construtor"

    ''' <summary>
    ''' Header text boxes are private properties; in the code shown they are written only by the
    ''' constructor.
    ''' </summary>
    Private Property txtNomeCursoAnoInicioFim As Telerik.Reporting.TextBox

    Private Property txtAnoLetivo As Telerik.Reporting.TextBox

    Private Property txtNomeTurma As Telerik.Reporting.TextBox

    Private Property txtNomeMod As Telerik.Reporting.TextBox

    Private Property txtTituloRelatorio As Telerik.Reporting.TextBox

    Public Class Construtor

        ''' <summary>
        ''' Callers that leave this property unset get this default title.
        ''' </summary>
        Public Property TituloRelatorio As String = "Média das Classificações dos Módulos Concluídos"

        Public Property NomeMod As String

        Public Property AnoLetivo As String

        Public Property NomeTurma As String

        Public Property NomeCurso As String

        Public Property AnoInicioFim As String

    End Class

    ''' <summary>
    ''' The header values are assigned after InitializeComponent and Utils.SetDadosComuns, so they
    ''' replace anything those calls put in the same boxes.
    ''' </summary>
    Public Sub New(dados As Construtor)

        InitializeComponent()
        Utils.SetDadosComuns(Me)

        Me.txtNomeMod.Value = dados.NomeMod
        Me.txtNomeTurma.Value = dados.NomeTurma
        Me.txtAnoLetivo.Value = dados.AnoLetivo
        ' The two parts are joined with no separator, so NomeCurso "A" and AnoInicioFim "B" show
        ' as "AB".
        Me.txtNomeCursoAnoInicioFim.Value = "{0}{1}".FormatWith(dados.NomeCurso, dados.AnoInicioFim)
        Me.txtTituloRelatorio.Value = dados.TituloRelatorio

    End Sub

#End Region

#Region "AddSource"

    Public Sub AddSource(items As IEnumerable(Of Formula))

        ' The same sequence feeds both the table rows and the report-level data source, so the two
        ' never show different data.
        Me.Table1.DataSource = items
        Me.DataSource = items

    End Sub

    Public Sub AddSource(source As DataTable)

        ' The rows are converted into a typed Formula list, then handed to the other overload so
        ' binding stays in one place.
        AddSource(source.ToTypedList(Of Formula)())

    End Sub

    ''' <summary>
    ''' Being Shared, it can be called without a report instance.
    ''' </summary>
    Public Shared Function TryDbl(source As String) As Double

        Return Utils.TryDbl(source)

    End Function

#End Region

    ''' <summary>
    ''' Every field is a String, including the score values, so any numeric use needs a conversion
    ''' such as TryDbl.
    ''' </summary>
    Public Class Formula

        Public Property NumProcesso As String

        Public Property Nome As String

        ''' <summary>
        ''' The four numbered groups, 1 to 4, repeat the same SCul, Client, Tec and Glb value set.
        ''' </summary>
        Public Property SCul1 As String

        Public Property Client1 As String

        Public Property Tec1 As String

        Public Property Glb1 As String

        Public Property SCul2 As String

        Public Property Client2 As String

        Public Property Tec2 As String

        Public Property Glb2 As String

        Public Property SCul3 As String

        Public Property Client3 As String

        Public Property Tec3 As String

        Public Property Glb3 As String

        Public Property SCul4 As String

        Public Property Client4 As String

        Public Property Tec4 As String

        Public Property Glb4 As String

    End Class

End Class

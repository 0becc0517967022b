' Builds the P24 report: the constructor fills its header text boxes from a Construtor object, and
' the summary rows come later through AddSource. Rows can be passed directly as Formula objects or
' as a DataTable, which is converted to Formula rows first.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Partial Public Class P24

    Public Class Construtor
        Public Property AnoLetivo As String
        Public Property Turma As String
        Public Property NomeCurso As String
        Public Property AnoInicioFim As String
        Public Property NomeMod As String
        Public Property MostraDataImpressao As Boolean
    End Class

    ''' <summary>
    ''' Common settings run only after InitializeComponent, so the designer's controls already exist
    ''' when they are set.
    ''' </summary>
    Public Sub New(dados As Construtor)
        ' This call is required by the designer.
        InitializeComponent()


        ' Add any initialization after the InitializeComponent() call.
        Utils.SetDadosComuns(Me)
        txtNomeMod.Value = dados.NomeMod
        ' With NomeCurso "Curso" and AnoInicioFim "1-3", the box shows "Curso - 1-3".
        txtNomeCursoAnoInicioFim.Value = "{0} - {1}".FormatWith(dados.NomeCurso, dados.AnoInicioFim)
        txtAnoLetivo.Value = dados.AnoLetivo
        txtNomeTurma.Value = dados.Turma

        ' The three print-date boxes are shown or hidden together by the one flag.
        TextBox80.Visible = dados.MostraDataImpressao
        TextBox79.Visible = dados.MostraDataImpressao
        TextBox78.Visible = dados.MostraDataImpressao
    End Sub

    Public Class Formula
        Public Property Docente As String
        Public Property Disciplina As String
        Public Property Turma As String
        Public Property Data As Date
        Public Property NumSumario As Double
        Public Property Tempo As Double
        Public Property NumModulo As String
        Public Property TextoSumario As String
        Public Property FaltasAlunos As String

    End Class

    Public Sub AddSource(items As IEnumerable(Of Formula))

        Me.DataSource = items

    End Sub

    ''' <summary>
    ''' Converts the table to Formula rows and reuses the list overload, so both overloads set
    ''' DataSource the same way.
    ''' </summary>
    Public Sub AddSource(source As DataTable)

        AddSource(source.ToTypedList(Of P24.Formula))

    End Sub

End Class

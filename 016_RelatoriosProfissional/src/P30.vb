' A Telerik report whose header text boxes are filled once from a Construtor when it is created,
' and whose rows are bound later through either AddSource overload, with the DataTable overload
' converting rows to Formula items first.
Imports MilaLia.Core
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class P30
    Inherits Telerik.Reporting.Report

    Public Sub New(dados As Construtor)
        ' Required for telerik Reporting designer support
        InitializeComponent()

        ' Must follow InitializeComponent, because the report's controls exist only after that
        ' call.
        Utils.SetDadosComuns(Me)

        'Nome da Modalidade
        txtNomeMod.Value = dados.NomeMod

        ' For example, course "A" and "B" produce "A - B".
        txtNomeCursoAnoInicioFim.Value = "{0} - {1}".FormatWith(dados.NomeCurso, dados.AnoInicioFim)
        txtAnoLetivo.Value = dados.AnoLetivo

        txtNomeTurma.Value = dados.NomeTurma
    End Sub

    Public Sub AddSource(items As IEnumerable(Of Formula))
        Me.DataSource = items
    End Sub

    Public Sub AddSource(source As DataTable)
        ' Reuses the enumerable overload, so both overloads end by setting DataSource to Formula
        ' items.
        Call AddSource(source.ToTypedList(Of Formula))
    End Sub

    Public Class Construtor
        Public Property NomeMod As String
        Public Property NomeCurso As String
        Public Property AnoInicioFim As String
        Public Property AnoLetivo As String
        Public Property NomeTurma As String
    End Class
    ''' <summary>
    ''' Item type of the report's DataSource.
    ''' </summary>
    Public Class Formula
        Public Property Aluno As String
        Public Property Data As Date
        Public Property Docente As String
        Public Property Disciplina As String
        Public Property TextoComportamento As String
        Public Property NumProcesso As Integer
    End Class

End Class

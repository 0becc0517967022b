' Builds a Telerik report whose data source is a single Formula object holding header fields and a
' list of student rows. The constructor must run first because it creates Source from its
' arguments. AddRow, AddRows and AddSource all append to the same Dados list through AddRows.
' SetToReport then binds Source to the report.
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data
Namespace Relatorios.Alunos
Partial Public Class FCT01
    Inherits Telerik.Reporting.Report
    Friend Shared valor As String
    Private Source As Formula
    Public Sub New(idrelatorio As String, anoLetivo As String, escola As String, curso As String, Ano As String, Turma As String, OrgaoGestao As String, CargoDC As String, NomeOrgaoGestao As String, NomeDCurso As String, Observacoes As String)
        ' Required for telerik Reporting designer support
        Me.InitializeComponent()
        Utils.SetDadosComuns(Me)

        Me.Source = New Formula() With {
            .IDRelatorio = idrelatorio,
            .AnoLetivo = anoLetivo,
            .Escola = escola,
            .Curso = curso,
            .Ano = Ano,
            .Turma = Turma,
           .OrgaoGestao = OrgaoGestao,
            .CargoDC = CargoDC,
            .NomeOrgaoGestao = NomeOrgaoGestao,
            .NomeDCurso = NomeDCurso,
            .Observacoes = Observacoes
            }
    End Sub
    Public Sub AddRow(ByVal item As Formula.Linha)
        ' Wraps the single item in a one-element array so every addition goes through AddRows.
        Me.AddRows(New Formula.Linha() {item})
    End Sub
    Public Sub AddRows(ByVal items As IEnumerable(Of Formula.Linha))
        Me.Source.Dados.AddRange(items)
    End Sub
    Public Sub AddSource(ByVal source As System.Data.DataTable)
        ' Each DataTable row becomes a Linha through the ToTypedList extension, and the rows are
        ' appended after any already added.
        Me.AddRows(source.ToTypedList(Of Formula.Linha))
    End Sub
    Public Sub SetToReport()
        ' Binding the whole Formula exposes both the header properties and the Dados rows to the
        ' report.
        Me.DataSource = Me.Source
    End Sub
#Region "Formula"
    Public Class Formula
        Public Sub New()
            ' Dados starts as an empty list so AddRange works on a new instance.
            Me.Dados = New List(Of Linha)
        End Sub

        ''' <summary>
        ''' The constructor always overwrites this default with its idrelatorio argument, even when
        ''' that argument is Nothing.
        ''' </summary>
        Public Property IDRelatorio As String = "FCT01"
        Public Property AnoLetivo As String
        Public Property Escola As String
        Public Property Dados As List(Of Linha)
        Public Property Curso As String
        Public Property Ano As String
        Public Property Turma As String
        Public Property OrgaoGestao As String
        Public Property CargoDC As String
        Public Property NomeOrgaoGestao As String
        Public Property NomeDCurso As String
        Public Property Observacoes As String
        Public ReadOnly Property DataImpressao() As String

            Get
                ' This is evaluated on each read, so it gives the time the report reads it, not
                ' the construction time.
                Return DateTime.Now.ToLongStringPortuguese()
            End Get
        End Property

        Public Class Linha
            Public Property NumAluno As String
            Public Property Nome As String
            Public Property Entidade As String
            Public Property Valores As String
            Public Property Extenso As String
        End Class

    End Class
#End Region
End Class
End Namespace

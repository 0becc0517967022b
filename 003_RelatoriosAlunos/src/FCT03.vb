' Builds a student report whose data is one Formula object: header values passed to the
' constructor plus a growing list of student rows. The constructor sets up the designer
' components, applies the shared settings through Utils.SetDadosComuns, and stores the header
' values in the private ReportSource. AddRow, AddSource and AddRows all append rows to that same
' list. SetToReport then assigns the Formula as the report's DataSource.
Option Strict Off
Imports System.Drawing
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Relatorios.Alunos
Partial Public Class FCT03
    Inherits Telerik.Reporting.Report

    Friend Shared valor As String

    Public Sub New(idrelatorio As String, anoLetivo As String, escola As String, curso As String, Ano As String,
                   Turma As String, OrgaoGestao As String, CargoDC As String, NomeOrgaoGestao As String, NomeDCurso As String,
                   Observacoes As String)
        ' Required for telerik Reporting designer support
        InitializeComponent()
        Utils.SetDadosComuns(Me)

        ReportSource = New Formula With {.IDRelatorio = idrelatorio,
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

    Public Sub AddRow(item As Formula.Linha)
        ' Wraps the single row in a one-element array, so every addition goes through AddRows.
        Me.AddRows(New Formula.Linha() {item})
    End Sub

    Public Sub AddRows(items As IEnumerable(Of Formula.Linha))
        ' Appends in the given order without removing duplicates; a Nothing sequence makes
        ' List.AddRange throw ArgumentNullException.
        ReportSource.Dados.AddRange(items)
    End Sub

    Public Sub AddSource(source As DataTable)
        ' Turns each row of the DataTable into a Linha and appends it after any rows already
        ' added.
        AddRows(DataTables.ToTypedList(Of Formula.Linha)(source))
    End Sub

    Public Sub SetToReport()
        ' Binds the single Formula instance, header values and all rows, as the report data.
        DataSource = ReportSource
    End Sub

    Private ReportSource As Formula

#Region "Fórmula"
    Public Class Formula

        ''' <summary>
        ''' The constructor always overwrites this default with its idrelatorio argument, even when
        ''' that argument is Nothing.
        ''' </summary>
        Public Property IDRelatorio As String = "FCT03"

        Public Property AnoLetivo As String
        Public Property Escola As String
        Public Property Dados As New List(Of Linha)
        Public Property Curso As String
        Public Property Ano As String
        Public Property Turma As String

        Public Property OrgaoGestao As String
        Public Property CargoDC As String
        Public Property NomeOrgaoGestao As String
        Public Property NomeDCurso As String
        Public Property Observacoes As String

        Public ReadOnly Property DataImpressao As String
            Get
                ' Computed on every read, so it shows the time the value is read, not the time the
                ' report was built.
                Return DateTime.Now.ToLongStringPortuguese()
            End Get
        End Property

        ''' <summary>
        ''' One student line of the report; every value is held as text.
        ''' </summary>
        Public Class Linha
            Public Property NumAluno As String
            Public Property Nome As String
            Public Property Entidade As String

            Public Property NH As String
            Public Property CE As String
            Public Property CI As String
            Public Property Valores As String
            Public Property Extenso As String
        End Class

    End Class
#End Region

End Class
End Namespace

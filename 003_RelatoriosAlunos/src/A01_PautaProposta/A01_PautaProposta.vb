' Assembles the data behind a Telerik report: the constructor seeds a Formula with school details
' from DadosComuns and course details from a Construtor, rows of Formula.Falta are appended
' through the Add methods, and SetToReport assigns the assembled object to the report as its data
' source.
Imports System.Drawing
Imports Telerik.Reporting, MilaLia.Core.Extensions.Data.DataTables
Imports MilaLia.Core.Extensions
Imports MilaLia.Reporting.Extensions

Namespace Relatorios.Alunos.A01_PautaProposta
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Sub New(preencheConstrutor As Construtor)
        InitializeComponent()
        ' School fields come from the shared DadosComuns, while report id, course, class, period,
        ' school year and Alineas come from the caller's Construtor.
        Me.Source = New Formula() With {
            .NomeEscola = DadosComuns.Escola.Nome,
            .ImagemEscola = DadosComuns.Escola.ImagemCentro,
            .MoradaEscola = DadosComuns.Escola.Morada,
            .TelfEscola = DadosComuns.Escola.Telefone,
            .FaxEscola = DadosComuns.Escola.Fax,
            .EmailEscola = DadosComuns.Escola.Email,
            .IDRelatorio = preencheConstrutor.IDRelatorio,
            .NomeCurso = preencheConstrutor.NomeCurso,
            .Turma = preencheConstrutor.Turma,
            .Periodo = preencheConstrutor.Periodo,
            .AnoLetivo = preencheConstrutor.AnoLetivo,
            .Alineas = preencheConstrutor.Alineas
        }
    End Sub
    Public Sub SetCabecalhoDaTabela(item As Formula.Falta)
        Utils.FillPropertiesValues(item, Me.Source.Faltas, Nothing)
    End Sub
    Public Sub AddRow(item As Formula.Falta)
        ' Wraps the item in a one-element array so single and bulk additions share one AddRange
        ' path.
        AddRows({item})
    End Sub
    Public Sub AddRows(items As IEnumerable(Of Formula.Falta))
        ' Appends in the given order; repeated calls accumulate rows and duplicates are kept.
        Me.Source.Faltas.AddRange(items)
    End Sub
    Public Sub AddSource(source As DataTable)
        ' Each DataTable row is converted to a Falta by ToTypedList before being appended.
        AddRows(source.ToTypedList(Of Formula.Falta))
    End Sub
    Public Sub SetToReport()
        Me.DataSource = Me.Source
    End Sub

End Class

Public Class Construtor
    Public Property ImagemEscola As Image
    Public Property NomeEscola As String
    Public Property MoradaEscola As String
    Public Property IDRelatorio As String
    Public Property TelfEscola As String
    Public Property FaxEscola As String
    Public Property EmailEscola As String
    Public Property Alineas As String
    Public Property NomeCurso As String
    Public Property AnoLetivo As String
    Public Property Periodo As String
    Public Property Turma As String
End Class
End Namespace

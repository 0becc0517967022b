' Builds a Telerik student report. The constructor fills the school year and report ID header
' fields. An AddSource overload then binds Formula rows to the student table and writes a total
' count. The DataTable overload converts its rows and delegates to the typed overload.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos
Partial Public Class CC01
    Inherits Telerik.Reporting.Report

    Public Sub New(dados As Construtor)

        InitializeComponent()

        Utils.SetDadosComuns(Me)

        txtAnoLetivoAnoTurma.Value = "{0}".FormatWith(dados.AnoLetivo)
        txtIDRelatorio.Value = dados.IDRelatorio

    End Sub


    Public Class Source
        Public Property DataSource As List(Of Formula)
        Public Property MostraSegundaTabela As Boolean
        Public Property MostraTerceiraTabela As Boolean
    End Class

    Public Class Construtor
        ''' <summary>
        ''' Defaults to "CC01" unless the caller sets another ID.
        ''' </summary>
        Property IDRelatorio As String = "CC01"
        Property AnoLetivo As String
    End Class

    Public Class Formula
        Public Property Nome As String
        Public Property Processo As String
        Public Property Turma As String
        Public Property Documento As String
        Public Property Validade As String
        Public Property Situacao As String


    End Class

    Public Sub AddSource(items As IEnumerable(Of Formula))
        Me.tblAlunos.DataSource = items
        ' Counts the bound sequence, so three items display "3 alunos".
        txtTotalAlunos.Value = items.Count & " alunos"
    End Sub

    Public Sub AddSource(source As DataTable)
        ' Maps the DataTable rows into Formula objects first, so the count and binding follow one
        ' path.
        Me.AddSource(DataTables.ToTypedList(Of Formula)(source))
    End Sub

End Class

End Namespace

' Fills the report's header fields from a Construtor and binds Formula rows, given directly or
' converted from a DataTable, as its data source.
Imports MilaLia.Core
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos
Partial Public Class EB157
    Inherits Telerik.Reporting.Report

    Public Sub New(ByVal dados As Construtor)
        InitializeComponent()

        Call Utils.SetDadosComuns(Me)

        ' Puts the school year and class on two lines, the year first, then a line break, then the
        ' class.
        txtAnoLetivoTurma.Value = "{0}{1}{2}".FormatWith(dados.AnoLetivo, vbNewLine, dados.Turma)
        txtDia.Value = dados.Dia
        txtHora.Value = dados.Hora
        txtIDRelatorio.Value = dados.IDRelatorio
    End Sub

    Public Sub AddSource(ByVal items As IEnumerable(Of Formula))
        Me.DataSource = items
    End Sub

    Public Sub AddSource(ByVal source As DataTable)
        ' Converts the table to Formula rows and reuses the list overload, so both sources bind
        ' the same way.
        Call AddSource(source.ToTypedList(Of Formula))
    End Sub

    Public Class Construtor
        ''' <summary>
        ''' Defaults to this report's own code unless the caller sets another.
        ''' </summary>
        Public Property IDRelatorio As String = "EB157"
        Public Property Dia As String
        Public Property Hora As String
        Public Property AnoLetivo As String
        Public Property Turma As String
    End Class

    Public Class Formula
        Public Property NProcesso As String
        Public Property Nome As String
    End Class
End Class
End Namespace

' Builds a Telerik report of assessment criteria. The constructor fills the header fields from a
' Construtor. SetToSubTabelaCriteriosAvaliacao then appends one group per Dados entry, each
' holding a subreport table built from that entry. Dados and its nested Criterio carry the values
' passed to each subreport.
Imports MilaLia.Core.Extensions
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports Relatorios.Alunos.Utils
Imports MilaLia.Core

Namespace Relatorios.Alunos
Partial Public Class EB208_CriteriosAvaliacao
    Inherits Telerik.Reporting.Report

    Public Sub New(dados As Construtor)
        InitializeComponent()
        SetDadosComuns(Me)

        ' Joins year and class with a dash, so AnoLetivo "A" and NomeTurma "B" give "A - B".
        Me.txtAnoLetivoTurma.Value = "{0} - {1}".FormatWith(dados.AnoLetivo, dados.NomeTurma)

        Me.txtIDRelatorio.Value = dados.IDRelatorio
    End Sub

    ''' <summary>
    ''' Appends groups in list order; an empty list adds nothing, and a second call adds more groups
    ''' after the existing ones.
    ''' </summary>
    Public Sub SetToSubTabelaCriteriosAvaliacao(ByVal dados As List(Of Dados))
        For Each d As Dados In dados
            Dim _report = New Subreport_TabelaCriteriosAvaliacao
            Dim _subreport = New SubReport
            _subreport.Width = New Unit(10, UnitType.Cm)
            ' The inner report is filled before SetSubReport links it to its 10 cm wrapper.
            _report.SetToReport(d)
            SetSubReport(_subreport, _report)

            Dim _group = New Group
            Dim _groupHeader As New GroupHeaderSection
            ' A new GUID on each pass keeps every header section's name distinct.
            _groupHeader.Name = "groupHeaderSection" + Guid.NewGuid.ToString

            _groupHeader.Items.Add(_subreport)
            _group.GroupHeader = _groupHeader
            ' The header goes into the report's Items as well as into its group.
            Items.Add(_groupHeader)
            Groups.Add(_group)
        Next
    End Sub

#Region " Builder "

    Public Class Construtor
        Public Property IDRelatorio As String
        Public Property AnoLetivo As String
        Public Property NomeTurma As String
    End Class

#End Region

    ''' <summary>
    ''' Class queguarda os dados necessários 
    ''' </summary>
    Public Class Dados


        Public Sub New()
            ' Both members start non-null, so callers can add criteria without creating the list
            ' first.
            Organizacao = New Enums.Organizacao
            Criterios = New List(Of Dados.Criterio)
        End Sub

        Public Property IsEnsinoBasico As Boolean
        Public Property Disciplina As String
        Public Property Modulo As String
        Public Property Organizacao As Enums.Organizacao
        Public Property Criterios As List(Of Dados.Criterio)

        Public Class Criterio

            Public Property Dominio As String
            Public Property InstrumentoDeAvaliacao As String
            Public Property IntervaloDeDatas As String
            Public Property Peso1 As Double
            Public Property Peso2 As Double
            Public Property Peso3 As Double
            Public Property Peso4 As Double
        End Class
    End Class

End Class
End Namespace

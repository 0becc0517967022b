' Builds a Telerik periodic monitoring report for one class group. The constructor fills the
' header text boxes from a Construtor object, hides the footer when there are no notes, and binds
' Table1 to a list of Formula rows. Each Formula carries either sub-table lines or plain
' observations. GetCtrl turns one row's content into a subreport source.
Imports Relatorios.Common

Partial Public Class P125_Moita
    Inherits Telerik.Reporting.Report
    Public Class Construtor
        Public Property AnoLetivo As String
        Public Property NomeCurso As String
        Public Property NomeTurma As String
        Public Property Mes As String
        Public Property Notas As String
        Sub New(anoLetivo As String, nomeCurso As String, nomeTurma As String, mes As String, notas As String)
            Me.AnoLetivo = anoLetivo
            Me.NomeCurso = nomeCurso
            Me.NomeTurma = nomeTurma
            Me.Mes = mes
            Me.Notas = notas
        End Sub
    End Class
    Public Class Formula
        Public Property Indicador As String
        Public Property IndicadorExtra As String
        Public Property Dados As String
        Public Property Observacoes As String
        ''' <summary>
        ''' Starts as an empty list, so rows built with the observations constructor have no lines
        ''' and GetCtrl falls back to SubObservacoes.
        ''' </summary>
        Public Property LinhasTabela As New List(Of SubTabelaP087.Formula)
        Sub New(indicador As String, indicadorExtra As String, dados As String, observacoes As String)
            Me.Indicador = indicador
            Me.IndicadorExtra = indicadorExtra
            Me.Dados = dados
            Me.Observacoes = observacoes
        End Sub
        ''' <summary>
        ''' Observacoes stays Nothing here, and a Nothing list would make GetCtrl fail when it calls
        ''' Any().
        ''' </summary>
        Sub New(indicador As String, indicadorExtra As String, dados As String, linhasTabela As List(Of SubTabelaP087.Formula))
            Me.Indicador = indicador
            Me.IndicadorExtra = indicadorExtra
            Me.Dados = dados
            Me.LinhasTabela = linhasTabela
        End Sub
    End Class
    Public Sub New(dados As Construtor, dadosTabela As List(Of Formula))
        MyBase.New()
        'This call is required by the designer.
        InitializeComponent()
        Utils.SetDadosComuns(Me)
        'Add any initialization after the InitializeComponent() call.
        Me.txtTitulo.Value = $"Relatório de Acompanhamento Periódico {dados.AnoLetivo}"
        txtCurso.Value = $"Curso: {dados.NomeCurso}"
        txtTurma.Value = $"Turma: {dados.NomeTurma}"
        txtMes.Value = dados.Mes

        ' Notes that are blank or only whitespace remove the whole footer section instead of
        ' leaving an empty box.
        If (String.IsNullOrWhiteSpace(dados.Notas)) Then
            MyBase.Report.Items.Remove(ReportFooterSection1)
        Else
            txtNotas.Value = dados.Notas
        End If

        Table1.DataSource = dadosTabela
    End Sub
#Region "Methods"
    Public Shared Function GetValue(ByVal val As String) As String
        Return Utils.ToHtml(val)
    End Function
    Public Shared Function GetCtrl(observacoes As String, linhasTabela As List(Of SubTabelaP087.Formula)) As Telerik.Reporting.InstanceReportSource
        Dim subReport As Telerik.Reporting.Report
        ' A row with two sub-table lines gets SubTabelaP087, and a row with an empty list gets
        ' SubObservacoes built from its observations text.
        If (linhasTabela.Any()) Then
            subReport = New SubTabelaP087(linhasTabela)
        Else
            subReport = New SubObservacoes(observacoes)
        End If
        Dim reportSource = New Telerik.Reporting.InstanceReportSource
        reportSource.ReportDocument = subReport
        Return reportSource
    End Function
#End Region

End Class

' Builds a Telerik report. Its header text boxes are filled from the strings in a Construtor
' object, and its body is bound to a Formula object held in Source. Callers construct the report,
' append rows and signatures with AddSource, and can pass column headers through
' SetCabecalhoDaTabela. They then call SetToReport to make Source the report's DataSource.
Imports System
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Partial Public Class EFA025
    Inherits Telerik.Reporting.Report

    Private WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    Private WithEvents txtEFA As Telerik.Reporting.TextBox
    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Private WithEvents Shape4 As Telerik.Reporting.Shape
    Private WithEvents Shape7 As Telerik.Reporting.Shape
    Private WithEvents pbLogoRodape As Telerik.Reporting.PictureBox
    Private WithEvents txtEscolaLicenciada As Telerik.Reporting.TextBox
    Private WithEvents txtEmpresa As Telerik.Reporting.TextBox
    Private WithEvents txtNomeMod As Telerik.Reporting.TextBox

    ' Construtor
    Public Class Construtor

        Public Property Curso As String

        Public Property DataFim As String

        Public Property DataInicio As String

        Public Property NomeTurma As String

        Public Property NomeMod As String

        Public Property Empresa As String

        Public Property EscolaLicenciada As String

        Public Property DataDeXaY As String

        Public Property Escola As String

        Public Property NomeEscola As String

        Public Property AnoLetivo As String

        Public Property Periodo As String

        Public Property CargoDireccao As String

        Public Property LocalidadeEscola As String

        Public Property NomeCurso As String

        Public Property AnoInicioFim As String

        Public Property Periodo2 As String

        Public Property TituloDT As String

        Public Property TituloRelatorio As String

    End Class

    ' Variaveis

    ' Construtor
    Public Sub New(dados As Construtor)

        ' Chama metodo de InicializeComponents
        InitializeComponent()

        ' Source starts empty here so that later AddSource calls have lists to append to.
        Source = New Formula()

        ' Seta dados comuns para o componentes
        Utils.SetDadosComuns(Me)

        ' Seta valores 1*
        txtAnoFim.Value = dados.DataFim
        txtAnoInicio.Value = dados.DataInicio
        txtTurma.Value = dados.NomeTurma
        txtDisciplina.Value = dados.Curso
        txtNomeMod.Value = dados.NomeMod

        ' Seta valores 2*
        txtEscolaLicenciada.Value = dados.EscolaLicenciada
        txtEmpresa.Value = dados.Empresa
        txtDataDeXaY.Value = dados.DataDeXaY
        txtNomeEscola.Value = dados.Escola

    End Sub

    Public Sub SetCabecalhoDaTabela(c As Cabecalho)

        ' Passes the header object together with the current ListaDados list itself, not a copy,
        ' so it sees whatever rows the list holds at the time of the call.
        Utils.FillPropertiesValues(Of Cabecalho, Formula.Dados)(c, Source.ListaDados, Nothing)

    End Sub

    ''' <summary>
    ''' Rows and signatures are appended, so repeated calls accumulate them, while the mediator and
    ''' date strings keep only the last call's values.
    ''' </summary>
    Public Sub AddSource(items As List(Of Formula.Dados), assinaturas As List(Of Formula.Assinatura), Mediador As String, DataMediador As String, DataProfessor As String)
        Source.ListaDados.AddRange(items)
        Source.Assinaturas.AddRange(assinaturas)
        Source.DataMediador = DataMediador
        Source.DataProfessor = DataProfessor
        Source.Mediador = Mediador
    End Sub

    Public Sub SetToReport()
        ' The constructor leaves DataSource unset, so the report has no data until this is called.
        DataSource = Source
    End Sub

    ''' <summary>
    ''' Shows "--" for a blank value. In VB, Nothing compares equal to "", so VerificaValor(Nothing)
    ''' also gives "--", while "Turma A" comes back unchanged.
    ''' </summary>
    Public Shared Function VerificaValor(source As String) As String

        If source = "" Then
            Return "--"
        Else
            Return source
        End If

    End Function

End Class

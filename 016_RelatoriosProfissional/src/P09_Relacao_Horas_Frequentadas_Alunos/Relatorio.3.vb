' Builds a Telerik report listing the hours students attended. The constructor fills the header
' text boxes from a Construtor and gives the report a fresh Formula as Source. The caller then
' sets column headings with SetCabecalhoDaTabela and appends rows with AddSource, which takes
' either typed items or a DataTable. SetToReport then binds Source as the report's DataSource.
' VerificaT and VerificaDados are shared helpers that turn a Double into text through Utils.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Namespace P09_Relacao_Horas_Frequentadas_Alunos
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Private WithEvents txtDisc14 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc15 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc16 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc17 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc18 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc19 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc20 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc21 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc22 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc23 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc24 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc25 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc26 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc27 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc28 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc29 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc30 As Telerik.Reporting.TextBox
    Private WithEvents txtRelacaoHoras As Telerik.Reporting.TextBox
    Private WithEvents txtEscolaLicenciada As Telerik.Reporting.TextBox
    Private WithEvents txtEmpresa As Telerik.Reporting.TextBox
    Private WithEvents txtNomeMod As Telerik.Reporting.TextBox
    Private WithEvents pbLogoMinTrabalho As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoSoMinEducacao As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoSoMinTrabalho As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoMinEducacao As Telerik.Reporting.PictureBox
    Private WithEvents txtNomeTurma As Telerik.Reporting.TextBox
    Private WithEvents txtAnoLetivo As Telerik.Reporting.TextBox
    Private WithEvents txtDataXaY As Telerik.Reporting.TextBox

    Public Sub New(dados As Construtor)
        'Required for telerik Reporting designer support
        InitializeComponent()

        'Definindo novas configurações

        Source = New Formula
        ' InitializeComponent must run before any assignment here, because the text boxes are only
        ' created there. Each instance gets its own Formula, so rows added through AddSource stay
        ' with this report.
        Utils.SetDadosComuns(Me)

        ' Joins course name and start/end years with a dash; for example "Mecânica" and "A/B" give
        ' "Mecânica - A/B".
        txtCursoAnoIF.Value = "{0} - {1}".FormatWith(dados.NomeCurso, dados.AnoInicioFim)

        ' FaltasRecuperadas is appended after the fixed title text, separated by one space.
        txtRelacaoHoras.Value = "Relação das Horas Frequentadas pelos Alunos {0}".FormatWith(dados.FaltasRecuperadas)

        txtAnoLetivo.Value = dados.AnoLetivo
        txtNomeTurma.Value = dados.NomeTurma

        txtDataXaY.Value = dados.DataDeXaY
        txtNomeMod.Value = dados.NomeMod
        txtEscolaLicenciada.Value = dados.EscolaLicenciada

    End Sub


    ''' <summary>
    ''' Carries the header strings, which only the constructor reads, each into its own text box.
    ''' </summary>
    Public Class Construtor
        Property NomeCurso As String
        Property AnoInicioFim As String
        Property NomeMod As String
        Property AnoLetivo As String
        Property DataDeXaY As String
        Property NomeTurma As String
        Property FaltasRecuperadas As String
        Property EscolaLicenciada As String
    End Class
    Partial Public Class NomeDisciplina
        ''' <summary>
        ''' Each DiscN holds the heading text for column N of the table and is copied into the
        ''' matching txtDiscN by SetCabecalhoDaTabela.
        ''' </summary>
        Property Disc1 As String
        Property Disc2 As String
        Property Disc3 As String
        Property Disc4 As String
        Property Disc5 As String
        Property Disc6 As String
        Property Disc7 As String
        Property Disc8 As String
        Property Disc9 As String
        Property Disc10 As String
        Property Disc11 As String
        Property Disc12 As String
        Property Disc13 As String
        Property Disc14 As String
        Property Disc15 As String
        Property Disc16 As String
        Property Disc17 As String
        Property Disc18 As String
        Property Disc19 As String
        Property Disc20 As String
        Property Disc21 As String
        Property Disc22 As String
        Property Disc23 As String
        Property Disc24 As String

    End Class

    ''' <summary>
    ''' Copies every heading into its text box by position, so the Nth heading always lands in the
    ''' Nth column.
    ''' </summary>
    Public Sub SetCabecalhoDaTabela(disciplina As NomeDisciplina)
        txtDisc1.Value = disciplina.Disc1
        txtDisc2.Value = disciplina.Disc2
        txtDisc3.Value = disciplina.Disc3
        txtDisc4.Value = disciplina.Disc4
        txtDisc5.Value = disciplina.Disc5
        txtDisc6.Value = disciplina.Disc6
        txtDisc7.Value = disciplina.Disc7
        txtDisc8.Value = disciplina.Disc8
        txtDisc9.Value = disciplina.Disc9
        txtDisc10.Value = disciplina.Disc10

        txtDisc11.Value = disciplina.Disc11
        txtDisc12.Value = disciplina.Disc12
        txtDisc13.Value = disciplina.Disc13
        txtDisc14.Value = disciplina.Disc14
        txtDisc15.Value = disciplina.Disc15
        txtDisc16.Value = disciplina.Disc16
        txtDisc17.Value = disciplina.Disc17
        txtDisc18.Value = disciplina.Disc18
        txtDisc19.Value = disciplina.Disc19
        txtDisc20.Value = disciplina.Disc20

        txtDisc21.Value = disciplina.Disc21
        txtDisc22.Value = disciplina.Disc22
        txtDisc23.Value = disciplina.Disc23
        txtDisc24.Value = disciplina.Disc24
        txtDisc25.Value = disciplina.Disc25

        txtDisc26.Value = disciplina.Disc26
        txtDisc27.Value = disciplina.Disc27
        txtDisc28.Value = disciplina.Disc28
        txtDisc29.Value = disciplina.Disc29
        txtDisc30.Value = disciplina.Disc30

        ' Forces the group footer visible once a fifteenth heading has content. Nothing here sets
        ' it back to False, so with Disc15 blank the footer keeps whatever visibility the designer
        ' gave it.
        If Not disciplina.Disc15.NullOrWhiteSpace Then
            GroupFooterSection1.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' For Excel output, this hides the school name, course line, shapes and both logos before
    ''' adding rows. A later call with False does not show them again.
    ''' </summary>
    Public Overloads Sub AddSource(items As IEnumerable(Of Formula.Dados), ParaExcel As Boolean)
        If ParaExcel Then
            txtNomeEscola.Visible = False
            txtCursoAnoIF.Visible = False
            Shape1.Visible = False
            Shape2.Visible = False
            pbLogoDireita.Visible = False
            pbLogoEsquerda.Visible = False
        End If

        ' AddRange appends rather than replaces, so repeated calls build up rows in order.
        Source.ListaDados.AddRange(items)

    End Sub
    Public Overloads Sub AddSource(items As DataTable, ParaExcel As Boolean)
        ' Converts the table rows to Formula.Dados with ToTypedList and then delegates, so both
        ' overloads share the Excel handling.
        AddSource(items.ToTypedList(Of Formula.Dados)(), ParaExcel)
    End Sub

    ''' <summary>
    ''' Call this after every AddSource call, since the report only sees Source once it is assigned
    ''' here.
    ''' </summary>
    Public Sub SetToReport()
        DataSource = Source
    End Sub

    ''' <summary>
    ''' Passes the value to Utils with True and returns its text unchanged.
    ''' </summary>
    Public Shared Function VerificaT(source As Double) As String
        Return Utils.DoubleToStringPreencheVazio(source, True)
    End Function
    Public Shared Function VerificaDados(source As Double) As String
        ' Formats the value to two decimals through Utils, then turns every point into a comma;
        ' for example "3.50" becomes "3,50".
        Return Utils.DoubleToStringPreencheVazio2CasasDecimais(source, True).Replace(".", ",")
    End Function
End Class
End Namespace

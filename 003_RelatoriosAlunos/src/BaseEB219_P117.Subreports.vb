Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos
' The layouts BaseEB219_P117 creates and no file holds. Each takes the same rows as the variant
' beside it that has a designer, so it is that variant's layout: P117a for the vocational ones,
' EB219b for the regular ones.
Public Class P117
    Inherits P117a
End Class

Public Class P117b
    Inherits P117a
End Class

Public Class P117c
    Inherits P117a
End Class

Public Class P117e
    Inherits P117a
End Class

Public Class EB219
    Inherits EB219b
End Class

Public Class EB219a
    Inherits EB219b
End Class

Public Class EB219c
    Inherits EB219b
End Class

Public Class EB219d
    Inherits EB219b
End Class

Public Class EB219e
    Inherits EB219b
End Class

''' <summary>
''' Absences still to be made up: the pupil and class on top, then one line per absence.
''' </summary>
Public Class Sub_FaltasJustificadasPorRepor
    Inherits Telerik.Reporting.Report
    Implements IBaseSubEB219_P117(Of BaseEB219_P117.Formula.FaltaJustificadaPorRepor)

    ''' <summary>
    ''' The pupil and class boxes sit in the report header, so they print once above the rows.
    ''' AddRows gives them fixed values rather than field expressions.
    ''' </summary>
    Friend WithEvents reportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents txtNomeAluno As Telerik.Reporting.TextBox
    Friend WithEvents txtNomeTurma As Telerik.Reporting.TextBox
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    ''' <summary>
    ''' Each detail box reads a same-named property from the current item of DataSource, so every
    ''' row shows one FaltaJustificadaPorRepor.
    ''' </summary>
    Friend WithEvents txtDataFalta As Telerik.Reporting.TextBox
    Friend WithEvents txtDisciplina As Telerik.Reporting.TextBox
    Friend WithEvents txtNumTempos As Telerik.Reporting.TextBox
    Friend WithEvents txtModulo As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Builds the layout before any data arrives. The report is named after its runtime type, so
    ''' Sub_FaltasInjustificadasPorRepor carries its own name.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.reportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection With {.Name = "reportHeaderSection1"}
        Me.txtNomeAluno = New Telerik.Reporting.TextBox With {.Name = "txtNomeAluno"}
        Me.txtNomeTurma = New Telerik.Reporting.TextBox With {.Name = "txtNomeTurma"}
        Me.detail = New Telerik.Reporting.DetailSection With {.Name = "detail"}
        Me.txtDataFalta = New Telerik.Reporting.TextBox With {.Name = "txtDataFalta", .Value = "= Fields.DataFalta"}
        Me.txtDisciplina = New Telerik.Reporting.TextBox With {.Name = "txtDisciplina", .Value = "= Fields.Disciplina"}
        Me.txtNumTempos = New Telerik.Reporting.TextBox With {.Name = "txtNumTempos", .Value = "= Fields.NumTempos"}
        Me.txtModulo = New Telerik.Reporting.TextBox With {.Name = "txtModulo", .Value = "= Fields.Modulo"}
        Me.reportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtNomeAluno, Me.txtNomeTurma})
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtDataFalta, Me.txtDisciplina, Me.txtNumTempos, Me.txtModulo})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.reportHeaderSection1, Me.detail})
        Me.Name = Me.GetType().Name
    End Sub

    ''' <summary>
    ''' Wraps the item in a one-element array and goes through AddRows. Because AddRows replaces
    ''' DataSource, calling AddRow twice leaves only the second item.
    ''' </summary>
    Public Sub AddRow(ByVal item As BaseEB219_P117.Formula.FaltaJustificadaPorRepor, ByVal nomeAluno As String, ByVal nomeTurma As String) Implements IBaseSubEB219_P117(Of BaseEB219_P117.Formula.FaltaJustificadaPorRepor).AddRow
        AddRows({item}, nomeAluno, nomeTurma)
    End Sub

    ''' <summary>
    ''' Stores the sequence itself as DataSource, and each call replaces the previous data. The
    ''' header strings are the same for every row, so one call should cover one pupil.
    ''' </summary>
    Public Sub AddRows(ByVal items As IEnumerable(Of BaseEB219_P117.Formula.FaltaJustificadaPorRepor), ByVal nomeAluno As String, ByVal nomeTurma As String) Implements IBaseSubEB219_P117(Of BaseEB219_P117.Formula.FaltaJustificadaPorRepor).AddRows
        Me.DataSource = items
        Me.txtNomeAluno.Value = nomeAluno
        Me.txtNomeTurma.Value = nomeTurma
    End Sub

    ''' <summary>
    ''' Turns the table into typed items through the imported ToTypedList extension, then takes the
    ''' same path as AddRows.
    ''' </summary>
    Public Sub AddSourceMedidasCorrelativas(ByVal source As DataTable, ByVal nomeAluno As String, ByVal nomeTurma As String) Implements IBaseSubEB219_P117(Of BaseEB219_P117.Formula.FaltaJustificadaPorRepor).AddSourceMedidasCorrelativas
        AddRows(source.ToTypedList(Of BaseEB219_P117.Formula.FaltaJustificadaPorRepor)(), nomeAluno, nomeTurma)
    End Sub
End Class

''' <summary>
''' Unjustified absences have the same fields, so they print in the same layout.
''' </summary>
Public Class Sub_FaltasInjustificadasPorRepor
    Inherits Sub_FaltasJustificadasPorRepor
End Class

''' <summary>
''' Header of the regular courses: the school's name and logos, filled by SetDadosComuns.
''' </summary>
Public Class CabecalhoRegular
    Inherits Telerik.Reporting.Report

    Friend WithEvents reportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Friend WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Friend WithEvents pbLogoDireita As Telerik.Reporting.PictureBox

    ''' <summary>
    ''' Builds the sections inline instead of through InitializeComponent.
    ''' </summary>
    Public Sub New()
        Me.reportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection With {.Name = "reportHeaderSection1"}
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox With {.Name = "pbLogoEsquerda"}
        Me.txtNomeEscola = New Telerik.Reporting.TextBox With {.Name = "txtNomeEscola"}
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox With {.Name = "pbLogoDireita"}
        Me.reportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pbLogoEsquerda, Me.txtNomeEscola, Me.pbLogoDireita})
        Me.Items.Add(Me.reportHeaderSection1)
        ' A fixed literal, so a subclass would still be named CabecalhoRegular.
        Me.Name = "CabecalhoRegular"
        ' Runs last, once the name box and both picture boxes exist and sit in the header.
        Utils.SetDadosComuns(Me)
    End Sub
End Class
End Namespace

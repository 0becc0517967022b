' Builds a Telerik report listing absences per module for each student, with a header filled from
' a Construtor object passed to the constructor. The constructor creates the Formula data holder,
' builds the controls, applies shared settings through Utils, then writes course, module, period,
' subject and class values and hides the licensing lines when asked. Rows gather in
' Source.MapaFaltasModulos through AddRow, AddRows or AddSource. SetToReport then binds Source as
' the report's DataSource, so it belongs after the rows are added.
Imports MilaLia.Core.Extensions.Data

Namespace P112
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Friend WithEvents TextBox130 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox152 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox172 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox146 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox163 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox142 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox169 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox155 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox143 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox148 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox151 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox158 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox161 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox164 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox167 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox157 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox170 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox173 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox176 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox179 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox160 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox193 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox199 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox205 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox208 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox175 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox185 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox181 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox188 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox191 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox184 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox194 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox197 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox200 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox203 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox187 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox196 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox202 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox206 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox209 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox190 As Telerik.Reporting.TextBox
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents TextBox78 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox79 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox80 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The constructor writes to txtNomeMod and hides txtEmpresa and txtEscolaLicenciada when
    ''' licensing is not shown.
    ''' </summary>
    Private WithEvents pbLogoRodape As Telerik.Reporting.PictureBox
    Private WithEvents txtEscolaLicenciada As Telerik.Reporting.TextBox
    Private WithEvents txtEmpresa As Telerik.Reporting.TextBox
    Private WithEvents txtNomeMod As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents PageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    ''' <summary>
    ''' Holds the row list behind the report. It is created first in the constructor, so the Add
    ''' methods can be called on any constructed report.
    ''' </summary>
    Private Source As Formula

    Sub New(dados As Construtor)
        Me.Source = New Formula()
        InitializeComponent()

        ' Runs after InitializeComponent, so every control already exists when the report is
        ' passed in, and the header values written next are set after it.
        Utils.SetDadosComuns(Me)


        ' With NomeCurso "X" and AnoInicioFim "Y" the box shows "X - Y".
        Me.txtNomeCursoAnoInicioFim.Value = MilaLia.Core.Extensions.StringExt.FormatWith("{0} - {1}", dados.NomeCurso, dados.AnoInicioFim)
        Me.txtNomeMod.Value = dados.NomeMod
        Me.txtDataDeXaY.Value = dados.DataDeXaY
        Me.txtDisciplina.Value = dados.Disciplina
        Me.txtNomeTurma.Value = dados.NomeTurma

        ' MostraLicenciamento defaults to False, so licensing is hidden unless the caller sets it
        ' to True; otherwise both boxes keep their designer visibility.
        If Not dados.MostraLicenciamento Then
            Me.txtEmpresa.Visible = False
            Me.txtEscolaLicenciada.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Plain carrier for the header values. Any string left unset stays Nothing when copied into
    ''' its text box.
    ''' </summary>
    Class Construtor
        Property MostraLicenciamento As Boolean

        Property NomeCurso As String
        Property AnoInicioFim As String

        Property NomeMod As String
        Property NomeTurma As String
        Property Disciplina As String
        Property DataDeXaY As String
    End Class
    Partial Class Formula
        ''' <summary>
        ''' The New initializer gives each Formula its own empty list, so Add and AddRange never
        ''' meet Nothing.
        ''' </summary>
        Property MapaFaltasModulos As New System.Collections.Generic.List(Of FaltasModulosAluno)
    End Class

    Sub AddRow(item As Formula.FaltasModulosAluno)
        Me.Source.MapaFaltasModulos.Add(item)
    End Sub
    Sub AddRows(items As IEnumerable(Of Formula.FaltasModulosAluno))
        Me.Source.MapaFaltasModulos.AddRange(items)
    End Sub
    Sub AddSource(source As System.Data.DataTable)
        ' Converts the table's rows to FaltasModulosAluno items and appends them after any rows
        ' already added, without replacing them.
        Me.AddRows(source.ToTypedList(Of Formula.FaltasModulosAluno))
    End Sub
    Sub SetToReport()
        ' Binds the whole Formula object rather than the list, so report bindings reach the rows
        ' through its MapaFaltasModulos property.
        Me.DataSource = Me.Source
    End Sub


End Class
End Namespace

' Builds a Telerik report whose page header comes from a Construtor object and whose detail rows
' come from a list of Formula records. The constructor calls InitializeComponent, then
' Utils.SetDadosComuns, then copies each Construtor string into its text box. The caller must then
' pass the rows to one of the AddSource overloads. The DataTable overload converts its rows to
' Formula objects and hands them to the list overload, which sets the report's DataSource.
Imports Telerik.Reporting.Drawing
Imports Telerik.Reporting
Imports MilaLia.Reporting
Imports MilaLia.Core
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data


Partial Public Class P66A
    Inherits Telerik.Reporting.Report

    Private WithEvents TextBox7 As Telerik.Reporting.TextBox
    Private WithEvents TextBox8 As Telerik.Reporting.TextBox
    Private WithEvents TextBox9 As Telerik.Reporting.TextBox
    Private WithEvents TextBox21 As Telerik.Reporting.TextBox
    Private WithEvents txtDadosTotal As Telerik.Reporting.TextBox
    Private WithEvents TextBox22 As Telerik.Reporting.TextBox
    Private WithEvents pbLogoMinTrabalho As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoSoMinEducacao As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoSoMinTrabalho As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoMinEducacao As Telerik.Reporting.PictureBox

    ''' <summary>
    ''' InitializeComponent has to run first, because it creates the text boxes that the lines below
    ''' write to. SetDadosComuns runs before the header values are assigned, so if it sets any of
    ''' the same boxes, these assignments replace its values.
    ''' </summary>
    Public Sub New(dados As P66A.Construtor)
        InitializeComponent()
        Utils.SetDadosComuns(Me)
        ' The two values are joined by " - ". For example, NomeCurso "Informática" and
        ' AnoInicioFim "A/B" give "Informática - A/B".
        Me.txtNomeCursoAnoInicioFim.Value = "{0} - {1}".FormatWith(dados.NomeCurso, dados.AnoInicioFim)
        ' The property name Disiciplina is spelled this way in Construtor, so both places must
        ' change together.
        Me.txtRegistoPresencasDisciplina.Value = "Registo de Presenças - {0}".FormatWith(dados.Disiciplina)
        Me.txtNomeMod.Value = dados.NomeMod
        Me.txtNomeTurma.Value = dados.NomeTurma
        Me.txtAnoLetivoMes.Value = "{0} - {1}".FormatWith(dados.AnoLetivo, dados.Mes)
        ' The twelve numbered slots are filled index for index from Aula, Dia and Modulo. A
        ' property left unset reaches its box as Nothing, so that column header shows blank.
        Me.txtAula1.Value = dados.Aula1
        Me.txtAula2.Value = dados.Aula2
        Me.txtAula3.Value = dados.Aula3
        Me.txtAula4.Value = dados.Aula4
        Me.txtAula5.Value = dados.Aula5
        Me.txtAula6.Value = dados.Aula6
        Me.txtAula7.Value = dados.Aula7
        Me.txtAula8.Value = dados.Aula8
        Me.txtAula9.Value = dados.Aula9
        Me.txtAula10.Value = dados.Aula10
        Me.txtAula11.Value = dados.Aula11
        Me.txtAula12.Value = dados.Aula12
        Me.txtDia1.Value = dados.Dia1
        Me.txtDia2.Value = dados.Dia2
        Me.txtDia3.Value = dados.Dia3
        Me.txtDia4.Value = dados.Dia4
        Me.txtDia5.Value = dados.Dia5
        Me.txtDia6.Value = dados.Dia6
        Me.txtDia7.Value = dados.Dia7
        Me.txtDia8.Value = dados.Dia8
        Me.txtDia9.Value = dados.Dia9
        Me.txtDia10.Value = dados.Dia10
        Me.txtDia11.Value = dados.Dia11
        Me.txtDia12.Value = dados.Dia12
        Me.txtModulo1.Value = dados.Modulo1
        Me.txtModulo2.Value = dados.Modulo2
        Me.txtModulo3.Value = dados.Modulo3
        Me.txtModulo4.Value = dados.Modulo4
        Me.txtModulo5.Value = dados.Modulo5
        Me.txtModulo6.Value = dados.Modulo6
        Me.txtModulo7.Value = dados.Modulo7
        Me.txtModulo8.Value = dados.Modulo8
        Me.txtModulo9.Value = dados.Modulo9
        Me.txtModulo10.Value = dados.Modulo10
        Me.txtModulo11.Value = dados.Modulo11
        Me.txtModulo12.Value = dados.Modulo12
        ' TotalDados is shown without any formatting, so the caller must supply the finished text.
        Me.txtDadosTotal.Value = dados.TotalDados

    End Sub

    ''' <summary>
    ''' This replaces any source set earlier. The report binds each Formula in the sequence as one
    ''' detail row.
    ''' </summary>
    Public Sub AddSource(items As IEnumerable(Of Formula))
        Me.DataSource = items
    End Sub

    ''' <summary>
    ''' The DataTable rows are converted to Formula objects with ToTypedList and then passed to the
    ''' list overload, so both paths end in the same DataSource assignment.
    ''' </summary>
    Public Sub AddSource(source As DataTable)
        AddSource(source.ToTypedList(Of Formula))
    End Sub

    ''' <summary>
    ''' This class holds the page header values. Every member is a String that the constructor
    ''' copies once, so changing a property after the report is built has no effect on it.
    ''' </summary>
    Public Class Construtor

        Public Property TotalDados As String

        Public Property NomeMod As String
        Public Property AnoLetivo As String
        Public Property NomeTurma As String

        Public Property NomeCurso As String
        Public Property AnoInicioFim As String
        Public Property Mes As String
        Public Property Disiciplina As String

        ''' <summary>
        ''' Aula, Dia and Modulo share the numbers 1 to 12, and a number selects the same column in
        ''' all three groups.
        ''' </summary>
        Public Property Aula1 As String
        Public Property Aula2 As String
        Public Property Aula3 As String
        Public Property Aula4 As String
        Public Property Aula5 As String
        Public Property Aula6 As String
        Public Property Aula7 As String
        Public Property Aula8 As String
        Public Property Aula9 As String
        Public Property Aula10 As String
        Public Property Aula11 As String
        Public Property Aula12 As String
        Public Property Dia1 As String
        Public Property Dia2 As String
        Public Property Dia3 As String
        Public Property Dia4 As String
        Public Property Dia5 As String
        Public Property Dia6 As String
        Public Property Dia7 As String
        Public Property Dia8 As String
        Public Property Dia9 As String
        Public Property Dia10 As String
        Public Property Dia11 As String
        Public Property Dia12 As String
        Public Property Modulo1 As String
        Public Property Modulo2 As String
        Public Property Modulo3 As String
        Public Property Modulo4 As String
        Public Property Modulo5 As String
        Public Property Modulo6 As String
        Public Property Modulo7 As String
        Public Property Modulo8 As String
        Public Property Modulo9 As String
        Public Property Modulo10 As String
        Public Property Modulo11 As String
        Public Property Modulo12 As String

    End Class

    Partial Public Class Formula

        ''' <summary>
        ''' Each Formula is one student row. NumProcesso and NumMatricula are Int32, so when they
        ''' are not set they show 0 rather than blank. Presenca1 to Presenca5 hold the text shown in
        ''' each attendance cell.
        ''' </summary>
        Public Property Turno As String
        Public Property NumProcesso As Int32
        Public Property NomeAluno As String
        Public Property NumMatricula As Int32
        Public Property Presenca1 As String
        Public Property Presenca2 As String
        Public Property Presenca3 As String
        Public Property Presenca4 As String
        Public Property Presenca5 As String
    End Class

End Class

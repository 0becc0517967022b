' Telerik report that prints a header with course, module, class and school-year text, a grid of
' twelve lesson columns, and one detail row per student read from Formula items. The constructor
' builds the designer controls, calls Utils.SetDadosComuns, then fills the title boxes from a
' Construtor. SetCabecalho and AddSource are separate calls the caller must make afterwards.
' SetCabecalho fills the twelve Aula, Dia and Modulo column headers. AddSource binds the rows.
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Partial Public Class P65B
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Declared WithEvents so Handles clauses can attach to these picture boxes' events.
    ''' </summary>
    Private WithEvents pbLogoMinTrabalho As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoSoMinEducacao As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoSoMinTrabalho As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoMinEducacao As Telerik.Reporting.PictureBox

    Public Sub New(ByVal dados As Construtor)
        InitializeComponent()
        ' Runs after InitializeComponent, because the designer controls must exist before any
        ' shared setup touches them.
        Utils.SetDadosComuns(Me)

        txtNomeCursoAnoInicioFim.Value = "{0} - {1}".FormatWith(dados.NomeCurso, dados.AnoInicioFim)
        txtNomeMod.Value = dados.NomeMod
        txtNomeTurma.Value = dados.NomeTurma
        txtAnoLetivoMes.Value = "{0} - {1}".FormatWith(dados.AnoLetivo, dados.Mes)
    End Sub

    ''' <summary>
    ''' Carries both the title values read by the constructor and the twelve numbered Aula, Dia and
    ''' Modulo values read by SetCabecalho, so one instance can be passed to both.
    ''' </summary>
    Public Class Construtor
        Public Property NomeMod As String
        Public Property AnoLetivo As String
        Public Property NomeTurma As String
        Public Property NomeCurso As String
        Public Property AnoInicioFim As String
        Public Property Mes As String
        Public Property Disiciplina As String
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

    ''' <summary>
    ''' Row type for the detail section, one object per student; Presenca1 to Presenca12 are
    ''' numbered 1 to 12 like the header columns.
    ''' </summary>
    Public Class Formula
        Public Property NumProcesso As Int32
        Public Property NomeAluno As String
        Public Property NumMatricula As Int32
        Public Property Presenca1 As String
        Public Property Presenca2 As String
        Public Property Presenca3 As String
        Public Property Presenca4 As String
        Public Property Presenca5 As String
        Public Property Presenca6 As String
        Public Property Presenca7 As String
        Public Property Presenca8 As String
        Public Property Presenca9 As String
        Public Property Presenca10 As String
        Public Property Presenca11 As String
        Public Property Presenca12 As String
    End Class

    Public Sub AddSource(ByVal items As IEnumerable(Of Formula))
        ' Replaces DataSource rather than adding to it, so if AddSource is called more than once,
        ' only the last set of items is rendered.
        Me.DataSource = items
    End Sub

    Public Sub AddSource(ByVal source As DataTable)
        ' Converts the table to a typed list of Formula and passes it to the overload above, so
        ' both overloads end in the same DataSource assignment.
        AddSource(source.ToTypedList(Of Formula)())
    End Sub

    ''' <summary>
    ''' The constructor does not call this, so the column headers stay unset until the caller
    ''' invokes it. It fills the twelve columns' Aula, then Dia, then Modulo values, each number
    ''' going to the text box with the same number.
    ''' </summary>
    Public Sub SetCabecalho(ByVal dados As Construtor)
        txtAula1.Value = dados.Aula1
        txtAula2.Value = dados.Aula2
        txtAula3.Value = dados.Aula3
        txtAula4.Value = dados.Aula4
        txtAula5.Value = dados.Aula5
        txtAula6.Value = dados.Aula6
        txtAula7.Value = dados.Aula7
        txtAula8.Value = dados.Aula8
        txtAula9.Value = dados.Aula9
        txtAula10.Value = dados.Aula10
        txtAula11.Value = dados.Aula11
        txtAula12.Value = dados.Aula12
        txtDia1.Value = dados.Dia1
        txtDia2.Value = dados.Dia2
        txtDia3.Value = dados.Dia3
        txtDia4.Value = dados.Dia4
        txtDia5.Value = dados.Dia5
        txtDia6.Value = dados.Dia6
        txtDia7.Value = dados.Dia7
        txtDia8.Value = dados.Dia8
        txtDia9.Value = dados.Dia9
        txtDia10.Value = dados.Dia10
        txtDia11.Value = dados.Dia11
        txtDia12.Value = dados.Dia12
        txtModulo1.Value = dados.Modulo1
        txtModulo2.Value = dados.Modulo2
        txtModulo3.Value = dados.Modulo3
        txtModulo4.Value = dados.Modulo4
        txtModulo5.Value = dados.Modulo5
        txtModulo6.Value = dados.Modulo6
        txtModulo7.Value = dados.Modulo7
        txtModulo8.Value = dados.Modulo8
        txtModulo9.Value = dados.Modulo9
        txtModulo10.Value = dados.Modulo10
        txtModulo11.Value = dados.Modulo11
        txtModulo12.Value = dados.Modulo12
    End Sub

End Class

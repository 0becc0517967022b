' Builds an attendance-register report on a Telerik report base, with one detail row per student
' and a header grid of twelve lesson columns. The constructor fills the title fields from a
' Construtor, SetCabecalho fills the lesson, day and module header cells from the same type, and
' either AddSource overload binds the student rows. SetCabecalho and AddSource are only usable
' after the constructor has run InitializeComponent, because that call creates the text boxes they
' write to.
Imports Telerik.Reporting.Drawing
Imports MilaLia.Reporting
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Partial Public Class P65
    Inherits Telerik.Reporting.Report

    Private WithEvents pbLogoMinTrabalho As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoSoMinEducacao As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoSoMinTrabalho As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoMinEducacao As Telerik.Reporting.PictureBox


    ''' <summary>
    ''' Carries the report's title values and twelve numbered Aula/Dia/Modulo triples. The
    ''' constructor reads only the title properties and SetCabecalho reads only the numbered ones,
    ''' so one filled instance can be passed to both.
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
    ''' Shape of one detail row. The report's DataSource is a sequence of these, one per student.
    ''' </summary>
    Public Class Formula 'Tipar o modelo
        Public Property NumProcesso As Integer
        Public Property NomeAluno As String
    End Class

    ''' <summary>
    ''' InitializeComponent must come first: it creates the text boxes assigned below, and
    ''' Utils.SetDadosComuns then receives the fully built report.
    ''' </summary>
    Public Sub New(ByVal dados As Construtor)
        ' Required by the Telerik Report Designer
        InitializeComponent()
        Utils.SetDadosComuns(Me)

        ' Joins two values with " - " through a {0}/{1} template, so a course "Informática" and a
        ' span "1-3" show as "Informática - 1-3". The year-and-month line below is built the same
        ' way.
        txtNomeCursoAnoInicioFim.Value = "{0} - {1}".FormatWith(dados.NomeCurso, dados.AnoInicioFim)
        txtRegistoPresencasDisciplina.Value = "Registo de Presenças - {0}".FormatWith(dados.Disiciplina)
        txtNomeMod.Value = dados.NomeMod
        txtNomeTurma.Value = dados.NomeTurma
        txtAnoLetivoMes.Value = "{0} - {1}".FormatWith(dados.AnoLetivo, dados.Mes)
    End Sub

    'Para preencher as linhas variantes com os dados dos alunos
    Public Sub AddSource(ByVal items As IEnumerable(Of Formula))
        ' Replaces any previously bound rows. A later call to either overload overwrites this one.
        Me.DataSource = items
    End Sub

    Public Sub AddSource(ByVal source As DataTable)
        ' The table is turned into Formula items and sent to the enumerable overload, so both
        ' inputs end in the same DataSource assignment.
        AddSource(source.ToTypedList(Of Formula))
    End Sub

    'Para o cabeçalho da tabela em cima
    Public Sub SetCabecalho(ByVal cabecalho As Construtor)
        ' Copies column N of the header grid from the matching Aula, Dia and Modulo properties,
        ' for N from 1 to 12. There is no loop and no count check, so each of the twelve columns
        ' is always written, and an unset property is passed through as Nothing.
        Me.txtAula1.Value = cabecalho.Aula1
        Me.txtAula2.Value = cabecalho.Aula2
        Me.txtAula3.Value = cabecalho.Aula3
        Me.txtAula4.Value = cabecalho.Aula4
        Me.txtAula5.Value = cabecalho.Aula5
        Me.txtAula6.Value = cabecalho.Aula6
        Me.txtAula7.Value = cabecalho.Aula7
        Me.txtAula8.Value = cabecalho.Aula8
        Me.txtAula9.Value = cabecalho.Aula9
        Me.txtAula10.Value = cabecalho.Aula10
        Me.txtAula11.Value = cabecalho.Aula11
        Me.txtAula12.Value = cabecalho.Aula12
        Me.txtDia1.Value = cabecalho.Dia1
        Me.txtDia2.Value = cabecalho.Dia2
        Me.txtDia3.Value = cabecalho.Dia3
        Me.txtDia4.Value = cabecalho.Dia4
        Me.txtDia5.Value = cabecalho.Dia5
        Me.txtDia6.Value = cabecalho.Dia6
        Me.txtDia7.Value = cabecalho.Dia7
        Me.txtDia8.Value = cabecalho.Dia8
        Me.txtDia9.Value = cabecalho.Dia9
        Me.txtDia10.Value = cabecalho.Dia10
        Me.txtDia11.Value = cabecalho.Dia11
        Me.txtDia12.Value = cabecalho.Dia12
        Me.txtModulo1.Value = cabecalho.Modulo1
        Me.txtModulo2.Value = cabecalho.Modulo2
        Me.txtModulo3.Value = cabecalho.Modulo3
        Me.txtModulo4.Value = cabecalho.Modulo4
        Me.txtModulo5.Value = cabecalho.Modulo5
        Me.txtModulo6.Value = cabecalho.Modulo6
        Me.txtModulo7.Value = cabecalho.Modulo7
        Me.txtModulo8.Value = cabecalho.Modulo8
        Me.txtModulo9.Value = cabecalho.Modulo9
        Me.txtModulo10.Value = cabecalho.Modulo10
        Me.txtModulo11.Value = cabecalho.Modulo11
        Me.txtModulo12.Value = cabecalho.Modulo12
    End Sub

End Class

' Builds a Telerik attendance-register report. Header text comes from a Construtor instance, and
' detail rows come from Formula items. The constructor creates the controls and fills the title,
' course, class and school-year lines. SetCabecalho separately fills the twelve lesson, day and
' module column headings, so a caller that skips it leaves those headings with whatever the
' designer assigned. AddSource binds the student rows, and VerificaTurno turns a shift number into
' display text.
Imports MilaLia.Core
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing


Partial Public Class P66
    Inherits Telerik.Reporting.Report

    Private WithEvents txtAnoLetivoMes As Telerik.Reporting.TextBox
    Private WithEvents txtRegistoPresencasDisciplina As Telerik.Reporting.TextBox
    Private WithEvents txtNomeCursoAnoInicioFim As Telerik.Reporting.TextBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox

#Region "Construtor"

    ''' <summary>
    ''' Plain data holder for the header. Each numbered Aula, Dia and Modulo property feeds the text
    ''' box with the same number in SetCabecalho, so twelve is the most columns per group the report
    ''' can show.
    ''' </summary>
    Public Class Construtor
        Public Property NomeMod() As String
        Public Property AnoLetivo() As String
        Public Property NomeTurma() As String

        Public Property NomeCurso() As String
        Public Property AnoInicioFim() As String
        Public Property Mes() As String

        Public Property Disiciplina() As String

        Public Property Aula1() As String
        Public Property Aula2() As String
        Public Property Aula3() As String
        Public Property Aula4() As String
        Public Property Aula5() As String
        Public Property Aula6() As String
        Public Property Aula7() As String
        Public Property Aula8() As String
        Public Property Aula9() As String
        Public Property Aula10() As String
        Public Property Aula11() As String
        Public Property Aula12() As String

        Public Property Dia1() As String
        Public Property Dia2() As String
        Public Property Dia3() As String
        Public Property Dia4() As String
        Public Property Dia5() As String
        Public Property Dia6() As String
        Public Property Dia7() As String
        Public Property Dia8() As String
        Public Property Dia9() As String
        Public Property Dia10() As String
        Public Property Dia11() As String
        Public Property Dia12() As String

        Public Property Modulo1() As String
        Public Property Modulo2() As String
        Public Property Modulo3() As String
        Public Property Modulo4() As String
        Public Property Modulo5() As String
        Public Property Modulo6() As String
        Public Property Modulo7() As String
        Public Property Modulo8() As String
        Public Property Modulo9() As String
        Public Property Modulo10() As String
        Public Property Modulo11() As String
        Public Property Modulo12() As String

    End Class
#End Region

    ''' <summary>
    ''' InitializeComponent must run first because the text boxes assigned below are created there;
    ''' setting them earlier would hit Nothing. Visual Basic ignores case in member names, so
    ''' dados.disiciplina, dados.nometurma and dados.mes bind to the declared properties.
    ''' </summary>
    Sub New(ByVal dados As Construtor)
        InitializeComponent()
        Utils.SetDadosComuns(Me)

        ' Joins two values with a spaced dash. For example, NomeCurso "A" and AnoInicioFim "B"
        ' produce "A - B". The school-year and month line below uses the same pattern.
        txtNomeCursoAnoInicioFim.Value = "{0} - {1}".FormatWith(dados.NomeCurso, dados.AnoInicioFim)
        txtRegistoPresencasDisciplina.Value = "Registo de Presenças - {0}".FormatWith(dados.disiciplina)

        txtNomeMod.Value = dados.NomeMod
        txtNomeTurma.Value = dados.nometurma
        txtAnoLetivoMes.Value = "{0} - {1}".FormatWith(dados.AnoLetivo, dados.mes)

    End Sub


#Region "AddSource"

    ''' <summary>
    ''' Row shape bound to the report's detail section. The DataTable overload of AddSource converts
    ''' its rows into this type.
    ''' </summary>
    Public Class Formula
        Public Property Turno() As Integer
        Public Property NumProcesso() As Integer
        Public Property NomeAluno() As String
    End Class

    ''' <summary>
    ''' Hands the sequence to the report as its DataSource, replacing any source set before.
    ''' </summary>
    Sub AddSource(ByVal items As IEnumerable(Of Formula))
        Me.DataSource = items
    End Sub

    ''' <summary>
    ''' Converts the table through ToTypedList and then reuses the IEnumerable overload, so both
    ''' paths end in the same DataSource assignment.
    ''' </summary>
    Sub AddSource(ByVal source As DataTable)
        Me.AddSource(source.ToTypedList(Of Formula))
    End Sub

#End Region

    ''' <summary>
    ''' Negative shift numbers yield an empty string, so no shift label appears. Zero and above get
    ''' a prefix: for example, 2 gives "Turno 2" and 0 gives "Turno 0".
    ''' </summary>
    Public Shared Function VerificaTurno(ByVal source As Integer) As String
        If (source < 0) Then
            Return ""
        Else
            Return "Turno " + source.ToString
        End If
    End Function

    ''' <summary>
    ''' Copies each heading value one-to-one into its text box, group by group. It can be called
    ''' after the constructor, since that is when the controls exist.
    ''' </summary>
    Sub SetCabecalho(dados As Construtor)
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

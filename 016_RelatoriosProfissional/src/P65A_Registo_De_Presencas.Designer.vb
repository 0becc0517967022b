Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Partial Public Class P65A
    Inherits Telerik.Reporting.Report

    Public Sub New(dados As P65A.Construtor)
        InitializeComponent()
        Utils.SetDadosComuns(Me)

        txtNomeCursoAnoInicioFim.Value = StringExt.FormatWith("{0} - {1}", dados.NomeCurso, dados.AnoInicioFim)
        txtRegistoPresencasDisciplina.Value = StringExt.FormatWith("Registo de Presenças - {0}", dados.Disiciplina)
        txtNomeMod.Value = dados.NomeMod
        txtNomeTurma.Value = dados.NomeTurma
        txtAnoLetivoMes.Value = StringExt.FormatWith("{0} - {1}", dados.AnoLetivo, dados.Mes)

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

        txtDadosTotal.Value = dados.TotalDadas
    End Sub

    Public Sub AddSource(items As IEnumerable(Of P65A.Formula))
        DataSource = items
    End Sub

    Public Sub AddSource(source As DataTable)
        AddSource(DataTables.ToTypedList(Of P65A.Formula)(source))
    End Sub

    Public Class Construtor
        Property NomeMod As String
        Property AnoLetivo As String
        Property NomeTurma As String
        Property NomeCurso As String
        Property AnoInicioFim As String
        Property Mes As String
        Property Disiciplina As String

        Property Aula1 As String
        Property Aula2 As String
        Property Aula3 As String
        Property Aula4 As String
        Property Aula5 As String
        Property Aula6 As String
        Property Aula7 As String
        Property Aula8 As String
        Property Aula9 As String
        Property Aula10 As String
        Property Aula11 As String
        Property Aula12 As String

        Property Dia1 As String
        Property Dia2 As String
        Property Dia3 As String
        Property Dia4 As String
        Property Dia5 As String
        Property Dia6 As String
        Property Dia7 As String
        Property Dia8 As String
        Property Dia9 As String
        Property Dia10 As String
        Property Dia11 As String
        Property Dia12 As String

        Property Modulo1 As String
        Property Modulo2 As String
        Property Modulo3 As String
        Property Modulo4 As String
        Property Modulo5 As String
        Property Modulo6 As String
        Property Modulo7 As String
        Property Modulo8 As String
        Property Modulo9 As String
        Property Modulo10 As String
        Property Modulo11 As String
        Property Modulo12 As String
        Property TotalDadas As String
    End Class

    Public Class Formula
        Property NumProcesso As Integer
        Property NomeAluno As String
        Property NumMatricula As Integer
        Property Presenca1 As String
        Property Presenca2 As String
        Property Presenca3 As String
        Property Presenca4 As String
        Property Presenca5 As String
        Property Presenca6 As String
        Property Presenca7 As String
        Property Presenca8 As String
        Property Presenca9 As String
        Property Presenca10 As String
        Property Presenca11 As String
        Property Presenca12 As String
    End Class

    Private WithEvents txtNomeTurma As Telerik.Reporting.TextBox
    Private WithEvents txtAnoLetivoMes As Telerik.Reporting.TextBox
    Private WithEvents txtRegistoPresencasDisciplina As Telerik.Reporting.TextBox
    Private WithEvents txtNomeCursoAnoInicioFim As Telerik.Reporting.TextBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
End Class

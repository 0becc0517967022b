' Fills a Telerik report for a guardian's absence notice. The constructor copies fields from a
' Construtor into text boxes and builds two sentences with FormatWith, and either AddSource
' overload sets the rows.
Imports MilaLia.Core.Extensions

Namespace Relatorios.Alunos.EB182
Public Partial Class Relatorio
    Inherits Telerik.Reporting.Report
    Public Sub New(dados As Construtor)
        InitializeComponent()
        Utils.SetDadosComuns(Me)

        txtIDRelatorio.Value = dados.IDRelatorio
        txtEncEducacao.Value = dados.EncarregadoEdu
        txtMorada.Value = dados.Morada
        txtLocalidade.Value = dados.Localidade
        txtCodigoPostal.Value = dados.CodPostal

        txtDiretorTurma.Value = dados.DiretorTurma
        txtConcelhoDataDiretor.Value = dados.ConcelhoDataDiretor
        txtDiaSemanaHoraAt.Value = dados.DiaSemanaHoraAt
        ' The placeholders take the guardian, student name and process number in that order, and
        ' the underscores leave a blank for the document number.
        txtEncEduAlunoProcesso.Value = "{0}, Encarregado(a) de Educação do(a) Aluno(a) {1}, {2}, confirma ter recebido a Comunicação de Faltas acima referida, referente ao Documento nº : __________".FormatWith(dados.EncarregadoEdu, dados.NomeAluno, dados.NumProcesso)
        txtDataNomeCurso.Value = "Faltas dadas de {0} pelo(a) seu(a) Educando(a), {1}, no {2} - {3}".FormatWith(dados.DataXaY, dados.NomeAluno, dados.NomeCurso, dados.AnoInicioFim)
    End Sub

    ''' <summary>
    ''' Despite the name, each overload replaces any earlier DataSource instead of adding to it.
    ''' </summary>
    Public Sub AddSource(ByVal items As List(Of Formula))
        DataSource = items
    End Sub

    Public Sub AddSource(ByVal source As DataTable)
        DataSource = source
    End Sub
End Class
End Namespace

' Fills the report's text boxes from a Construtor's values when it is built, and takes a list of
' Formula objects as its data source. The constructor runs the designer setup and the shared
' settings first, then writes fixed Portuguese sentences with the student's values inserted; data
' is bound only by a separate SetToReport call.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core.Extensions

Namespace Relatorios.Alunos.SEC005
Public Class Relatorio

    Public Sub New(construtor As Construtor)
        InitializeComponent()

        Utils.SetDadosComuns(Me)

        txtIDRelatorio.Value = construtor.IDRelatorio
        txtCargoServicosAdm.Value = construtor.CargoServicosAdmin
        txtCargoDrc.Value = construtor.CargoDireccao
        txtDataDiploma.Value = "Diploma passado em: {0}".FormatWith(construtor.DataDiploma)
        txtMediaAcesso.Value = "Média de Acesso ao Ensino Superior: {0}".FormatWith(construtor.MediaAcesso)
        txtDataMediaConclusao.Value = "Em face das classificações na avaliação sumativa, obtidas em todas as disciplinas que constituem o CURSO DO ENSINO SECUNDÁRIO, o(a) aluno(a) concluiu-o em {0}, com média de {1} valores.".FormatWith(construtor.DataConclusao, construtor.MediaConclusao)

        Dim natural As String = ""

        ' Foreign students get only their place of origin, while others get parish, municipality
        ' and district in one phrase, which fills slot {4} of the main sentence below.
        If construtor.Estrangeiro Then
            natural = "natural de " & construtor.Naturalidade
        Else
            natural = ("natural da freguesia de " & construtor.Freguesia & ", concelho de " & construtor.Concelho & ", distrito de " & construtor.Distrito)
        End If

        txtTexto.Value = "O(A) aluno(a) {0}, com o processo nº {1}, filho(a) de {2} e de {3}, {4}, obteve as seguintes classificações no curso {5}.".FormatWith(construtor.NomeAluno, construtor.NumProcessAluno, construtor.NomePai, construtor.NomeMae, natural, construtor.Curso)

    End Sub

    ''' <summary>
    ''' Sets the given list as the report's data source; the constructor binds none.
    ''' </summary>
    Public Sub SetToReport(item As List(Of Formula))
        Me.DataSource = item
    End Sub
End Class
End Namespace

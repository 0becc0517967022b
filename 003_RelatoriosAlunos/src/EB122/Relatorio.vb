' Fills a Telerik report that summons a student's guardian to a meeting with the class director,
' taking every text from the EB122.Construtor passed to the constructor. SetToReport separately
' binds a list of Formula as the report's data source.
Imports MilaLia.Core
Imports MilaLia.Reporting
Imports Telerik.Reporting

Namespace Relatorios.Alunos.EB122
Public Class Relatorio

    ''' <summary>
    ''' InitializeComponent must run before any text box is written, since it creates them. A blank
    ''' Sala drops the room clause; with Sala "12" the summons reads "..., na sala 12, com a
    ''' seguinte ordem...". The receipt declaration is HTML with bold names, so every value inserted
    ''' there passes through ToHtml.
    ''' </summary>
    Public Sub New(ByVal dados As EB122.Construtor)

        ' Esta chamada é exigida pelo Designer.
        InitializeComponent()

        ' Adicione qualquer inicialização após a chamada InitializeComponent().
        SetDadosComuns(Me)
        ' Congfigure cabecalho
        Me.txtIDRelatorio.Value = dados.IDRelatorio
        ' Texto janela
        Me.htxtMorada.Value = dados.TextoJanelaMorada
        ' Convocatoria
        Me.txtConvocatoria.Value = String.Format("No uso das competências que me são conferidas pela Lei venho, por este meio, convocá-lo(a) para estar presente numa reunião a realizar no dia {0}, pelas {1} horas, {2}com a seguinte ordem de trabalhos:", dados.Data, dados.Hora, If(String.IsNullOrWhiteSpace(dados.Sala), "", "na sala " & dados.Sala & ", "))
        ' Observacoes
        Me.txtObservacoes.Value = dados.Observacoes
        ' Data/Local
        Me.txtLocalData.Value = String.Format("{0}, {1}", dados.Freguesia, dados.DataPorExtenso)

        ' Congfigure FOOTER
        Me.txtNomeDT.Value = dados.NomeDT
        ' Resposta
        Me.txtNomeDT6.Value = String.Format("Eu, <b>{0}</b>, encarregado(a) de educação do(a) aluno(a) <b>{1}</b>, {2}, {3}, Turma {4}, declaro ter recebido a convocatória do(a) diretor(a) de turma a solicitar a minha presença na escola dia {5}, pelas {6} horas{7}.", _
                                            ToHtml(dados.NomeEE), _
                                            ToHtml(dados.NomeAluno), _
                                            ToHtml(dados.NumProcesso), _
                                            ToHtml(dados.Ano), _
                                            ToHtml(dados.Turma), _
                                            ToHtml(dados.Data), _
                                            ToHtml(dados.Hora),
                                            If(String.IsNullOrWhiteSpace(dados.Sala), "", ", na sala " & ToHtml(dados.Sala)))
        ' Localidade is assigned as given, without the ToHtml conversion used above.
        Me.txtNomeDT7.Value = dados.Localidade

    End Sub


    ''' <summary>
    ''' Replaces the whole data source with the given list; the constructor never sets it.
    ''' </summary>
    Public Sub SetToReport(ByVal item As List(Of Formula))
        DataSource = item
    End Sub

End Class
End Namespace

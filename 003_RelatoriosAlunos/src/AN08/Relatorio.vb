' Fills the text boxes and image of a student declaration report from the values held by a
' Construtor. The constructor builds the declaration paragraph by appending sentence fragments in
' reading order, then sets the school name, the dated place line and a logo.
Namespace Relatorios.Alunos.AN08
Partial Public Class Relatorio
    ''' <summary>
    ''' Every value is read once, during construction, so the Construtor must be fully populated
    ''' before it is passed in.
    ''' </summary>
    Public Sub New(ByVal dad As Construtor)
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        With dad

            Me.txtDeclaracao.Value = "Para efeitos de " + .TiposEfeitos + " declara-se que " + .NomeAluno + _
                                     ", filho de "
            Me.txtDeclaracao.Value += .NomePai + " e de " + .NomeMae + ", nascido em " + .DataNascimentoALuno + _
                ", portador"
            Me.txtDeclaracao.Value += " do Bilhete de Identificação nº " + .NumeroBI + ", passado pelo Arquivo de Identificação "
            Me.txtDeclaracao.Value += .ArquivoIdentificacaoBI + ", aos " + .DataEmissaoBI + ", sob o processo nº " + .NumProcesso

            Me.txtDeclaracao.Value += ", frequenta no ano lectivo " + .AnoLetivo + " o curso " + .Curso + ", da Área de Formação de "
            Me.txtDeclaracao.Value += .AreaFormacao + ", da Formação Média Técnica, em regime " + .Regime + ", na turma " + .Turma

            ' The two line breaks leave a blank line between the student details and the closing
            ' paragraph.
            Me.txtDeclaracao.Value += ", com o número " + .NumeroAluno + ", tendo obtido a classificação final de " + .ClassificacaoFinal + "." + vbCrLf + vbCrLf
            Me.txtDeclaracao.Value += "Por ser verdade e me ter sido solicitado, mandei passar a presente Declaração "
            Me.txtDeclaracao.Value += "que vai por mim assinada e autenticada com o carimbo a óleo em uso nesta "
            Me.txtDeclaracao.Value += "Escola."

            Me.txtNomeEscola.Value = .NomeEscola
            ' This produces "locality, day de month de year", with the Portuguese word "de"
            ' between the date parts.
            Me.txtData.Value = .LocalidadeEmissaoDeclaracao + ", " + .DiaEmissaoDeclaracao + " de " + _
                .MesEmissaoDeclaracao + " de " + .AnoEmissaoDeclaracao

        End With
        ' The image comes from the project resources and does not depend on dad.
        Me.pb_ImagemGoverno.Value = My.Resources.governo_ang
    End Sub

End Class
End Namespace

' Builds a certificate report by copying the fields of a Construtor object into the report's text
' and image boxes. It fills a twelve-placeholder certificate sentence and binds the embedded
' subreport to a list that the AddRow helpers append to after construction.
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Namespace P019b_N
Partial Public Class Relatorio
    ' Current Report/Subreport FORMULA
    Dim SourceFormula As Formula

    ' Sub report FORMULA
    Dim SourceSubReport As New List(Of Relatorios.Profissional._SubP019b.Formula)

    Public Sub New(ByVal dados As Construtor)
        '
        ' Required for telerik Reporting designer support
        '
        Me.InitializeComponent()

        ' Runs after InitializeComponent so that the designer controls already exist.
        Utils.SetDadosComuns(Me)

        Me.Escola.Value = dados.Escola

        Me.HtmlTextBox1.Value = "{0}, {1}, certifica que <b>{2}</b>, titular do {3} n.º {4}{5}, concluiu, no ano escolar de {6}, o CURSO PROFISSIONAL <b>{7}</b>, ao abrigo do(a) {8}, com a classificação final de <b>{9} valores</b>, e obteve o Ensino Secundário e certificação profissional em <b>{10}</b>, conferindo o nível 4 de qualificação do Quadro Nacional de Qualificações, que corresponde ao nível 4 do Quadro Europeu de Qualificações, pelo que, para os efeitos legais, lhe é passado o presente CERTIFICADO  que vai assinado e autenticado por mim e pelo {11}. Consta dos respetivos termos.".FormatWith(dados.Titular_Orgao_Admn, dados.Cargo_Titular_Orgao_Admn, dados.Aluno, dados.Doc_Aluno, dados.Num_Doc_Aluno, dados.ValidadeBI, dados.Ano_Conclusao, dados.Curso, dados.PortariaCurso, dados.Classif_Final, dados.CertificacaoProfissional, dados.CargoServicosAdministrativos)

        ' Produces "Localidade, em Dia de Mes de Ano" by plain concatenation.
        Me.txtLocalidadeDiaAnoMes.Value = dados.Localidade + ", em " + dados.Dia + " de " + dados.Mes + " de " + dados.Ano
        Me.txtCargoServicoAdm.Value = dados.CargoServicosAdministrativos
        Me.txtCargoDirecao.Value = dados.CargoDireccao

        Me.POPH.Value = dados.POPH
        Me.POPH.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch

        Me.txtClassificacaoFinalCurso.Value = "Classificação final do Curso Profissional: " + dados.Curso

        Me.PictureBoxP019_.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch

        ' Binds the same list instance that AddRowSub and AddRowsSub append to.
        Me.Relatorio1.DataSource = Me.SourceSubReport

    End Sub

#Region "Rows Helper SUB"

    Public Sub AddRowSub(ByVal item As Relatorios.Profissional._SubP019b.Formula)
        Me.SourceSubReport.Add(item)
    End Sub

    Public Sub AddRowsSub(ByVal items As IEnumerable(Of Relatorios.Profissional._SubP019b.Formula))
        Me.SourceSubReport.AddRange(items)
    End Sub

    ''' <summary>
    ''' Converts each DataTable row to the subreport's typed row and appends it through AddRowsSub.
    ''' </summary>
    Public Sub AddSourceSub(ByVal source As DataTable)
        Me.AddRowsSub(source.ToTypedList(Of Relatorios.Profissional._SubP019b.Formula))
    End Sub

#End Region

    ''' <summary>
    ''' Fix truncates toward zero, so 3.25 gives 0.75, 4.0 gives 1, and -2.25 gives 1.25.
    ''' </summary>
    Function SlipDecimal(ByVal Number As Double) As Double
        Dim integerPart As Integer = CInt(Fix(Number))
        Return 1 - (Number - integerPart)
    End Function

End Class
End Namespace

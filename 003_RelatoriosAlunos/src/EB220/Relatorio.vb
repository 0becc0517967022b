' Builds the enrolment statement of a Telerik report from the values held in a Formula object. The
' constructor lays out the report and applies the shared settings. AddSource then joins the pupil
' data with a parentage phrase and a schooling phrase, and writes the result to the one HTML text
' box.
Namespace Relatorios.Alunos.EB220
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()

        Utils.SetDadosComuns(Me)
    End Sub

    Public Sub AddSource(ByVal data As Formula)

        ' When neither parent name is given, this is empty, so the sentence runs straight from the
        ' document number to ", nascido(a)".
        Dim txtPais As String = GetTxtParentesco(data.NomePai, data.NomeMae)
        Dim txtAno As String = GetTxtAnoEscolaridade(data.Ano, data.IsProfissional, data.IsCEF, data.IsPre)

        HtmlTextBox1.Value = String.Format("O(A) aluno(a) {0}, com {1} n.º {2}{3}, nascido(a) a {4}, natural de {5} matriculou-se no ano letivo de {6} neste estabelecimento de ensino, {7}",
                                                  data.NomeAluno, data.NomeDocIdent, data.NumeroDocIdent, txtPais, data.DataNascimento, data.Naturalidade, data.AnoLetivo, txtAno)
    End Sub

    ''' <summary>
    ''' Whitespace-only names count as missing. Example: only the mother "Ana" gives ", filho(a) de
    ''' Ana", and "Rui" with "Ana" gives ", filho(a) de Rui e de Ana".
    ''' </summary>
    Private Function GetTxtParentesco(nomePai As String, nomeMae As String) As String
        Dim txt As String = ""
        Dim isPaiNull As Boolean = String.IsNullOrWhiteSpace(nomePai)
        Dim isMaeNull As Boolean = String.IsNullOrWhiteSpace(nomeMae)

        If Not isPaiNull OrElse Not isMaeNull Then
            If Not isPaiNull Then
                txt &= ", filho(a) de " & nomePai
            End If
            If Not isMaeNull Then
                txt &= If(isPaiNull, ", filho(a) de " & nomeMae, " e de " & nomeMae)
            End If
        End If

        Return txt
    End Function
    ''' <summary>
    ''' Each later flag overwrites the text, so IsPre beats the others and IsCEF beats
    ''' IsProfissional.
    ''' </summary>
    Private Function GetTxtAnoEscolaridade(ano As String, isProfissional As Boolean, isCEF As Boolean, isPre As Boolean) As String
        Dim txt As String = "no " & ano & " ano de escolaridade."
        If isProfissional Then txt = "no " & ano & " ano de um curso profissional."
        If isCEF Then txt = "no " & ano & " ano de um curso de educação e formação."
        If isPre Then txt = "no pré-escolar."
        Return txt
    End Function
    ''' <summary>
    ''' AddSource inserts every value as given, including the already-formatted date. It does not
    ''' read IDRelatorio.
    ''' </summary>
    Public Class Formula
        Public Property IDRelatorio As String
        Public Property AnoLetivo As String
        Public Property Ano As String
        Public Property DataNascimento As String
        Public Property Naturalidade As String
        Public Property NomeAluno As String
        Public Property NomeDocIdent As String
        Public Property NumeroDocIdent As String
        Public Property NomeMae As String
        Public Property NomePai As String
        Public Property IsProfissional As Boolean
        Public Property IsCEF As Boolean
        Public Property IsPre As Boolean
    End Class
End Class
End Namespace

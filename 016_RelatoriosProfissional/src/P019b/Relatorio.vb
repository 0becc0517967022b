' Builds a printed professional-course certificate from one Construtor value: the constructor
' fills the report's text, HTML and image items, then binds a subreport to a list that the AddRow
' methods keep filling. Rows for the subreport can arrive one at a time, as a sequence, or as a
' DataTable converted to typed rows. GetWatermark picks a header, middle or footer image resource
' by page position. SlipDecimal is a standalone numeric helper.
Imports System.ComponentModel
Imports System.Drawing
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data
Imports MilaLia.Reporting

Namespace P019b
Partial Public Class Relatorio

#Region "Construtor"

    Public Sub New(ByVal dados As Construtor)
        ' Obrigatório para suporte ao Designer.
        InitializeComponent()

        ' Runs after InitializeComponent because the designer items it works on are created there.
        SetDadosComuns(Me)

        'Fields
        Me.Escola.Value = dados.Escola

        ' The twelve arguments match {0} to {11} by position. {5} (ValidadeBI) follows the
        ' document number with no separator, and {11} is the same administrative-services title
        ' placed in txtCargoServicoAdm. The b tags render as bold because this is an HTML text
        ' box.
        Me.HtmlTextBox1.Value = "{0}, {1}, certifica que <b>{2}</b>, titular do {3} n.º {4}{5}, concluiu, no ano escolar de {6}, o CURSO PROFISSIONAL <b>{7}</b>, ao abrigo do(a) {8}, com a classificação final de <b>{9} valores</b>, e obteve o Ensino Secundário e certificação profissional em <b>{10}</b>, conferindo o nível 4 de qualificação do Quadro Nacional de Qualificações, que corresponde ao nível 4 do Quadro Europeu de Qualificações, pelo que, para os efeitos legais, lhe é passado o presente CERTIFICADO  que vai assinado e autenticado por mim e pelo {11}. Consta dos respetivos termos.".FormatWith(dados.Titular_Orgao_Admn, _
                                  dados.Cargo_Titular_Orgao_Admn, _
                                  dados.Aluno, _
                                  dados.Doc_Aluno, _
                                  dados.Num_Doc_Aluno, _
                                  dados.ValidadeBI, _
                                  dados.Ano_Conclusao, _
                                  dados.Curso, _
                                  dados.PortariaCurso, _
                                  dados.Classif_Final, _
                                  dados.CertificacaoProfissional, _
                                  dados.CargoServicosAdministrativos)


        Me.txtLocalidadeDiaAnoMes.Value = dados.Localidade + ", em " + dados.Dia + " de " + dados.Mes + " de " + dados.Ano


        Me.txtCargoServicoAdm.Value = dados.CargoServicosAdministrativos
        Me.txtCargoDirecao.Value = dados.CargoDireccao

        'Classificação final do Curso Profissional: Animador Sociocultural
        Me.txtClassificacaoFinalCurso.Value = "Classificação final do Curso Profissional: " + dados.Curso

        Me.POPH.Value = dados.POPH
        ' Stretch fills the item's box without keeping the image's proportions.
        Me.POPH.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch

        'Subreports
        Me.Relatorio1.DataSource = SourceSubReport

    End Sub

#End Region

#Region "Source"

    '<Data source="self">    
    Private Source As Formula
    '<Data source="[Construtor].self">
    Private SourceSubReport As New List(Of _SubP019b.Formula)
#End Region

#Region "Methods"
    Public Overloads Sub AddRowSub(item As _SubP019b.Formula)
        SourceSubReport.Add(item)
    End Sub

    Public Overloads Sub AddRowsSub(items As IEnumerable(Of _SubP019b.Formula))
        SourceSubReport.AddRange(items)
    End Sub

    Public Sub AddSourceSub(source As DataTable)
        ' Turns each DataTable row into a typed Formula, then reuses AddRowsSub so all paths end
        ' in the same list.
        AddRowsSub(DataTables.ToTypedList(Of _SubP019b.Formula)(source))
    End Sub

#End Region

#Region "Functions"

    ''' <summary>
    ''' Returns 1 minus the fractional part, taking the integer part from the text before the first
    ''' decimal separator of the current culture: 12,25 gives 0,75.
    ''' </summary>
    Function SlipDecimal(ByVal Number As Double) As Double
        Dim commaIndex As Integer = Number.ToString.IndexOf(Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator)
        If commaIndex < 0 Then commaIndex = Number.ToString.Length
        ' The integer part comes from the text, not from rounding. For -12,25 the text gives -12,
        ' so the result is 1 - (-0,25) = 1,25.
        Dim newNum As Integer = CInt(Number.ToString.Substring(0, commaIndex))
        Return (1 - (Number - newNum))
    End Function

#End Region

#Region "Header Footer Images"
    Public Shared Function GetWatermark(ByVal pageNumber As Integer, _
      ByVal pageCount As Integer) As Image
        ' The first page is checked before the last, so a one-page report (1 of 1) gets the header
        ' image. Page 3 of 5 gets the middle image.
        If pageNumber = 1 Then
            Return DirectCast(My.Resources.ResourceManager.GetObject("p19_cabecalho_b"), Image)
        ElseIf pageNumber = pageCount Then
            Return DirectCast(My.Resources.ResourceManager.GetObject("p19_rodape_b"), Image)
        Else
            Return DirectCast(My.Resources.ResourceManager.GetObject("p19_middle_b"), Image)
        End If
    End Function
#End Region

End Class
End Namespace

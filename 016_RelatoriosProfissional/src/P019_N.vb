' Builds a professional-course certificate report from a Construtor of student, course and
' signature data. The constructor fills the certificate paragraph through numbered placeholders,
' sets the signature, location and image fields, then binds a subreport to a list. The three Add
' methods append rows to that same list instance, one at a time, as a collection, or converted
' from a DataTable.
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Partial Public Class P019_N
    Inherits Telerik.Reporting.Report
    Dim Source As Formula
    ''' <summary>
    ''' Created at field initialisation, so the list exists before the constructor binds it as the
    ''' subreport's data source.
    ''' </summary>
    Dim SourceSubReport As New List(Of _SubP019.Formula)()


    Public Class Construtor
        Public Property ImagemGovernoPortugal As System.Drawing.Image
        Public Property POPH As System.Drawing.Image
        Public Property Escola As String
        Public Property Titular_Orgao_Admn As String
        Public Property Cargo_Titular_Orgao_Admin As String
        Public Property Aluno As String
        Public Property Doc_Aluno As String
        Public Property Num_Doc_Aluno As String
        Public Property ValidadeBI As String
        Public Property Ano_Conclusao As String
        Public Property Curso As String
        Public Property PortariaCurso As String
        Public Property Classif_Final As String
        Public Property CertificacaoProfissional As String
        Public Property CargoServicosAdministrativos As String
        Public Property Localidade As String
        Public Property Dia As String
        Public Property Mes As String
        Public Property Ano As String
        Public Property CargoDireccao As String
        Public Property img As System.Drawing.Image
    End Class


    ''' <summary>
    ''' Inherits every Construtor property and declares none of its own.
    ''' </summary>
    Public Class Formula
        Inherits Construtor

    End Class

    Public Sub New(ByVal dados As Construtor)
        MyBase.New()
        InitializeComponent()
        ' Placeholders map in argument order, {0} Titular_Orgao_Admn through {11}
        ' CargoServicosAdministrativos. {5} ValidadeBI follows {4} with no separator, so any
        ' spacing must come from the value itself.
        HtmlTextBox1.Value = "{0}, {1}, certifica que <b>{2}</b>, titular do {3} n.º {4}{5}, concluiu, no ano escolar de {6}, o CURSO PROFISSIONAL <b>{7}</b>, ao abrigo do(a) {8}, com a classificação final de <b>{9} valores</b>, e obteve o Ensino Secundário e certificação profissional em <b>{10}</b>, conferindo o nível 4 de qualificação do Quadro Nacional de Qualificações, que corresponde ao nível 4 do Quadro Europeu de Qualificações, pelo que, para os efeitos legais, lhe é passado o presente CERTIFICADO  que vai assinado e autenticado por mim e pelo {11}. Consta dos respetivos termos.".FormatWith(dados.Titular_Orgao_Admn, dados.Cargo_Titular_Orgao_Admin, dados.Aluno, dados.Doc_Aluno, dados.Num_Doc_Aluno, dados.ValidadeBI, dados.Ano_Conclusao, dados.Curso, dados.PortariaCurso, dados.Classif_Final, dados.CertificacaoProfissional, dados.CargoServicosAdministrativos)

        txtCargoServicosAdm.Value = dados.CargoServicosAdministrativos
        txtCargoDirecao.Value = dados.CargoDireccao
        Escola.Value = dados.Escola
        ' Produces "Localidade, em Dia de Mes de Ano", with each part inserted as given and
        ' unformatted.
        txtLocalidadeDiaMesAno.Value = dados.Localidade & ", em " & dados.Dia & " de " & dados.Mes & " de " & dados.Ano
        POPH.Value = dados.POPH

        ' The caption appends Curso, not Classif_Final.
        txtClassificacaoFinalCurso.Value = "Classificação final do Curso Profissional: " & dados.Curso

        PictureBoxP019_.Sizing = ImageSizeMode.ScaleProportional

        Utils.SetDadosComuns(Me)
        ' Binds the list reference itself, so rows added later through the Add methods go into
        ' this bound list.
        Relatorio2.DataSource = SourceSubReport

    End Sub

    Sub AddRowSub(ByVal item As Relatorios.Profissional._SubP019.Formula)
        SourceSubReport.Add(item)
    End Sub

    Sub AddRowsSub(ByVal items As IEnumerable(Of Relatorios.Profissional._SubP019.Formula))
        SourceSubReport.AddRange(items)
    End Sub

    ''' <summary>
    ''' Each row is converted with ToTypedList and appended. Nothing is deduplicated, so repeated
    ''' calls add repeated rows.
    ''' </summary>
    Sub AddSourceSub(ByVal source As DataTable)
        AddRowsSub(source.ToTypedList(Of Relatorios.Profissional._SubP019.Formula))
    End Sub
End Class

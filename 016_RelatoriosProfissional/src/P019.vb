' Builds a student certificate report: the constructor fills text boxes from a Construtor object,
' then uses two flags to choose which logo is shown and which title is used. Those flags are kept
' both in instance fields and in thread-static fields. When item data binding starts, the instance
' copies are written back to the thread-static fields, so the Shared GetWatermark sees the flags
' of the report being rendered when it picks a header, footer or middle page image. Sub-report
' rows gathered through the AddRow methods go into one list, which is bound to Relatorio2.
Imports MilaLia.Core
Imports MilaLia.Core.Extensions
Imports MilaLia.Reporting
Imports System.Drawing

Partial Public Class P019

    ''' <summary>
    ''' These are Shared because GetWatermark is Shared and is called from the watermark expression.
    ''' One value per thread: each report puts its own values back as its rendering begins.
    ''' </summary>
    <ThreadStatic> Private Shared MediaCursoDL139 As Boolean
    <ThreadStatic> Private Shared SemOpcoes As Boolean

    ''' <summary>
    ''' Input for the certificate: text pieces for the sentence and signatures, logo images, and the
    ''' two flags that pick the layout.
    ''' </summary>
    Public Class Construtor

        Public Property ImagemGovernoPortugal As Image

        Public Property POPH As Image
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

        Public Property img As Image


        Public Property MediaCursoDL139 As Boolean
        Public Property SemOpcoes As Boolean

    End Class

    Public Class Formula
        Inherits Construtor

    End Class

    Private SourceRelatorio As Formula

    ''' <summary>
    ''' The list object itself is bound to Relatorio2, so rows added after construction are in it
    ''' when the report renders.
    ''' </summary>
    Dim SourceSubReport As List(Of _SubP019.Formula)

    Public Sub New(ByVal dados As Construtor)

        SourceSubReport = New List(Of _SubP019.Formula)()

        InitializeComponent()

        ' Placeholders {0} to {11} take the twelve arguments in order. {5} follows the document
        ' number with no separator, so any spacing must come inside ValidadeBI.
        ' CargoServicosAdministrativos fills {11} and also txtCargoServicosAdm.
        HtmlTextBox1.Value = "{0}, {1}, certifica que <b>{2}</b>, titular do {3} n.º {4}{5}, concluiu, no ano escolar de {6}, o CURSO PROFISSIONAL <b>{7}</b>, ao abrigo do(a) {8}, com a classificação final de <b>{9} valores</b>, e obteve o Ensino Secundário e certificação profissional em <b>{10}</b>, conferindo o nível 4 de qualificação do Quadro Nacional de Qualificações, que corresponde ao nível 4 do Quadro Europeu de Qualificações, pelo que, para os efeitos legais, lhe é passado o presente CERTIFICADO  que vai assinado e autenticado por mim e pelo {11}. Consta dos respetivos termos.".FormatWith(dados.Titular_Orgao_Admn, dados.Cargo_Titular_Orgao_Admin, dados.Aluno, dados.Doc_Aluno, dados.Num_Doc_Aluno, dados.ValidadeBI, dados.Ano_Conclusao, dados.Curso, dados.PortariaCurso, dados.Classif_Final, dados.CertificacaoProfissional, dados.CargoServicosAdministrativos)
        txtCargoServicosAdm.Value = dados.CargoServicosAdministrativos
        txtCargoDirecao.Value = dados.CargoDireccao
        Escola.Value = dados.Escola
        ' Builds the place-and-date line in the form "Localidade, em Dia de Mes de Ano", keeping
        ' each part exactly as given.
        txtLocalidadeDiaMesAno.Value = dados.Localidade & ", em " & dados.Dia & " de " & dados.Mes & " de " & dados.Ano

        POPH.Value = dados.POPH
        POPH1.Value = dados.POPH

        POPH.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        POPH1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        txtClassificacaoFinalCurso.Value = "Classificação final do Curso Profissional: " & dados.Curso

        ' Sets the thread-static flags for the constructing thread and keeps instance copies.
        ' ItemDataBinding can then restore them if another report on the same thread has
        ' overwritten the shared values since this one was built.
        MediaCursoDL139 = dados.MediaCursoDL139
        SemOpcoes = dados.SemOpcoes
        mediaCursoDL139DoRelatorio = dados.MediaCursoDL139
        semOpcoesDoRelatorio = dados.SemOpcoes


        ' SemOpcoes true shows POPH with title "Certificado" whatever MediaCursoDL139 is.
        ' Otherwise MediaCursoDL139 true gives POPH with "Certificado", and false gives POPH1 with
        ' "Certificado de Qualificações".
        If dados.SemOpcoes Then
            POPH1.Visible = False
            POPH.Visible = True
            txtTitle.Value = "Certificado"
        Else
            POPH.Visible = dados.MediaCursoDL139
            POPH1.Visible = Not dados.MediaCursoDL139
            If dados.MediaCursoDL139 Then
                txtTitle.Value = "Certificado"
            Else
                txtTitle.Value = "Certificado de Qualificações"
            End If
        End If


        Utils.SetDadosComuns(Me)

        Relatorio2.DataSource = SourceSubReport

    End Sub

    Private mediaCursoDL139DoRelatorio As Boolean
    Private semOpcoesDoRelatorio As Boolean

    ''' <summary>
    ''' Runs as this report begins binding, so GetWatermark reads this report's flags and not those
    ''' of the last report built on the thread.
    ''' </summary>
    Private Sub P019_ItemDataBinding(sender As Object, e As EventArgs) Handles Me.ItemDataBinding
        MediaCursoDL139 = mediaCursoDL139DoRelatorio
        SemOpcoes = semOpcoesDoRelatorio
    End Sub

    Public Sub AddRowSub(ByVal item As _SubP019.Formula)
        SourceSubReport.Add(item)
    End Sub

    Public Sub AddRowsSub(ByVal items As IEnumerable(Of _SubP019.Formula))
        SourceSubReport.AddRange(items)
    End Sub

    ''' <summary>
    ''' Converts the table's rows into typed sub-report items, then appends them through AddRowsSub.
    ''' </summary>
    Public Sub AddSourceSub(ByVal source As DataTable)
        AddRowsSub(MilaLia.Core.Extensions.Data.DataTables.ToTypedList(Of _SubP019.Formula)(source))
    End Sub


    ''' <summary>
    ''' Page 1 gets the header image, the last page the footer, and every other page the middle
    ''' image. The "_b" variants are used only when both flags are false. In a one-page report
    ''' pageNumber equals pageCount, but the header branch is checked first, so that page gets the
    ''' header.
    ''' </summary>
    Public Shared Function GetWatermark(ByVal pageNumber As Integer, ByVal pageCount As Integer) As Image
        If pageNumber = 1 Then
            If SemOpcoes Then
                Return CType(My.Resources.ResourceManager.GetObject("p19_cabecalho"), Image)
            ElseIf MediaCursoDL139 Then
                Return CType(My.Resources.ResourceManager.GetObject("p19_cabecalho"), Image)
            Else
                Return CType(My.Resources.ResourceManager.GetObject("p19_cabecalho_b"), Image)
            End If

        ElseIf pageNumber = pageCount Then
            If SemOpcoes Then
                Return CType(My.Resources.ResourceManager.GetObject("p19_rodape"), Image)
            ElseIf MediaCursoDL139 Then
                Return CType(My.Resources.ResourceManager.GetObject("p19_rodape"), Image)
            Else
                Return CType(My.Resources.ResourceManager.GetObject("p19_rodape_b"), Image)
            End If
        Else
            If SemOpcoes Then
                Return CType(My.Resources.ResourceManager.GetObject("p19_middle"), Image)
            ElseIf MediaCursoDL139 Then
                Return CType(My.Resources.ResourceManager.GetObject("p19_middle"), Image)
            Else
                Return CType(My.Resources.ResourceManager.GetObject("p19_middle_b"), Image)
            End If
        End If
    End Function


End Class

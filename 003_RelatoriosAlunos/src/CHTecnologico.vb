Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Text
Imports MilaLia.Reporting

Namespace Relatorios.Alunos
Public Class CHTecnologico
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' The single Formula built by the constructor; AddRows fills its Dados list and SetToReport
    ''' hands the same object to the report.
    ''' </summary>
    Private source As Formula


    Public Sub New(ByVal NomeAdministrativo As String, ByVal CargoAdministrativo As String, ByVal NomeEscola As String, ByVal NomeAluno As String, ByVal TipoDocumentoAluno As String, ByVal NrDocumentoAluno As String, ByVal NomePai As String, ByVal NomeMae As String, ByVal DataNascimentoAluno As String, ByVal AnoLetivo As String, ByVal NivelEnsino As String, ByVal Curso As String, ByVal Portaria As String, ByVal ObsFinais As String, ByVal MediaFinalCursoValores As String, ByVal MediaFinalCursoPontos As String)
        MyBase.New()
        InitializeComponent()
        ' All sixteen arguments are copied here, but only the header and text-block fields feed
        ' TextoFinal below. ObsFinais and the two final averages are stored for binding only.
        source = New Formula() With {.NomeAdministrativo = NomeAdministrativo, .CargoAdministrativo = CargoAdministrativo, .NomeEscola = NomeEscola, .NomeAluno = NomeAluno, .TipoDocumentoAluno = TipoDocumentoAluno, .NrDocumentoAluno = NrDocumentoAluno, .NomePai = NomePai, .NomeMae = NomeMae, .DataNascimentoAluno = DataNascimentoAluno, .AnoLetivo = AnoLetivo, .NivelEnsino = NivelEnsino, .Curso = Curso, .Portaria = Portaria, .ObsFinais = ObsFinais, .MediaFinalCursoValores = MediaFinalCursoValores, .MediaFinalCursoPontos = MediaFinalCursoPontos}


        ' The paragraph is built once, in this constructor. Changing source fields afterwards does
        ' not update TextoFinal.
        Dim TextoFinal = New StringBuilder()

        ' Bold tags are appended as raw literals, while field values and some literal phrases pass
        ' through ToHtml. String.Concat treats a Nothing argument as empty, so an unset NrAlvara
        ' adds nothing.
        TextoFinal.Append(
            String.Concat("------------", source.NomeAdministrativo.ToHtml(), ", ", source.CargoAdministrativo.ToHtml(), " do <b>", source.NomeEscola.ToHtml(), "</b>, ", ", Alavará n.º ".ToHtml(), source.NrAlvara))

        TextoFinal.Append(
            "certifica, em cumprimento do despacho exarado no requirimento arquivado nestes serviços, que ".ToHtml())


        TextoFinal.Append(
          String.Concat("<b>", source.NomeAluno.ToHtml(), "</b> portadora do ", source.TipoDocumentoAluno.ToHtml(), " n.º ".ToHtml(), source.NrDocumentoAluno.ToHtml()))

        TextoFinal.Append(
         String.Concat(" filha de ", source.NomePai.ToHtml(), " e de ", source.NomeMae.ToHtml(), ", nascida em ", source.DataNascimentoAluno.ToHtml(), ", <b> concluiu, neste estabelicimento de ensino, no ano letivo "))

        ' NivelEnsino must not be Nothing, because ToUpper is called on it before ToHtml.
        TextoFinal.Append(
      String.Concat(source.AnoLetivo.ToHtml(), " O ", source.NivelEnsino.ToUpper().ToHtml(), ", ", source.Curso.ToHtml(), ", de acordo com a ", source.Portaria.ToHtml(), ", com as seguintes classificações finais por disciplina:".ToHtml()))

        ' HtmlTextBox1 shows this string through its "{Fields.TextoFinal}" expression once the
        ' data source is set.
        source.TextoFinal = TextoFinal.ToString()
    End Sub

    Public Sub AddRows(Dados As List(Of Formula.Linha))

        ' The incoming rows are appended after any existing ones, in the order given, with no
        ' sorting or duplicate check. List.AddRange throws ArgumentNullException if Dados is
        ' Nothing.
        source.Dados.AddRange(Dados)


    End Sub

    Public Sub SetToReport()
        ' The report is bound to one object rather than a collection, so the header sections
        ' render fields from that single Formula.
        Me.DataSource = source

    End Sub

    ''' <summary>
    ''' Required method for telerik Reporting designer support
    ''' - do not modify using code editor.
    ''' </summary>
    Private Sub InitializeComponent()
        Dim group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group2 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.HtmlTextBox1 = New Telerik.Reporting.HtmlTextBox()
        Me.groupFooterSection1 = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(2.5R)
        Me.groupFooterSection.Name = "groupFooterSection"
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(2.5R)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.HtmlTextBox1})
        Me.groupHeaderSection.Name = "groupHeaderSection"
        '
        'HtmlTextBox1
        '
        Me.HtmlTextBox1.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.00010012308484874666R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.00010012308484874666R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.HtmlTextBox1.Name = "HtmlTextBox1"
        Me.HtmlTextBox1.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(14.999797821044922R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.1998999118804932R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.HtmlTextBox1.Value = "{Fields.TextoFinal}"
        '
        'groupFooterSection1
        '
        Me.groupFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.5R)
        Me.groupFooterSection1.Name = "groupFooterSection1"
        '
        'groupHeaderSection1
        '
        Me.groupHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.5R)
        Me.groupHeaderSection1.Name = "groupHeaderSection1"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.5R)
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(2R)
        Me.detail.Name = "detail"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.5R)
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(CHTecnologico.Formula)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'group1
        '
        group1.GroupFooter = Me.groupFooterSection
        group1.GroupHeader = Me.groupHeaderSection
        group1.Name = "group"
        '
        'group2
        '
        group2.GroupFooter = Me.groupFooterSection1
        group2.GroupHeader = Me.groupHeaderSection1
        group2.Name = "group1"
        '
        'CHTecnologico
        '
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group1, group2})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.groupHeaderSection1, Me.groupFooterSection1, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "CHTecnologico"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(New Telerik.Reporting.Drawing.Unit(25.399999618530273R, Telerik.Reporting.Drawing.UnitType.Mm), New Telerik.Reporting.Drawing.Unit(25.399999618530273R, Telerik.Reporting.Drawing.UnitType.Mm), New Telerik.Reporting.Drawing.Unit(25.399999618530273R, Telerik.Reporting.Drawing.UnitType.Mm), New Telerik.Reporting.Drawing.Unit(25.399999618530273R, Telerik.Reporting.Drawing.UnitType.Mm))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2R)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(15.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    ''' <summary>
    ''' These are the designer-created sections and items that InitializeComponent instantiates and
    ''' wires into the report.
    ''' </summary>
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents HtmlTextBox1 As Telerik.Reporting.HtmlTextBox
    Friend WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents groupHeaderSection1 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection1 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource

''' <summary>
''' ObjectDataSource1 is typed to this class in InitializeComponent, so the designer can see its
''' property names as fields.
''' </summary>
Public Class Formula
    ''' <summary>
    ''' Each row holds one grade per discipline, grouped by component. The two Ordem values are
    ''' carried along, but nothing shown here sorts by them.
    ''' </summary>
    Public Class Linha
        Public Property OrdemComponente As Integer
        Public Property Componente As String
        Public Property OrdemDisciplina As Integer
        Public Property Disciplina As String
        Public Property NotaValores As Integer
        Public Property NotaDescricao As String

    End Class

#Region "Cabeçalho"
    ' Autoridade
    Public Property NomeAdministrativo As String
    Public Property CargoAdministrativo As String
    Public Property NomeEscola As String
    Public Property NrAlvara As String

#End Region

#Region " Bloco de Texto "

    Public Property NomeAluno As String
    Public Property TipoDocumentoAluno As String
    Public Property NrDocumentoAluno As String
    Public Property NomePai As String
    Public Property NomeMae As String
    Public Property DataNascimentoAluno As String

    Public Property AnoLetivo As String
    Public Property NivelEnsino As String
    Public Property Curso As String
    Public Property Portaria As String

    ''' <summary>
    ''' This list is created inline so AddRows can call AddRange without a null check.
    ''' </summary>
    Public Property Dados As List(Of Linha) = New List(Of Linha)
    Public Property ObsFinais As String

#End Region

#Region "Rodapé"

    Public Property MediaFinalCursoValores As String
    Public Property MediaFinalCursoPontos As String


#End Region

#Region "Texto Unico"
    Public Property TextoFinal As String

#End Region

End Class

End Class
End Namespace

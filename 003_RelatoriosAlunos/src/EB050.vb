Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos
    ''' <summary>
    ''' Rows are grouped by Periodo, then by AnoEscolar. Group1 has no grouping key, so it forms one
    ''' outer group whose header, with the title and school year, repeats on every page.
    ''' </summary>
    Public Class EB050
        Inherits Telerik.Reporting.Report

        ''' <summary>
        ''' InitializeComponent has to run before the two assignments below, because it creates
        ''' txtAnoLetivo and txtIDRelatorio; setting them earlier would dereference Nothing. The
        ''' dados properties are read without a check, so dados must not be Nothing.
        ''' </summary>
        Public Sub New(dados As Construtor)
            ' This call is required by the designer.
            InitializeComponent()
            ' Add any initialization after the InitializeComponent() call.
            Utils.SetDadosComuns(Me)
            ' txtAnoLetivo sits in the Group1 header, so this value repeats on every page.
            Me.txtAnoLetivo.Value = dados.AnoLetivo
            ' This replaces the empty footer value that InitializeComponent sets. Telerik treats a
            ' value that starts with "=" as an expression rather than as literal text.
            Me.txtIDRelatorio.Value = dados.IDRelatorio
        End Sub

#Region " Construtor "
        ''' <summary>
        ''' Carries the values for each run that do not come from the data rows; the constructor
        ''' copies them into text boxes.
        ''' </summary>
        Public Class Construtor
            ''' <summary>
            ''' This is printed in the page footer unless the caller sets another value.
            ''' </summary>
            Public Property IDRelatorio As String = "EB050"
            ''' <summary>
            ''' This has no default, so it stays Nothing unless the caller sets it.
            ''' </summary>
            Public Property AnoLetivo As String
        End Class
#End Region

#Region " Formula "
        ''' <summary>
        ''' Property names must match the Fields.* names used in the report expressions. The grade
        ''' columns are printed under "% NOTA n" headers, and a zero prints as "-". The grouped
        ''' columns are sums: with Nota1=10 and Nota2=15, the "=&lt; 2" column shows 25. Because the
        ''' values are Int32, every share and average prints as a whole number.
        ''' </summary>
        Public Class Formula
            ''' <summary>
            ''' Group2 groups rows on this value, and its header shows it as "{Fields.Periodo}
            ''' Periodo".
            ''' </summary>
            Public Property Periodo As String
            ''' <summary>
            ''' Group3 groups rows on this value. Its header holds both the column titles and
            ''' "{Fields.AnoEscolar} Ano", so each year starts its own titled block.
            ''' </summary>
            Public Property AnoEscolar As String
            ''' <summary>
            ''' Printed left-aligned in the first detail column; each Formula item gives one detail
            ''' row.
            ''' </summary>
            Public Property Disciplina As String
            ''' <summary>
            ''' MediaPositivas, MediaNegativas and MediaGlobal print under "+", "-" and "GLOB."
            ''' exactly as given, without the zero-to-dash rule.
            ''' </summary>
            Public Property MediaPositivas As Int32
            Public Property MediaNegativas As Int32
            Public Property MediaGlobal As Int32
            ''' <summary>
            ''' Each grade feeds its own column and one or more sum columns. With Nota3=20, Nota4=30
            ''' and Nota5=10, "=&gt; 3" shows 60 and "=&gt; 4" shows 40. A zero prints "-" in its
            ''' own column but still adds 0 to the sums.
            ''' </summary>
            Public Property Nota1 As Int32
            Public Property Nota2 As Int32
            Public Property Nota3 As Int32
            Public Property Nota4 As Int32
            Public Property Nota5 As Int32

        End Class
#End Region

#Region "Tipar lista do report"
        ''' <summary>
        ''' This replaces the ObjectDataSource set in InitializeComponent, which only declares the
        ''' Formula shape.
        ''' </summary>
        Public Sub AddSource(items As IEnumerable(Of Formula))
            ' This must be called after construction and before rendering, or the report binds
            ' only the empty ObjectDataSource.
            Me.DataSource = items
        End Sub

        ''' <summary>
        ''' The table is converted with ToTypedList so that both overloads bind the same Formula
        ''' shape.
        ''' </summary>
        Public Sub AddSource(source As DataTable)
            ' This delegates to the overload above, so both inputs end in the same DataSource
            ' assignment.
            Me.AddSource(source.ToTypedList(Of Formula))
        End Sub
#End Region

        Private Sub InitializeComponent()
            Dim formattingRule5 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
            Dim formattingRule6 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
            Dim group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
            Dim group2 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
            Dim group3 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
            Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
            Me.GroupFooterSection1 = New Telerik.Reporting.GroupFooterSection()
            Me.GroupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
            Me.TextBox7 = New Telerik.Reporting.TextBox()
            Me.txtAnoLetivo = New Telerik.Reporting.TextBox()
            Me.TextBox31 = New Telerik.Reporting.TextBox()
            Me.GroupFooterSection2 = New Telerik.Reporting.GroupFooterSection()
            Me.GroupHeaderSection2 = New Telerik.Reporting.GroupHeaderSection()
            Me.TextBox24 = New Telerik.Reporting.TextBox()
            Me.GroupFooterSection3 = New Telerik.Reporting.GroupFooterSection()
            Me.GroupHeaderSection3 = New Telerik.Reporting.GroupHeaderSection()
            Me.TextBox4 = New Telerik.Reporting.TextBox()
            Me.TextBox3 = New Telerik.Reporting.TextBox()
            Me.TextBox5 = New Telerik.Reporting.TextBox()
            Me.TextBox6 = New Telerik.Reporting.TextBox()
            Me.TextBox8 = New Telerik.Reporting.TextBox()
            Me.TextBox9 = New Telerik.Reporting.TextBox()
            Me.TextBox10 = New Telerik.Reporting.TextBox()
            Me.TextBox11 = New Telerik.Reporting.TextBox()
            Me.TextBox12 = New Telerik.Reporting.TextBox()
            Me.TextBox13 = New Telerik.Reporting.TextBox()
            Me.TextBox14 = New Telerik.Reporting.TextBox()
            Me.TextBox15 = New Telerik.Reporting.TextBox()
            Me.TextBox16 = New Telerik.Reporting.TextBox()
            Me.TextBox17 = New Telerik.Reporting.TextBox()
            Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
            Me.txtNomeEscola = New Telerik.Reporting.TextBox()
            Me.Shape1 = New Telerik.Reporting.Shape()
            Me.Shape2 = New Telerik.Reporting.Shape()
            Me.detail = New Telerik.Reporting.DetailSection()
            Me.TextBox18 = New Telerik.Reporting.TextBox()
            Me.TextBox19 = New Telerik.Reporting.TextBox()
            Me.TextBox20 = New Telerik.Reporting.TextBox()
            Me.TextBox21 = New Telerik.Reporting.TextBox()
            Me.TextBox22 = New Telerik.Reporting.TextBox()
            Me.TextBox23 = New Telerik.Reporting.TextBox()
            Me.TextBox25 = New Telerik.Reporting.TextBox()
            Me.TextBox26 = New Telerik.Reporting.TextBox()
            Me.TextBox27 = New Telerik.Reporting.TextBox()
            Me.TextBox28 = New Telerik.Reporting.TextBox()
            Me.TextBox29 = New Telerik.Reporting.TextBox()
            Me.TextBox30 = New Telerik.Reporting.TextBox()
            Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
            Me.txtFaxEscola = New Telerik.Reporting.TextBox()
            Me.txtTelfEscola = New Telerik.Reporting.TextBox()
            Me.txtEmailEscola = New Telerik.Reporting.TextBox()
            Me.txtIDRelatorio = New Telerik.Reporting.TextBox()
            Me.txtMoradaEscola = New Telerik.Reporting.TextBox()
            Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
            Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
            Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
            Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
            Me.TextBox164 = New Telerik.Reporting.TextBox()
            Me.TextBox66 = New Telerik.Reporting.TextBox()
            CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
            '
            'GroupFooterSection1
            '
            Me.GroupFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
            Me.GroupFooterSection1.Name = "GroupFooterSection1"
            Me.GroupFooterSection1.Style.BorderColor.[Default] = System.Drawing.Color.Silver
            Me.GroupFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
            '
            'GroupHeaderSection1
            '
            Me.GroupHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.5R)
            Me.GroupHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox7, Me.txtAnoLetivo, Me.TextBox31})
            Me.GroupHeaderSection1.Name = "GroupHeaderSection1"
            Me.GroupHeaderSection1.PrintOnEveryPage = True
            '
            'TextBox7
            '
            Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.0970754623413086R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
            Me.TextBox7.Name = "TextBox7"
            Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.902623176574707R), Telerik.Reporting.Drawing.Unit.Cm(0.60000091791152954R))
            Me.TextBox7.Style.BackgroundColor = System.Drawing.Color.Navy
            Me.TextBox7.Style.Color = System.Drawing.Color.White
            Me.TextBox7.Style.Font.Bold = True
            Me.TextBox7.Style.Font.Name = "Tahoma"
            Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
            Me.TextBox7.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(15.0R)
            Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox7.Value = "MAPA DE ANÁLISE DE CLASSIFICAÇÕES - POR TURMA"
            '
            'txtAnoLetivo
            '
            Me.txtAnoLetivo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.89999997615814209R))
            Me.txtAnoLetivo.Name = "txtAnoLetivo"
            Me.txtAnoLetivo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6600000858306885R), Telerik.Reporting.Drawing.Unit.Cm(0.60000008344650269R))
            Me.txtAnoLetivo.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.txtAnoLetivo.Style.BorderColor.[Default] = System.Drawing.Color.Silver
            Me.txtAnoLetivo.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
            Me.txtAnoLetivo.Style.Color = System.Drawing.Color.Navy
            Me.txtAnoLetivo.Style.Font.Name = "Tahoma"
            Me.txtAnoLetivo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
            Me.txtAnoLetivo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtAnoLetivo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtAnoLetivo.Value = ""
            '
            'TextBox31
            '
            Me.TextBox31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00020005040278192609R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
            Me.TextBox31.Name = "TextBox31"
            Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.0966749191284179R), Telerik.Reporting.Drawing.Unit.Cm(0.60000091791152954R))
            Me.TextBox31.Style.BackgroundColor = System.Drawing.Color.Navy
            Me.TextBox31.Style.BorderColor.[Default] = System.Drawing.Color.DarkGray
            Me.TextBox31.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox31.Style.Color = System.Drawing.Color.White
            Me.TextBox31.Style.Font.Bold = False
            Me.TextBox31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox31.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(10.0R)
            Me.TextBox31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
            Me.TextBox31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox31.Value = "ENSINO BÁSICO"
            '
            'GroupFooterSection2
            '
            Me.GroupFooterSection2.Height = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
            Me.GroupFooterSection2.Name = "GroupFooterSection2"
            Me.GroupFooterSection2.Style.BorderColor.Top = System.Drawing.Color.Red
            Me.GroupFooterSection2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
            '
            'GroupHeaderSection2
            '
            Me.GroupHeaderSection2.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
            Me.GroupHeaderSection2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox24})
            Me.GroupHeaderSection2.Name = "GroupHeaderSection2"
            Me.GroupHeaderSection2.PrintOnEveryPage = True
            '
            'TextBox24
            '
            Me.TextBox24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.372085571289062R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
            Me.TextBox24.Name = "TextBox24"
            Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox24.Style.BackgroundColor = System.Drawing.Color.Navy
            Me.TextBox24.Style.Color = System.Drawing.Color.White
            Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox24.Value = "{Fields.Periodo} Periodo"
            '
            'GroupFooterSection3
            '
            Me.GroupFooterSection3.Height = Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R)
            Me.GroupFooterSection3.Name = "GroupFooterSection3"
            Me.GroupFooterSection3.Style.BorderColor.[Default] = System.Drawing.Color.Silver
            Me.GroupFooterSection3.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
            '
            'GroupHeaderSection3
            '
            Me.GroupHeaderSection3.Height = Telerik.Reporting.Drawing.Unit.Cm(2.0R)
            Me.GroupHeaderSection3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox4, Me.TextBox3, Me.TextBox5, Me.TextBox6, Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.TextBox11, Me.TextBox12, Me.TextBox13, Me.TextBox14, Me.TextBox15, Me.TextBox16, Me.TextBox17})
            Me.GroupHeaderSection3.Name = "GroupHeaderSection3"
            Me.GroupHeaderSection3.PrintOnEveryPage = True
            Me.GroupHeaderSection3.Style.BorderColor.[Default] = System.Drawing.Color.Silver
            Me.GroupHeaderSection3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
            '
            'TextBox4
            '
            Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0001001230848748667R), Telerik.Reporting.Drawing.Unit.Cm(0.82583779096603394R))
            Me.TextBox4.Name = "TextBox4"
            Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.7300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(1.1000000238418579R))
            Me.TextBox4.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox4.Style.BorderColor.[Default] = System.Drawing.Color.Silver
            Me.TextBox4.Style.BorderColor.Right = System.Drawing.Color.White
            Me.TextBox4.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox4.Style.Color = System.Drawing.Color.Navy
            Me.TextBox4.Style.Font.Name = "Tahoma"
            Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
            Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox4.Value = "DISCIPLINA"
            '
            'TextBox3
            '
            Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00020004430552944541R), Telerik.Reporting.Drawing.Unit.Cm(0.2859442532062531R))
            Me.TextBox3.Name = "TextBox3"
            Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5800000429153442R), Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R))
            Me.TextBox3.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox3.Style.BorderColor.[Default] = System.Drawing.Color.Silver
            Me.TextBox3.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox3.Style.Color = System.Drawing.Color.Navy
            Me.TextBox3.Style.Font.Name = "Tahoma"
            Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
            Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox3.Value = "{Fields.AnoEscolar} Ano"
            '
            'TextBox5
            '
            Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.7303004264831543R), Telerik.Reporting.Drawing.Unit.Cm(0.82583779096603394R))
            Me.TextBox5.Name = "TextBox5"
            Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.25R), Telerik.Reporting.Drawing.Unit.Cm(1.0998998880386353R))
            Me.TextBox5.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox5.Style.BorderColor.[Default] = System.Drawing.Color.Silver
            Me.TextBox5.Style.BorderColor.Left = System.Drawing.Color.White
            Me.TextBox5.Style.BorderColor.Right = System.Drawing.Color.White
            Me.TextBox5.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox5.Style.Color = System.Drawing.Color.Navy
            Me.TextBox5.Style.Font.Name = "Tahoma"
            Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
            Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox5.Value = "% NOTA 1"
            '
            'TextBox6
            '
            Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.0001001358032227R), Telerik.Reporting.Drawing.Unit.Cm(0.82583779096603394R))
            Me.TextBox6.Name = "TextBox6"
            Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.25R), Telerik.Reporting.Drawing.Unit.Cm(1.100000023841858R))
            Me.TextBox6.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox6.Style.BorderColor.[Default] = System.Drawing.Color.Silver
            Me.TextBox6.Style.BorderColor.Left = System.Drawing.Color.White
            Me.TextBox6.Style.BorderColor.Right = System.Drawing.Color.White
            Me.TextBox6.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox6.Style.Color = System.Drawing.Color.Navy
            Me.TextBox6.Style.Font.Name = "Tahoma"
            Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
            Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox6.Value = "% NOTA 2"
            '
            'TextBox8
            '
            Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.250300407409668R), Telerik.Reporting.Drawing.Unit.Cm(0.82583779096603394R))
            Me.TextBox8.Name = "TextBox8"
            Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.25R), Telerik.Reporting.Drawing.Unit.Cm(1.0998998880386353R))
            Me.TextBox8.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox8.Style.BorderColor.[Default] = System.Drawing.Color.Silver
            Me.TextBox8.Style.BorderColor.Left = System.Drawing.Color.White
            Me.TextBox8.Style.BorderColor.Right = System.Drawing.Color.White
            Me.TextBox8.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox8.Style.Color = System.Drawing.Color.Navy
            Me.TextBox8.Style.Font.Name = "Tahoma"
            Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
            Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox8.Value = "% NOTA 3"
            '
            'TextBox9
            '
            Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.500500679016113R), Telerik.Reporting.Drawing.Unit.Cm(0.82583779096603394R))
            Me.TextBox9.Name = "TextBox9"
            Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.25R), Telerik.Reporting.Drawing.Unit.Cm(1.0998998880386353R))
            Me.TextBox9.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox9.Style.BorderColor.[Default] = System.Drawing.Color.Silver
            Me.TextBox9.Style.BorderColor.Left = System.Drawing.Color.White
            Me.TextBox9.Style.BorderColor.Right = System.Drawing.Color.White
            Me.TextBox9.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox9.Style.Color = System.Drawing.Color.Navy
            Me.TextBox9.Style.Font.Name = "Tahoma"
            Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
            Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox9.Value = "% NOTA 4"
            '
            'TextBox10
            '
            Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.750701904296875R), Telerik.Reporting.Drawing.Unit.Cm(0.82583779096603394R))
            Me.TextBox10.Name = "TextBox10"
            Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.25R), Telerik.Reporting.Drawing.Unit.Cm(1.0998998880386353R))
            Me.TextBox10.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox10.Style.BorderColor.[Default] = System.Drawing.Color.Silver
            Me.TextBox10.Style.BorderColor.Left = System.Drawing.Color.White
            Me.TextBox10.Style.BorderColor.Right = System.Drawing.Color.White
            Me.TextBox10.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox10.Style.Color = System.Drawing.Color.Navy
            Me.TextBox10.Style.Font.Name = "Tahoma"
            Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
            Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox10.Value = "% NOTA 5"
            '
            'TextBox11
            '
            Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.0009021759033203R), Telerik.Reporting.Drawing.Unit.Cm(0.82583779096603394R))
            Me.TextBox11.Name = "TextBox11"
            Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0299999713897705R), Telerik.Reporting.Drawing.Unit.Cm(1.100000023841858R))
            Me.TextBox11.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox11.Style.BorderColor.Bottom = System.Drawing.Color.White
            Me.TextBox11.Style.BorderColor.[Default] = System.Drawing.Color.Silver
            Me.TextBox11.Style.BorderColor.Left = System.Drawing.Color.White
            Me.TextBox11.Style.BorderColor.Right = System.Drawing.Color.White
            Me.TextBox11.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox11.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox11.Style.Color = System.Drawing.Color.Navy
            Me.TextBox11.Style.Font.Name = "Tahoma"
            Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
            Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox11.Value = "%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " =< 2"
            '
            'TextBox12
            '
            Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.0311002731323242R), Telerik.Reporting.Drawing.Unit.Cm(0.82583779096603394R))
            Me.TextBox12.Name = "TextBox12"
            Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0299999713897705R), Telerik.Reporting.Drawing.Unit.Cm(1.100000023841858R))
            Me.TextBox12.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox12.Style.BorderColor.Bottom = System.Drawing.Color.White
            Me.TextBox12.Style.BorderColor.[Default] = System.Drawing.Color.Silver
            Me.TextBox12.Style.BorderColor.Left = System.Drawing.Color.White
            Me.TextBox12.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox12.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox12.Style.Color = System.Drawing.Color.Navy
            Me.TextBox12.Style.Font.Name = "Tahoma"
            Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
            Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox12.Value = "%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " => 3"
            '
            'TextBox13
            '
            Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.0612993240356445R), Telerik.Reporting.Drawing.Unit.Cm(0.82583779096603394R))
            Me.TextBox13.Name = "TextBox13"
            Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0299999713897705R), Telerik.Reporting.Drawing.Unit.Cm(1.0998998880386353R))
            Me.TextBox13.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox13.Style.BorderColor.Bottom = System.Drawing.Color.White
            Me.TextBox13.Style.BorderColor.[Default] = System.Drawing.Color.Silver
            Me.TextBox13.Style.BorderColor.Left = System.Drawing.Color.White
            Me.TextBox13.Style.BorderColor.Right = System.Drawing.Color.White
            Me.TextBox13.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox13.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox13.Style.Color = System.Drawing.Color.Navy
            Me.TextBox13.Style.Font.Name = "Tahoma"
            Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
            Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox13.Value = "%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " => 4"
            '
            'TextBox14
            '
            Me.TextBox14.CanGrow = False
            Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.091499328613281R), Telerik.Reporting.Drawing.Unit.Cm(1.4557373523712158R))
            Me.TextBox14.Name = "TextBox14"
            Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.89000266790390015R), Telerik.Reporting.Drawing.Unit.Cm(0.43020805716514587R))
            Me.TextBox14.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox14.Style.BorderColor.Bottom = System.Drawing.Color.White
            Me.TextBox14.Style.BorderColor.[Default] = System.Drawing.Color.Silver
            Me.TextBox14.Style.BorderColor.Left = System.Drawing.Color.White
            Me.TextBox14.Style.BorderColor.Right = System.Drawing.Color.White
            Me.TextBox14.Style.BorderColor.Top = System.Drawing.Color.White
            Me.TextBox14.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox14.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox14.Style.Color = System.Drawing.Color.Navy
            Me.TextBox14.Style.Font.Name = "Tahoma"
            Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
            Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox14.Value = "+"
            '
            'TextBox15
            '
            Me.TextBox15.CanGrow = False
            Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.981702804565430R), Telerik.Reporting.Drawing.Unit.Cm(1.4558373689651489R))
            Me.TextBox15.Name = "TextBox15"
            Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.95999997854232788R), Telerik.Reporting.Drawing.Unit.Cm(0.43010795116424561R))
            Me.TextBox15.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox15.Style.BorderColor.Bottom = System.Drawing.Color.White
            Me.TextBox15.Style.BorderColor.[Default] = System.Drawing.Color.Silver
            Me.TextBox15.Style.BorderColor.Left = System.Drawing.Color.White
            Me.TextBox15.Style.BorderColor.Right = System.Drawing.Color.White
            Me.TextBox15.Style.BorderColor.Top = System.Drawing.Color.White
            Me.TextBox15.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox15.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox15.Style.Color = System.Drawing.Color.Navy
            Me.TextBox15.Style.Font.Name = "Tahoma"
            Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
            Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox15.Value = "-"
            '
            'TextBox16
            '
            Me.TextBox16.CanGrow = False
            Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.94190216064453R), Telerik.Reporting.Drawing.Unit.Cm(1.4557737112045288R))
            Me.TextBox16.Name = "TextBox16"
            Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0581974983215332R), Telerik.Reporting.Drawing.Unit.Cm(0.46999999880790710R))
            Me.TextBox16.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox16.Style.BorderColor.Bottom = System.Drawing.Color.White
            Me.TextBox16.Style.BorderColor.[Default] = System.Drawing.Color.Silver
            Me.TextBox16.Style.BorderColor.Left = System.Drawing.Color.White
            Me.TextBox16.Style.BorderColor.Top = System.Drawing.Color.White
            Me.TextBox16.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox16.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox16.Style.Color = System.Drawing.Color.Navy
            Me.TextBox16.Style.Font.Name = "Arial"
            Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox16.Value = "GLOB."
            '
            'TextBox17
            '
            Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.091499328613281R), Telerik.Reporting.Drawing.Unit.Cm(0.82583779096603394R))
            Me.TextBox17.Name = "TextBox17"
            Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9085986614227295R), Telerik.Reporting.Drawing.Unit.Cm(0.62969928979873657R))
            Me.TextBox17.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox17.Style.BorderColor.Bottom = System.Drawing.Color.White
            Me.TextBox17.Style.BorderColor.[Default] = System.Drawing.Color.Silver
            Me.TextBox17.Style.BorderColor.Left = System.Drawing.Color.White
            Me.TextBox17.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox17.Style.Color = System.Drawing.Color.Navy
            Me.TextBox17.Style.Font.Name = "Tahoma"
            Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
            Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox17.Value = "Média Classificação"
            '
            'pageHeaderSection1
            '
            Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.799999952316284R)
            Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtNomeEscola, Me.Shape1, Me.Shape2, Me.pbLogoDireita, Me.pbLogoEsquerda, Me.pbLogoCentral})
            Me.pageHeaderSection1.Name = "pageHeaderSection1"
            '
            'txtNomeEscola
            '
            Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.984375R))
            Me.txtNomeEscola.Name = "txtNomeEscola"
            Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999799728393555R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
            Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
            Me.txtNomeEscola.Style.Font.Bold = True
            Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
            Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtNomeEscola.Value = ""
            '
            'Shape1
            '
            Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.5R))
            Me.Shape1.Name = "Shape1"
            Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
            Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
            Me.Shape1.Style.BackgroundColor = System.Drawing.Color.Navy
            Me.Shape1.Style.BorderColor.[Default] = System.Drawing.Color.Blue
            Me.Shape1.Style.Color = System.Drawing.Color.Navy
            Me.Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.5R)
            '
            'Shape2
            '
            Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.6322915554046631R))
            Me.Shape2.Name = "Shape2"
            Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
            Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
            Me.Shape2.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.Shape2.Style.BorderColor.[Default] = System.Drawing.Color.Blue
            Me.Shape2.Style.Color = System.Drawing.Color.Silver
            Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            '
            'detail
            '
            Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R)
            Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox18, Me.TextBox19, Me.TextBox20, Me.TextBox21, Me.TextBox22, Me.TextBox23, Me.TextBox25, Me.TextBox26, Me.TextBox27, Me.TextBox28, Me.TextBox29, Me.TextBox30})
            Me.detail.Name = "detail"
            '
            'TextBox18
            '
            formattingRule5.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
            formattingRule5.Style.Color = System.Drawing.Color.Navy
            formattingRule5.Style.Font.Name = "Arial"
            formattingRule5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            formattingRule5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            formattingRule5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox18.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
            Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.941802978515625R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
            Me.TextBox18.Name = "TextBox18"
            Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0581974983215332R), Telerik.Reporting.Drawing.Unit.Cm(0.39999943971633911R))
            Me.TextBox18.Style.BackgroundColor = System.Drawing.Color.White
            Me.TextBox18.Style.BorderColor.[Default] = System.Drawing.Color.Silver
            Me.TextBox18.Style.BorderColor.Left = System.Drawing.Color.Silver
            Me.TextBox18.Style.BorderColor.Top = System.Drawing.Color.Silver
            Me.TextBox18.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox18.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox18.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox18.Style.Color = System.Drawing.Color.Black
            Me.TextBox18.Style.Font.Name = "Arial"
            Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox18.Value = "= Fields.MediaGlobal"
            '
            'TextBox19
            '
            Me.TextBox19.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
            Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.981603622436523R), Telerik.Reporting.Drawing.Unit.Cm(0.00019943872757721692R))
            Me.TextBox19.Name = "TextBox19"
            Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.95999997854232788R), Telerik.Reporting.Drawing.Unit.Cm(0.39980000257492065R))
            Me.TextBox19.Style.BackgroundColor = System.Drawing.Color.White
            Me.TextBox19.Style.BorderColor.[Default] = System.Drawing.Color.Silver
            Me.TextBox19.Style.BorderColor.Left = System.Drawing.Color.Silver
            Me.TextBox19.Style.BorderColor.Right = System.Drawing.Color.Silver
            Me.TextBox19.Style.BorderColor.Top = System.Drawing.Color.Silver
            Me.TextBox19.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox19.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox19.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox19.Style.Color = System.Drawing.Color.Black
            Me.TextBox19.Style.Font.Name = "Arial"
            Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox19.Value = "= Fields.MediaNegativas"
            '
            'TextBox20
            '
            Me.TextBox20.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
            Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.091499328613281R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
            Me.TextBox20.Name = "TextBox20"
            Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8899042010307312R), Telerik.Reporting.Drawing.Unit.Cm(0.39999943971633911R))
            Me.TextBox20.Style.BackgroundColor = System.Drawing.Color.White
            Me.TextBox20.Style.BorderColor.[Default] = System.Drawing.Color.Silver
            Me.TextBox20.Style.BorderColor.Left = System.Drawing.Color.Silver
            Me.TextBox20.Style.BorderColor.Right = System.Drawing.Color.Silver
            Me.TextBox20.Style.BorderColor.Top = System.Drawing.Color.Silver
            Me.TextBox20.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox20.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox20.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox20.Style.Color = System.Drawing.Color.Black
            Me.TextBox20.Style.Font.Name = "Arial"
            Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox20.Value = "= Fields.MediaPositivas"
            '
            'TextBox21
            '
            Me.TextBox21.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
            Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.0612993240356445R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
            Me.TextBox21.Name = "TextBox21"
            Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0299999713897705R), Telerik.Reporting.Drawing.Unit.Cm(0.40000006556510925R))
            Me.TextBox21.Style.BackgroundColor = System.Drawing.Color.White
            Me.TextBox21.Style.BorderColor.[Default] = System.Drawing.Color.Silver
            Me.TextBox21.Style.BorderColor.Left = System.Drawing.Color.Silver
            Me.TextBox21.Style.BorderColor.Right = System.Drawing.Color.Silver
            Me.TextBox21.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox21.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox21.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox21.Style.Color = System.Drawing.Color.Black
            Me.TextBox21.Style.Font.Name = "Arial"
            Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox21.Value = "= Fields.Nota4 + Fields.Nota5"
            '
            'TextBox22
            '
            Me.TextBox22.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
            Me.TextBox22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.031102180480957R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
            Me.TextBox22.Name = "TextBox22"
            Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0299984216690063R), Telerik.Reporting.Drawing.Unit.Cm(0.40000006556510925R))
            Me.TextBox22.Style.BackgroundColor = System.Drawing.Color.White
            Me.TextBox22.Style.BorderColor.[Default] = System.Drawing.Color.Silver
            Me.TextBox22.Style.BorderColor.Left = System.Drawing.Color.Silver
            Me.TextBox22.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox22.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox22.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox22.Style.Color = System.Drawing.Color.Black
            Me.TextBox22.Style.Font.Name = "Arial"
            Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox22.Value = "= Fields.Nota3 + Fields.Nota4 + Fields.Nota5"
            '
            'TextBox23
            '
            Me.TextBox23.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
            Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.0009021759033203R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
            Me.TextBox23.Name = "TextBox23"
            Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0299999713897705R), Telerik.Reporting.Drawing.Unit.Cm(0.40000006556510925R))
            Me.TextBox23.Style.BackgroundColor = System.Drawing.Color.White
            Me.TextBox23.Style.BorderColor.[Default] = System.Drawing.Color.Silver
            Me.TextBox23.Style.BorderColor.Left = System.Drawing.Color.Silver
            Me.TextBox23.Style.BorderColor.Right = System.Drawing.Color.Silver
            Me.TextBox23.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox23.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox23.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox23.Style.Color = System.Drawing.Color.Black
            Me.TextBox23.Style.Font.Name = "Arial"
            Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox23.Value = "= Fields.Nota1 + Fields.Nota2"
            '
            'TextBox25
            '
            Me.TextBox25.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
            Me.TextBox25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.750701904296875R), Telerik.Reporting.Drawing.Unit.Cm(0.00019943872757721692R))
            Me.TextBox25.Name = "TextBox25"
            Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.25R), Telerik.Reporting.Drawing.Unit.Cm(0.399800568819046R))
            Me.TextBox25.Style.BackgroundColor = System.Drawing.Color.White
            Me.TextBox25.Style.BorderColor.[Default] = System.Drawing.Color.Silver
            Me.TextBox25.Style.BorderColor.Left = System.Drawing.Color.Silver
            Me.TextBox25.Style.BorderColor.Right = System.Drawing.Color.Silver
            Me.TextBox25.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox25.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox25.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox25.Style.Color = System.Drawing.Color.Black
            Me.TextBox25.Style.Font.Name = "Arial"
            Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox25.Value = "= IIf(Fields.nota5 = 0, '-', Fields.nota5)"
            '
            'TextBox26
            '
            Me.TextBox26.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
            Me.TextBox26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.500500679016113R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
            Me.TextBox26.Name = "TextBox26"
            Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.25000154972076416R), Telerik.Reporting.Drawing.Unit.Cm(0.40000006556510925R))
            Me.TextBox26.Style.BackgroundColor = System.Drawing.Color.White
            Me.TextBox26.Style.BorderColor.[Default] = System.Drawing.Color.Silver
            Me.TextBox26.Style.BorderColor.Left = System.Drawing.Color.Silver
            Me.TextBox26.Style.BorderColor.Right = System.Drawing.Color.Silver
            Me.TextBox26.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox26.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox26.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox26.Style.Color = System.Drawing.Color.Black
            Me.TextBox26.Style.Font.Name = "Arial"
            Me.TextBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox26.Value = "= IIf(Fields.nota4 = 0, '-', Fields.nota4)"
            '
            'TextBox27
            '
            Me.TextBox27.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
            Me.TextBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.2339582443237305R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
            Me.TextBox27.Name = "TextBox27"
            Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2663424015045166R), Telerik.Reporting.Drawing.Unit.Cm(0.40000006556510925R))
            Me.TextBox27.Style.BackgroundColor = System.Drawing.Color.White
            Me.TextBox27.Style.BorderColor.[Default] = System.Drawing.Color.Silver
            Me.TextBox27.Style.BorderColor.Left = System.Drawing.Color.Silver
            Me.TextBox27.Style.BorderColor.Right = System.Drawing.Color.Silver
            Me.TextBox27.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox27.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox27.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox27.Style.Color = System.Drawing.Color.Black
            Me.TextBox27.Style.Font.Name = "Arial"
            Me.TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox27.Value = "= IIf(Fields.nota3 = 0, '-', Fields.nota3)"
            '
            'TextBox28
            '
            Me.TextBox28.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
            Me.TextBox28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.9837584495544434R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
            Me.TextBox28.Name = "TextBox28"
            Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.25R), Telerik.Reporting.Drawing.Unit.Cm(0.40000006556510925R))
            Me.TextBox28.Style.BackgroundColor = System.Drawing.Color.White
            Me.TextBox28.Style.BorderColor.[Default] = System.Drawing.Color.Silver
            Me.TextBox28.Style.BorderColor.Left = System.Drawing.Color.Silver
            Me.TextBox28.Style.BorderColor.Right = System.Drawing.Color.Silver
            Me.TextBox28.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox28.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox28.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox28.Style.Color = System.Drawing.Color.Black
            Me.TextBox28.Style.Font.Name = "Arial"
            Me.TextBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox28.Value = "= IIf(Fields.nota2 = 0, '-', Fields.nota2)"
            '
            'TextBox29
            '
            Me.TextBox29.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
            Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.7302002906799316R), Telerik.Reporting.Drawing.Unit.Cm(0.00019943872757721692R))
            Me.TextBox29.Name = "TextBox29"
            Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.25R), Telerik.Reporting.Drawing.Unit.Cm(0.399800568819046R))
            Me.TextBox29.Style.BackgroundColor = System.Drawing.Color.White
            Me.TextBox29.Style.BorderColor.[Default] = System.Drawing.Color.Silver
            Me.TextBox29.Style.BorderColor.Left = System.Drawing.Color.Silver
            Me.TextBox29.Style.BorderColor.Right = System.Drawing.Color.Silver
            Me.TextBox29.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox29.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox29.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox29.Style.Color = System.Drawing.Color.Black
            Me.TextBox29.Style.Font.Name = "Arial"
            Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox29.Value = "= IIf(Fields.Nota1 = 0, '-', Fields.Nota1)"
            '
            'TextBox30
            '
            formattingRule6.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
            formattingRule6.Style.Color = System.Drawing.Color.Navy
            formattingRule6.Style.Font.Name = "Arial"
            formattingRule6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            formattingRule6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox30.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule6})
            Me.TextBox30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
            Me.TextBox30.Name = "TextBox30"
            Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.7300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
            Me.TextBox30.Style.BackgroundColor = System.Drawing.Color.White
            Me.TextBox30.Style.BorderColor.[Default] = System.Drawing.Color.Silver
            Me.TextBox30.Style.BorderColor.Right = System.Drawing.Color.Silver
            Me.TextBox30.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox30.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox30.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox30.Style.Color = System.Drawing.Color.Black
            Me.TextBox30.Style.Font.Name = "Arial"
            Me.TextBox30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
            Me.TextBox30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox30.Value = "= Fields.Disciplina"
            '
            'pageFooterSection1
            '
            Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.9354180097579956R)
            Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtFaxEscola, Me.txtTelfEscola, Me.txtEmailEscola, Me.txtIDRelatorio, Me.txtMoradaEscola, Me.TextBox164, Me.TextBox66})
            Me.pageFooterSection1.Name = "pageFooterSection1"
            Me.pageFooterSection1.Style.BorderColor.[Default] = System.Drawing.Color.Silver
            Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
            '
            'txtFaxEscola
            '
            Me.txtFaxEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Top
            Me.txtFaxEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.065028190612793R), Telerik.Reporting.Drawing.Unit.Cm(0.46062514185905457R))
            Me.txtFaxEscola.Name = "txtFaxEscola"
            Me.txtFaxEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9346697330474854R), Telerik.Reporting.Drawing.Unit.Cm(0.40000006556510925R))
            Me.txtFaxEscola.Style.Color = System.Drawing.Color.Gray
            Me.txtFaxEscola.Style.Font.Bold = False
            Me.txtFaxEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
            Me.txtFaxEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.txtFaxEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtFaxEscola.Value = ""
            '
            'txtTelfEscola
            '
            Me.txtTelfEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Top
            Me.txtTelfEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.0612993240356445R), Telerik.Reporting.Drawing.Unit.Cm(0.0035414504818618298R))
            Me.txtTelfEscola.Name = "txtTelfEscola"
            Me.txtTelfEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9346697330474854R), Telerik.Reporting.Drawing.Unit.Cm(0.40000006556510925R))
            Me.txtTelfEscola.Style.BorderColor.[Default] = System.Drawing.Color.Gray
            Me.txtTelfEscola.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtTelfEscola.Style.Color = System.Drawing.Color.Gray
            Me.txtTelfEscola.Style.Font.Bold = False
            Me.txtTelfEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
            Me.txtTelfEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.txtTelfEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtTelfEscola.Value = ""
            '
            'txtEmailEscola
            '
            Me.txtEmailEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Top
            Me.txtEmailEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.854424476623535R), Telerik.Reporting.Drawing.Unit.Cm(0.93541687726974487R))
            Me.txtEmailEscola.Name = "txtEmailEscola"
            Me.txtEmailEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.1452732086181641R), Telerik.Reporting.Drawing.Unit.Cm(0.40000006556510925R))
            Me.txtEmailEscola.Style.Color = System.Drawing.Color.Gray
            Me.txtEmailEscola.Style.Font.Bold = False
            Me.txtEmailEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
            Me.txtEmailEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.txtEmailEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtEmailEscola.Value = ""
            '
            'txtIDRelatorio
            '
            Me.txtIDRelatorio.Anchoring = Telerik.Reporting.AnchoringStyles.Top
            Me.txtIDRelatorio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.059424664825201035R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
            Me.txtIDRelatorio.Name = "txtIDRelatorio"
            Me.txtIDRelatorio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.0R), Telerik.Reporting.Drawing.Unit.Cm(0.40354090929031372R))
            Me.txtIDRelatorio.Style.BorderColor.[Default] = System.Drawing.Color.Gray
            Me.txtIDRelatorio.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtIDRelatorio.Style.Color = System.Drawing.Color.Gray
            Me.txtIDRelatorio.Style.Font.Bold = False
            Me.txtIDRelatorio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
            Me.txtIDRelatorio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
            Me.txtIDRelatorio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtIDRelatorio.Value = ""
            '
            'txtMoradaEscola
            '
            Me.txtMoradaEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Top
            Me.txtMoradaEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.0596251487731934R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
            Me.txtMoradaEscola.Name = "txtMoradaEscola"
            Me.txtMoradaEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.996413230895996R), Telerik.Reporting.Drawing.Unit.Cm(0.86062556505203247R))
            Me.txtMoradaEscola.Style.BorderColor.[Default] = System.Drawing.Color.Gray
            Me.txtMoradaEscola.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtMoradaEscola.Style.Color = System.Drawing.Color.Gray
            Me.txtMoradaEscola.Style.Font.Bold = False
            Me.txtMoradaEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
            Me.txtMoradaEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtMoradaEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
            Me.txtMoradaEscola.Value = ""
            '
            'ObjectDataSource1
            '
            Me.ObjectDataSource1.DataSource = GetType(EB050.Formula)
            Me.ObjectDataSource1.Name = "ObjectDataSource1"
            '
            'pbLogoDireita
            '
            Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.799999237060547R), Telerik.Reporting.Drawing.Unit.Cm(0.30000004172325134R))
            Me.pbLogoDireita.Name = "pbLogoDireita"
            Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
            Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
            '
            'pbLogoEsquerda
            '
            Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4331243634223938R), Telerik.Reporting.Drawing.Unit.Cm(0.30000004172325134R))
            Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
            Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
            Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
            '
            'pbLogoCentral
            '
            Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.6352071762084961R), Telerik.Reporting.Drawing.Unit.Cm(0.30000004172325134R))
            Me.pbLogoCentral.Name = "pbLogoCentral"
            Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
            Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
            '
            'TextBox164
            '
            Me.TextBox164.Format = "{0:d}"
            Me.TextBox164.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.4812498092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.935416579246521R))
            Me.TextBox164.Name = "TextBox164"
            Me.TextBox164.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.71875R), Telerik.Reporting.Drawing.Unit.Cm(0.40000021457672119R))
            Me.TextBox164.Style.Color = System.Drawing.Color.Gray
            Me.TextBox164.Style.Font.Bold = False
            Me.TextBox164.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
            Me.TextBox164.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
            Me.TextBox164.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox164.Value = "= Now()"
            '
            'TextBox66
            '
            Me.TextBox66.Format = "{0:d}"
            Me.TextBox66.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.935416579246521R))
            Me.TextBox66.Name = "TextBox66"
            Me.TextBox66.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4810495376586914R), Telerik.Reporting.Drawing.Unit.Cm(0.40000021457672119R))
            Me.TextBox66.Style.Color = System.Drawing.Color.Gray
            Me.TextBox66.Style.Font.Bold = False
            Me.TextBox66.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
            Me.TextBox66.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
            Me.TextBox66.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox66.Value = "Impresso em:"
            '
            'EB050
            '
            Me.DataSource = Me.ObjectDataSource1
            group1.GroupFooter = Me.GroupFooterSection1
            group1.GroupHeader = Me.GroupHeaderSection1
            group1.Name = "Group1"
            group2.GroupFooter = Me.GroupFooterSection2
            group2.GroupHeader = Me.GroupHeaderSection2
            group2.Groupings.Add(New Telerik.Reporting.Grouping("=Fields.Periodo"))
            group2.Name = "Group2"
            group3.GroupFooter = Me.GroupFooterSection3
            group3.GroupHeader = Me.GroupHeaderSection3
            group3.Groupings.Add(New Telerik.Reporting.Grouping("=Fields.AnoEscolar"))
            group3.Name = "Group3"
            Me.Groups.AddRange(New Telerik.Reporting.Group() {group1, group2, group3})
            Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.GroupHeaderSection1, Me.GroupFooterSection1, Me.GroupHeaderSection2, Me.GroupFooterSection2, Me.GroupHeaderSection3, Me.GroupFooterSection3, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
            Me.Name = "RelatorioEB050"
            Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
            Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
            Me.Style.BackgroundColor = System.Drawing.Color.White
            styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
            styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
            styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
            Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
            Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.000099182128906R)
            CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

        End Sub
        Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
        Friend WithEvents detail As Telerik.Reporting.DetailSection
        Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
        Friend WithEvents Shape1 As Telerik.Reporting.Shape
        Friend WithEvents Shape2 As Telerik.Reporting.Shape
        Friend WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
        Friend WithEvents Group1 As Telerik.Reporting.Group
        Friend WithEvents GroupFooterSection1 As Telerik.Reporting.GroupFooterSection
        Friend WithEvents GroupHeaderSection1 As Telerik.Reporting.GroupHeaderSection
        Friend WithEvents Group2 As Telerik.Reporting.Group
        Friend WithEvents GroupFooterSection2 As Telerik.Reporting.GroupFooterSection
        Friend WithEvents GroupHeaderSection2 As Telerik.Reporting.GroupHeaderSection
        ''' <summary>
        ''' TextBox24 is the Periodo banner; its section has PrintOnEveryPage, so it repeats after a
        ''' page break.
        ''' </summary>
        Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
        ''' <summary>
        ''' TextBox18 to TextBox30 are the detail cells. They share a formatting rule that tests
        ''' RowNumber() % 2 = 0: row 2 gives 0 and turns navy, while row 3 gives 1 and stays black.
        ''' </summary>
        Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox27 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox28 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
        Private WithEvents TextBox7 As Telerik.Reporting.TextBox
        Private WithEvents TextBox31 As Telerik.Reporting.TextBox
        Friend WithEvents Group3 As Telerik.Reporting.Group
        Friend WithEvents GroupFooterSection3 As Telerik.Reporting.GroupFooterSection
        Friend WithEvents GroupHeaderSection3 As Telerik.Reporting.GroupHeaderSection
        ''' <summary>
        ''' The school name, contact boxes and logos start empty in InitializeComponent, and this
        ''' class assigns none of them itself.
        ''' </summary>
        Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
        Private WithEvents txtAnoLetivo As Telerik.Reporting.TextBox
        Private WithEvents txtFaxEscola As Telerik.Reporting.TextBox
        Private WithEvents txtTelfEscola As Telerik.Reporting.TextBox
        Private WithEvents txtEmailEscola As Telerik.Reporting.TextBox
        Private WithEvents txtIDRelatorio As Telerik.Reporting.TextBox
        Private WithEvents txtMoradaEscola As Telerik.Reporting.TextBox
        Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
        Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
        Private WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
        ''' <summary>
        ''' TextBox164 evaluates Now() when the report renders and formats it with "{0:d}", so it
        ''' shows the short date next to the "Impresso em:" label in TextBox66.
        ''' </summary>
        Private WithEvents TextBox164 As Telerik.Reporting.TextBox
        Private WithEvents TextBox66 As Telerik.Reporting.TextBox
    End Class
End Namespace

Imports System.ComponentModel
Imports System.Drawing
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos.EB008GarbeVex
    Partial Public Class Relatorio
        Inherits Telerik.Reporting.Report
        Implements IRelatoriosEB008

        '''<summary>
        '''Required method for telerik Reporting designer support
        '''</summary>
        '''<remarks>
        '''DO NOT MODIFY contents of this method with the code editor.
        '''</remarks>
        Private Sub InitializeComponentPart9()
            Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Relatorio))
            Dim group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
            Dim group4 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
            Dim group2 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
            Dim group3 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
            Dim group As Telerik.Reporting.Group = New Telerik.Reporting.Group()
            Dim StyleRule4 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
            '
            'pageFooterSection1
            '
            Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_Impressao, Me.TextBox111, Me.txtIDRelatorio, Me.txtTelfEscola, Me.txtFaxEscola, Me.txtEmailEscola, Me.txtMoradaEScola})
            Me.pageFooterSection1.Name = "pageFooterSection1"
            Me.pageFooterSection1.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.pageFooterSection1.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            '
            'txt_Impressao
            '
            Me.txt_Impressao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0051563386805355549R), Telerik.Reporting.Drawing.Unit.Cm(0.7000003457069397R))
            Me.txt_Impressao.Name = "txt_Impressao"
            Me.txt_Impressao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9997998476028442R), Telerik.Reporting.Drawing.Unit.Cm(0.49990004301071167R))
            Me.txt_Impressao.Style.Color = System.Drawing.Color.Gray
            Me.txt_Impressao.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.txt_Impressao.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            resources.ApplyResources(Me.txt_Impressao, "txt_Impressao")
            '
            'TextBox111
            '
            Me.TextBox111.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.0049540996551514R), Telerik.Reporting.Drawing.Unit.Cm(0.7000003457069397R))
            Me.TextBox111.Name = "TextBox111"
            Me.TextBox111.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0000004768371582R), Telerik.Reporting.Drawing.Unit.Cm(0.4998994767665863R))
            Me.TextBox111.Style.Color = System.Drawing.Color.Gray
            Me.TextBox111.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox111.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            resources.ApplyResources(Me.TextBox111, "TextBox111")
            '
            'txtIDRelatorio
            '
            Me.txtIDRelatorio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
            Me.txtIDRelatorio.Name = "txtIDRelatorio"
            Me.txtIDRelatorio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5001993179321289R), Telerik.Reporting.Drawing.Unit.Cm(0.50000178813934326R))
            Me.txtIDRelatorio.Style.Color = System.Drawing.Color.Gray
            Me.txtIDRelatorio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.txtIDRelatorio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            resources.ApplyResources(Me.txtIDRelatorio, "txtIDRelatorio")
            '
            'txtTelfEscola
            '
            Me.txtTelfEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16R), Telerik.Reporting.Drawing.Unit.Cm(0R))
            Me.txtTelfEscola.Name = "txtTelfEscola"
            Me.txtTelfEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0002012252807617R), Telerik.Reporting.Drawing.Unit.Cm(0.30000105500221252R))
            Me.txtTelfEscola.Style.Color = System.Drawing.Color.Gray
            Me.txtTelfEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
            Me.txtTelfEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.txtTelfEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            resources.ApplyResources(Me.txtTelfEscola, "txtTelfEscola")
            '
            'txtFaxEscola
            '
            Me.txtFaxEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16R), Telerik.Reporting.Drawing.Unit.Cm(0.29999458789825439R))
            Me.txtFaxEscola.Name = "txtFaxEscola"
            Me.txtFaxEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0002012252807617R), Telerik.Reporting.Drawing.Unit.Cm(0.30000105500221252R))
            Me.txtFaxEscola.Style.Color = System.Drawing.Color.Gray
            Me.txtFaxEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
            Me.txtFaxEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.txtFaxEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            resources.ApplyResources(Me.txtFaxEscola, "txtFaxEscola")
            '
            'txtEmailEscola
            '
            Me.txtEmailEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.699999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.60019588470458984R))
            Me.txtEmailEscola.Name = "txtEmailEscola"
            Me.txtEmailEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.3000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.59970498085021973R))
            Me.txtEmailEscola.Style.Color = System.Drawing.Color.Gray
            Me.txtEmailEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
            Me.txtEmailEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.txtEmailEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
            resources.ApplyResources(Me.txtEmailEscola, "txtEmailEscola")
            '
            'txtMoradaEScola
            '
            Me.txtMoradaEScola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.500399351119995R), Telerik.Reporting.Drawing.Unit.Cm(0R))
            Me.txtMoradaEScola.Name = "txtMoradaEScola"
            Me.txtMoradaEScola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.499600410461426R), Telerik.Reporting.Drawing.Unit.Cm(0.50000178813934326R))
            Me.txtMoradaEScola.Style.Color = System.Drawing.Color.Gray
            Me.txtMoradaEScola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.txtMoradaEScola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtMoradaEScola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            resources.ApplyResources(Me.txtMoradaEScola, "txtMoradaEScola")
            '
            'ReportFooterSection1
            '
            Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.2000011205673218R)
            Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox153})
            Me.ReportFooterSection1.Name = "ReportFooterSection1"
            '
            'TextBox153
            '
            Me.TextBox153.Docking = Telerik.Reporting.DockingStyle.Fill
            Me.TextBox153.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
            Me.TextBox153.Name = "TextBox153"
            Me.TextBox153.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.040000915527344R), Telerik.Reporting.Drawing.Unit.Cm(1.2000011205673218R))
            Me.TextBox153.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            resources.ApplyResources(Me.TextBox153, "TextBox153")
            '
            'group1
            '
            group1.GroupFooter = Me.footerAssinaturaEE
            group1.GroupHeader = Me.groupHeaderSection1
            group1.Name = "group1"
            '
            'group4
            '
            group4.GroupFooter = Me.footerEspacamento
            group4.GroupHeader = Me.groupHeaderSection4
            group4.Name = "group4"
            '
            'group2
            '
            group2.GroupFooter = Me.footerContactos
            group2.GroupHeader = Me.groupHeaderSection2
            group2.Name = "group2"
            '
            'group3
            '
            group3.GroupFooter = Me.footerIrmaos
            group3.GroupHeader = Me.groupHeaderSection3
            group3.Name = "group3"
            '
            'group
            '
            group.GroupFooter = Me.footerDeslocacao
            group.GroupHeader = Me.groupHeaderSection
            group.Name = "group"
            Me.Groups.AddRange(New Telerik.Reporting.Group() {group1, group4, group2, group3, group})
            Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection1, Me.footerAssinaturaEE, Me.groupHeaderSection4, Me.footerEspacamento, Me.groupHeaderSection2, Me.footerContactos, Me.groupHeaderSection3, Me.footerIrmaos, Me.groupHeaderSection, Me.footerDeslocacao, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportFooterSection1})
            Me.Name = "RelatorioPedidoAtualizacaoDados"
            Me.PageSettings.Landscape = False
            Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
            Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
            Me.Style.BackgroundColor = System.Drawing.Color.White
            Me.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
            StyleRule4.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
            StyleRule4.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
            StyleRule4.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
            Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule4})
            Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.040000915527344R)
            CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

        End Sub

    End Class
End Namespace

Namespace Relatorios.Alunos
Partial Class AtividadesPeriodo
    ''' <summary>
    ''' Required method for telerik Reporting designer support - do not modify
    ''' the contents of this method with the code editor.
    ''' </summary>
    Private Sub InitializeComponent()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.txtNome = New Telerik.Reporting.TextBox()
        Me.txtPeriodo = New Telerik.Reporting.TextBox()
        Me.txtPrevistas = New Telerik.Reporting.TextBox()
        Me.txtDadas = New Telerik.Reporting.TextBox()
        Me.txtAssistidas = New Telerik.Reporting.TextBox()
        Me.txtInjustificadas = New Telerik.Reporting.TextBox()
        Me.txtJustificadas = New Telerik.Reporting.TextBox()
        Me.txtNota = New Telerik.Reporting.TextBox()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.lblAtividades = New Telerik.Reporting.TextBox()
        Me.lblPeriodo = New Telerik.Reporting.TextBox()
        Me.lblAulasGrp = New Telerik.Reporting.TextBox()
        Me.lblFaltasGrp = New Telerik.Reporting.TextBox()
        Me.lblAvaliacaoGrp = New Telerik.Reporting.TextBox()
        Me.lblPrevistas = New Telerik.Reporting.TextBox()
        Me.lblDadas = New Telerik.Reporting.TextBox()
        Me.lblAssistidas = New Telerik.Reporting.TextBox()
        Me.lblInjustificadas = New Telerik.Reporting.TextBox()
        Me.lblJustificadas = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.35R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtNome, Me.txtPeriodo, Me.txtPrevistas, Me.txtDadas, Me.txtAssistidas, Me.txtInjustificadas, Me.txtJustificadas, Me.txtNota})
        Me.detail.Name = "detail"
        '
        'txtNome
        '
        Me.txtNome.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNome.Name = "txtNome"
        Me.txtNome.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.5R), Telerik.Reporting.Drawing.Unit.Cm(0.35R))
        Me.txtNome.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNome.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNome.Style.Color = System.Drawing.Color.Black
        Me.txtNome.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtNome.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNome.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNome.Value = "= Fields.Nome"
        '
        'txtPeriodo
        '
        Me.txtPeriodo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtPeriodo.Name = "txtPeriodo"
        Me.txtPeriodo.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom), Telerik.Reporting.AnchoringStyles)
        Me.txtPeriodo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.35R))
        Me.txtPeriodo.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtPeriodo.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtPeriodo.Style.Color = System.Drawing.Color.Black
        Me.txtPeriodo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtPeriodo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtPeriodo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPeriodo.Value = "= Fields.Periodo"
        '
        'txtPrevistas
        '
        Me.txtPrevistas.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtPrevistas.Name = "txtPrevistas"
        Me.txtPrevistas.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom), Telerik.Reporting.AnchoringStyles)
        Me.txtPrevistas.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.35R))
        Me.txtPrevistas.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtPrevistas.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtPrevistas.Style.Color = System.Drawing.Color.Black
        Me.txtPrevistas.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtPrevistas.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtPrevistas.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPrevistas.Value = "= Fields.APrevistas"
        '
        'txtDadas
        '
        Me.txtDadas.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDadas.Name = "txtDadas"
        Me.txtDadas.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom), Telerik.Reporting.AnchoringStyles)
        Me.txtDadas.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.35R))
        Me.txtDadas.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDadas.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDadas.Style.Color = System.Drawing.Color.Black
        Me.txtDadas.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtDadas.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDadas.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDadas.Value = "= Fields.ADadas"
        '
        'txtAssistidas
        '
        Me.txtAssistidas.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtAssistidas.Name = "txtAssistidas"
        Me.txtAssistidas.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom), Telerik.Reporting.AnchoringStyles)
        Me.txtAssistidas.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.35R))
        Me.txtAssistidas.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAssistidas.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAssistidas.Style.Color = System.Drawing.Color.Black
        Me.txtAssistidas.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtAssistidas.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAssistidas.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAssistidas.Value = "= Fields.AAssistidas"
        '
        'txtInjustificadas
        '
        Me.txtInjustificadas.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtInjustificadas.Name = "txtInjustificadas"
        Me.txtInjustificadas.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom), Telerik.Reporting.AnchoringStyles)
        Me.txtInjustificadas.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.35R))
        Me.txtInjustificadas.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtInjustificadas.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtInjustificadas.Style.Color = System.Drawing.Color.Black
        Me.txtInjustificadas.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtInjustificadas.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtInjustificadas.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtInjustificadas.Value = "= Fields.FInjustificadas"
        '
        'txtJustificadas
        '
        Me.txtJustificadas.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtJustificadas.Name = "txtJustificadas"
        Me.txtJustificadas.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom), Telerik.Reporting.AnchoringStyles)
        Me.txtJustificadas.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.35R))
        Me.txtJustificadas.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtJustificadas.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtJustificadas.Style.Color = System.Drawing.Color.Black
        Me.txtJustificadas.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtJustificadas.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtJustificadas.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtJustificadas.Value = "= Fields.FJustificadas"
        '
        'txtNota
        '
        Me.txtNota.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota.Name = "txtNota"
        Me.txtNota.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.45R), Telerik.Reporting.Drawing.Unit.Cm(0.35R))
        Me.txtNota.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota.Style.Color = System.Drawing.Color.Black
        Me.txtNota.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtNota.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota.Value = "= Fields.Nota"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.75R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.lblAtividades, Me.lblPeriodo, Me.lblAulasGrp, Me.lblFaltasGrp, Me.lblAvaliacaoGrp, Me.lblPrevistas, Me.lblDadas, Me.lblAssistidas, Me.lblInjustificadas, Me.lblJustificadas})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'lblAtividades
        '
        Me.lblAtividades.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.lblAtividades.Name = "lblAtividades"
        Me.lblAtividades.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.5R), Telerik.Reporting.Drawing.Unit.Cm(0.75R))
        Me.lblAtividades.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.lblAtividades.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.lblAtividades.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.lblAtividades.Style.Color = System.Drawing.Color.Navy
        Me.lblAtividades.Style.Font.Bold = True
        Me.lblAtividades.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.lblAtividades.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.lblAtividades.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblAtividades.Value = "Atividades"
        '
        'lblPeriodo
        '
        Me.lblPeriodo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.lblPeriodo.Name = "lblPeriodo"
        Me.lblPeriodo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.75R))
        Me.lblPeriodo.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.lblPeriodo.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.lblPeriodo.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.lblPeriodo.Style.Color = System.Drawing.Color.Navy
        Me.lblPeriodo.Style.Font.Bold = True
        Me.lblPeriodo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.lblPeriodo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.lblPeriodo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblPeriodo.Value = "Período"
        '
        'lblAulasGrp
        '
        Me.lblAulasGrp.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.lblAulasGrp.Name = "lblAulasGrp"
        Me.lblAulasGrp.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.lblAulasGrp.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.lblAulasGrp.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.lblAulasGrp.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.lblAulasGrp.Style.Color = System.Drawing.Color.Navy
        Me.lblAulasGrp.Style.Font.Bold = True
        Me.lblAulasGrp.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.lblAulasGrp.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.lblAulasGrp.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblAulasGrp.Value = "Aulas"
        '
        'lblFaltasGrp
        '
        Me.lblFaltasGrp.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.lblFaltasGrp.Name = "lblFaltasGrp"
        Me.lblFaltasGrp.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.lblFaltasGrp.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.lblFaltasGrp.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.lblFaltasGrp.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.lblFaltasGrp.Style.Color = System.Drawing.Color.Navy
        Me.lblFaltasGrp.Style.Font.Bold = True
        Me.lblFaltasGrp.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.lblFaltasGrp.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.lblFaltasGrp.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblFaltasGrp.Value = "Faltas"
        '
        'lblAvaliacaoGrp
        '
        Me.lblAvaliacaoGrp.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.lblAvaliacaoGrp.Name = "lblAvaliacaoGrp"
        Me.lblAvaliacaoGrp.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.45R), Telerik.Reporting.Drawing.Unit.Cm(0.75R))
        Me.lblAvaliacaoGrp.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.lblAvaliacaoGrp.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.lblAvaliacaoGrp.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.lblAvaliacaoGrp.Style.Color = System.Drawing.Color.Navy
        Me.lblAvaliacaoGrp.Style.Font.Bold = True
        Me.lblAvaliacaoGrp.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.lblAvaliacaoGrp.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.lblAvaliacaoGrp.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblAvaliacaoGrp.Value = "Avaliação Período"
        '
        'lblPrevistas
        '
        Me.lblPrevistas.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.lblPrevistas.Name = "lblPrevistas"
        Me.lblPrevistas.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.35R))
        Me.lblPrevistas.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.lblPrevistas.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.lblPrevistas.Style.Color = System.Drawing.Color.Navy
        Me.lblPrevistas.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.lblPrevistas.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.lblPrevistas.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblPrevistas.Value = "Previstas"
        '
        'lblDadas
        '
        Me.lblDadas.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.lblDadas.Name = "lblDadas"
        Me.lblDadas.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.35R))
        Me.lblDadas.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.lblDadas.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.lblDadas.Style.Color = System.Drawing.Color.Navy
        Me.lblDadas.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.lblDadas.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.lblDadas.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblDadas.Value = "Dadas"
        '
        'lblAssistidas
        '
        Me.lblAssistidas.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.lblAssistidas.Name = "lblAssistidas"
        Me.lblAssistidas.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.35R))
        Me.lblAssistidas.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.lblAssistidas.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.lblAssistidas.Style.Color = System.Drawing.Color.Navy
        Me.lblAssistidas.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.lblAssistidas.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.lblAssistidas.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblAssistidas.Value = "Assistidas"
        '
        'lblInjustificadas
        '
        Me.lblInjustificadas.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.lblInjustificadas.Name = "lblInjustificadas"
        Me.lblInjustificadas.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.35R))
        Me.lblInjustificadas.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.lblInjustificadas.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.lblInjustificadas.Style.Color = System.Drawing.Color.Navy
        Me.lblInjustificadas.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.lblInjustificadas.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.lblInjustificadas.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblInjustificadas.Value = "Inj."
        '
        'lblJustificadas
        '
        Me.lblJustificadas.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.lblJustificadas.Name = "lblJustificadas"
        Me.lblJustificadas.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.35R))
        Me.lblJustificadas.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.lblJustificadas.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.lblJustificadas.Style.Color = System.Drawing.Color.Navy
        Me.lblJustificadas.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.lblJustificadas.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.lblJustificadas.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblJustificadas.Value = "Just."
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(AtividadesPeriodo.Formula)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'AtividadesPeriodo
        '
        Me.DataSource = Me.ObjectDataSource1
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail, Me.ReportHeaderSection1})
        Me.Name = "AtividadesPeriodo"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(18.9896R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents detail As Telerik.Reporting.DetailSection
    Private WithEvents txtNome As Telerik.Reporting.TextBox
    Private WithEvents txtPeriodo As Telerik.Reporting.TextBox
    Private WithEvents txtPrevistas As Telerik.Reporting.TextBox
    Private WithEvents txtDadas As Telerik.Reporting.TextBox
    Private WithEvents txtAssistidas As Telerik.Reporting.TextBox
    Private WithEvents txtInjustificadas As Telerik.Reporting.TextBox
    Private WithEvents txtJustificadas As Telerik.Reporting.TextBox
    Private WithEvents txtNota As Telerik.Reporting.TextBox
    Private WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Private WithEvents lblAtividades As Telerik.Reporting.TextBox
    Private WithEvents lblPeriodo As Telerik.Reporting.TextBox
    Private WithEvents lblAulasGrp As Telerik.Reporting.TextBox
    Private WithEvents lblFaltasGrp As Telerik.Reporting.TextBox
    Private WithEvents lblAvaliacaoGrp As Telerik.Reporting.TextBox
    Private WithEvents lblPrevistas As Telerik.Reporting.TextBox
    Private WithEvents lblDadas As Telerik.Reporting.TextBox
    Private WithEvents lblAssistidas As Telerik.Reporting.TextBox
    Private WithEvents lblInjustificadas As Telerik.Reporting.TextBox
    Private WithEvents lblJustificadas As Telerik.Reporting.TextBox
    Private WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
End Class
End Namespace

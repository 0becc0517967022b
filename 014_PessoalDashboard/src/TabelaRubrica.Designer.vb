<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TabelaRubrica
	Inherits Gizmox.WebGUI.Forms.UserControl

	'UserControl overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> _
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing AndAlso (components IsNot Nothing) Then
			components.Dispose()
		End If
		MyBase.Dispose(disposing)
	End Sub

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Dim DataGridViewCellStyle1 As Gizmox.WebGUI.Forms.DataGridViewCellStyle = New Gizmox.WebGUI.Forms.DataGridViewCellStyle
		Me.dgRubrica = New Gizmox.WebGUI.Forms.DataGridView
		Me.ordem = New Gizmox.WebGUI.Forms.DataGridViewTextBoxColumn
		Me.rubrica = New Gizmox.WebGUI.Forms.DataGridViewTextBoxColumn
		Me.montante = New Gizmox.WebGUI.Forms.DataGridViewTextBoxColumn
		Me.ToolTip1 = New Gizmox.WebGUI.Forms.ToolTip
		CType(Me.dgRubrica, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'dgRubrica
		'
		Me.dgRubrica.AllowDrag = False
		DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
		DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
		DataGridViewCellStyle1.FormatProvider = New System.Globalization.CultureInfo("pt-PT")
		Me.dgRubrica.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
		Me.dgRubrica.BorderColor = New Gizmox.WebGUI.Forms.BorderColor(CType((System.Drawing.Color.Black), System.Drawing.Color))
		Me.dgRubrica.BorderWidth = New Gizmox.WebGUI.Forms.BorderWidth(0, 1, 0, 0)
		Dim DataGridViewCellStyle2 As Gizmox.WebGUI.Forms.DataGridViewCellStyle = New Gizmox.WebGUI.Forms.DataGridViewCellStyle
		DataGridViewCellStyle2.Alignment = Gizmox.WebGUI.Forms.DataGridViewContentAlignment.MiddleCenter
		DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(110, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(70, Byte), Integer))
		DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
		DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
		DataGridViewCellStyle2.FormatProvider = New System.Globalization.CultureInfo("pt-PT")
		DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
		DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
		DataGridViewCellStyle2.WrapMode = Gizmox.WebGUI.Forms.DataGridViewTriState.[True]
		Me.dgRubrica.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
		Me.dgRubrica.ColumnHeadersHeightSizeMode = Gizmox.WebGUI.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
		Me.dgRubrica.Columns.AddRange(New Gizmox.WebGUI.Forms.DataGridViewColumn() {Me.ordem, Me.rubrica, Me.montante})
		Me.dgRubrica.Dock = Gizmox.WebGUI.Forms.DockStyle.Top
		Me.dgRubrica.Enabled = False
		Me.dgRubrica.ItemsPerPage = 10000
		Me.dgRubrica.Location = New System.Drawing.Point(0, 0)
		Me.dgRubrica.Name = "dgRubrica"
		Me.dgRubrica.ReadOnly = True
		Me.dgRubrica.RowHeadersVisible = False
		Dim DataGridViewCellStyle3 As Gizmox.WebGUI.Forms.DataGridViewCellStyle = New Gizmox.WebGUI.Forms.DataGridViewCellStyle
		DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(216, Byte), Integer))
		DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
		DataGridViewCellStyle3.FormatProvider = New System.Globalization.CultureInfo("pt-PT")
		Me.dgRubrica.RowsDefaultCellStyle = DataGridViewCellStyle3
		Me.dgRubrica.RowTemplate.DefaultCellStyle.FormatProvider = New System.Globalization.CultureInfo("pt-PT")
		Me.dgRubrica.ScrollBars = Gizmox.WebGUI.Forms.ScrollBars.Vertical
		Me.dgRubrica.Size = New System.Drawing.Size(510, 244)
		Me.dgRubrica.TabIndex = 0
		'
		'ordem
		'
		Dim DataGridViewCellStyle4 As Gizmox.WebGUI.Forms.DataGridViewCellStyle = New Gizmox.WebGUI.Forms.DataGridViewCellStyle
		DataGridViewCellStyle4.Alignment = Gizmox.WebGUI.Forms.DataGridViewContentAlignment.MiddleCenter
		DataGridViewCellStyle4.FormatProvider = New System.Globalization.CultureInfo("pt-PT")
		Me.ordem.DefaultCellStyle = DataGridViewCellStyle4
		Me.ordem.HeaderText = "Ordem"
		Me.ordem.Name = "ordem"
		Me.ordem.ReadOnly = True
		Me.ordem.Width = 50
		'
		'rubrica
		'
		Me.rubrica.AutoSizeMode = Gizmox.WebGUI.Forms.DataGridViewAutoSizeColumnMode.Fill
		Me.rubrica.HeaderText = "Rubrica"
		Me.rubrica.Name = "rubrica"
		Me.rubrica.ReadOnly = True
		'
		'montante
		'
		Dim DataGridViewCellStyle5 As Gizmox.WebGUI.Forms.DataGridViewCellStyle = New Gizmox.WebGUI.Forms.DataGridViewCellStyle
		DataGridViewCellStyle5.Alignment = Gizmox.WebGUI.Forms.DataGridViewContentAlignment.MiddleRight
		DataGridViewCellStyle5.Format = "N2"
		DataGridViewCellStyle5.FormatProvider = New System.Globalization.CultureInfo("pt-PT")
		DataGridViewCellStyle5.NullValue = Nothing
		DataGridViewCellStyle5.Padding = New Gizmox.WebGUI.Forms.Padding(0, 0, 2, 0)
		Me.montante.DefaultCellStyle = DataGridViewCellStyle5
		Me.montante.HeaderText = "Montante"
		Me.montante.Name = "montante"
		Me.montante.ReadOnly = True
		Me.montante.Width = 90
		'
		'TabelaRubrica
		'
		Me.AutoScroll = True
		Me.BorderColor = New Gizmox.WebGUI.Forms.BorderColor(CType((System.Drawing.Color.Black), System.Drawing.Color))
		Me.BorderWidth = New Gizmox.WebGUI.Forms.BorderWidth(0, 1, 0, 0)
		Me.Controls.Add(Me.dgRubrica)
		Me.Size = New System.Drawing.Size(505, 244)
		Me.Text = "DashBoardDirecao"
		CType(Me.dgRubrica, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
    Friend WithEvents ToolTip1 As Gizmox.WebGUI.Forms.ToolTip
    Friend WithEvents dgRubrica As Gizmox.WebGUI.Forms.DataGridView
    Friend WithEvents ordem As Gizmox.WebGUI.Forms.DataGridViewTextBoxColumn
    Friend WithEvents rubrica As Gizmox.WebGUI.Forms.DataGridViewTextBoxColumn
    Friend WithEvents montante As Gizmox.WebGUI.Forms.DataGridViewTextBoxColumn

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TabelaPessoalDocenteNaoDocente
    Inherits Gizmox.WebGUI.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Web Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Web Form Designer
    'It can be modified using the Web Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As Gizmox.WebGUI.Forms.DataGridViewCellStyle = New Gizmox.WebGUI.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As Gizmox.WebGUI.Forms.DataGridViewCellStyle = New Gizmox.WebGUI.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As Gizmox.WebGUI.Forms.DataGridViewCellStyle = New Gizmox.WebGUI.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As Gizmox.WebGUI.Forms.DataGridViewCellStyle = New Gizmox.WebGUI.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As Gizmox.WebGUI.Forms.DataGridViewCellStyle = New Gizmox.WebGUI.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As Gizmox.WebGUI.Forms.DataGridViewCellStyle = New Gizmox.WebGUI.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As Gizmox.WebGUI.Forms.DataGridViewCellStyle = New Gizmox.WebGUI.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As Gizmox.WebGUI.Forms.DataGridViewCellStyle = New Gizmox.WebGUI.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As Gizmox.WebGUI.Forms.DataGridViewCellStyle = New Gizmox.WebGUI.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As Gizmox.WebGUI.Forms.DataGridViewCellStyle = New Gizmox.WebGUI.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As Gizmox.WebGUI.Forms.DataGridViewCellStyle = New Gizmox.WebGUI.Forms.DataGridViewCellStyle()
        Me.dgPessoalDocenteNaoDocente = New Gizmox.WebGUI.Forms.DataGridView()
        Me.numPessoas = New Gizmox.WebGUI.Forms.DataGridViewTextBoxColumn()
        Me.quadro = New Gizmox.WebGUI.Forms.DataGridViewTextBoxColumn()
        Me.qzp = New Gizmox.WebGUI.Forms.DataGridViewTextBoxColumn()
        Me.contratado = New Gizmox.WebGUI.Forms.DataGridViewTextBoxColumn()
        Me.aguardarAposentacao = New Gizmox.WebGUI.Forms.DataGridViewTextBoxColumn()
        Me.pessoalNoutraSituacao = New Gizmox.WebGUI.Forms.DataGridViewTextBoxColumn()
        Me.totalPessoasAbonadas = New Gizmox.WebGUI.Forms.DataGridViewTextBoxColumn()
        Me.ativosNaoAbonados = New Gizmox.WebGUI.Forms.DataGridViewTextBoxColumn()
        Me.ToolTip1 = New Gizmox.WebGUI.Forms.ToolTip()
        CType(Me.dgPessoalDocenteNaoDocente, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgPessoalDocenteNaoDocente
        '
        Me.dgPessoalDocenteNaoDocente.AllowDrag = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.FormatProvider = New System.Globalization.CultureInfo("pt-PT")
        Me.dgPessoalDocenteNaoDocente.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgPessoalDocenteNaoDocente.BorderColor = New Gizmox.WebGUI.Forms.BorderColor(System.Drawing.Color.Transparent)
        DataGridViewCellStyle19.Alignment = Gizmox.WebGUI.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.FromArgb(CType(CType(110, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(70, Byte), Integer))
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle19.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle19.FormatProvider = New System.Globalization.CultureInfo("pt-PT")
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = Gizmox.WebGUI.Forms.DataGridViewTriState.[True]
        Me.dgPessoalDocenteNaoDocente.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle19
        Me.dgPessoalDocenteNaoDocente.ColumnHeadersHeightSizeMode = Gizmox.WebGUI.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgPessoalDocenteNaoDocente.Columns.AddRange(New Gizmox.WebGUI.Forms.DataGridViewColumn() {Me.numPessoas, Me.quadro, Me.qzp, Me.contratado, Me.aguardarAposentacao, Me.pessoalNoutraSituacao, Me.totalPessoasAbonadas, Me.ativosNaoAbonados})
        Me.dgPessoalDocenteNaoDocente.Dock = Gizmox.WebGUI.Forms.DockStyle.Top
        Me.dgPessoalDocenteNaoDocente.Location = New System.Drawing.Point(0, 0)
        Me.dgPessoalDocenteNaoDocente.Name = "dgPessoalDocenteNaoDocente"
        Me.dgPessoalDocenteNaoDocente.RowHeadersVisible = False
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(216, Byte), Integer))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.FormatProvider = New System.Globalization.CultureInfo("pt-PT")
        Me.dgPessoalDocenteNaoDocente.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.dgPessoalDocenteNaoDocente.RowTemplate.DefaultCellStyle.FormatProvider = New System.Globalization.CultureInfo("pt-PT")
        Me.dgPessoalDocenteNaoDocente.ScrollBars = Gizmox.WebGUI.Forms.ScrollBars.Vertical
        Me.dgPessoalDocenteNaoDocente.Size = New System.Drawing.Size(882, 245)
        Me.dgPessoalDocenteNaoDocente.TabIndex = 0
        '
        'numPessoas
        '
        DataGridViewCellStyle3.FormatProvider = New System.Globalization.CultureInfo("pt-PT")
        DataGridViewCellStyle3.Padding = New Gizmox.WebGUI.Forms.Padding(2, 0, 0, 0)
        Me.numPessoas.DefaultCellStyle = DataGridViewCellStyle3
        Me.numPessoas.HeaderText = "N.º Pessoas (unidades)"
        Me.numPessoas.Name = "numPessoas"
        Me.numPessoas.Width = 200
        '
        'quadro
        '
        DataGridViewCellStyle4.Alignment = Gizmox.WebGUI.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.FormatProvider = New System.Globalization.CultureInfo("pt-PT")
        Me.quadro.DefaultCellStyle = DataGridViewCellStyle4
        Me.quadro.HeaderText = "Quadro"
        Me.quadro.Name = "quadro"
        '
        'qzp
        '
        DataGridViewCellStyle5.Alignment = Gizmox.WebGUI.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.FormatProvider = New System.Globalization.CultureInfo("pt-PT")
        Me.qzp.DefaultCellStyle = DataGridViewCellStyle5
        Me.qzp.HeaderText = "QZP"
        Me.qzp.Name = "qzp"
        Me.qzp.Width = 80
        '
        'contratado
        '
        DataGridViewCellStyle6.Alignment = Gizmox.WebGUI.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.FormatProvider = New System.Globalization.CultureInfo("pt-PT")
        Me.contratado.DefaultCellStyle = DataGridViewCellStyle6
        Me.contratado.HeaderText = "Contratado"
        Me.contratado.Name = "contratado"
        Me.contratado.Width = 80
        '
        'aguardarAposentacao
        '
        DataGridViewCellStyle7.Alignment = Gizmox.WebGUI.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.FormatProvider = New System.Globalization.CultureInfo("pt-PT")
        Me.aguardarAposentacao.DefaultCellStyle = DataGridViewCellStyle7
        Me.aguardarAposentacao.HeaderText = "Aguardar aposentação"
        Me.aguardarAposentacao.Name = "aguardarAposentacao"
        Me.aguardarAposentacao.Width = 200
        '
        'pessoalNoutraSituacao
        '
        DataGridViewCellStyle8.Alignment = Gizmox.WebGUI.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.FormatProvider = New System.Globalization.CultureInfo("pt-PT")
        Me.pessoalNoutraSituacao.DefaultCellStyle = DataGridViewCellStyle8
        Me.pessoalNoutraSituacao.HeaderText = "Pessoal noutra situação"
        Me.pessoalNoutraSituacao.Name = "pessoalNoutraSituacao"
        Me.pessoalNoutraSituacao.Width = 120
        '
        'totalPessoasAbonadas
        '
        DataGridViewCellStyle9.Alignment = Gizmox.WebGUI.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.FormatProvider = New System.Globalization.CultureInfo("pt-PT")
        Me.totalPessoasAbonadas.DefaultCellStyle = DataGridViewCellStyle9
        Me.totalPessoasAbonadas.HeaderText = "Total pessoas abonadas"
        Me.totalPessoasAbonadas.Name = "totalPessoasAbonadas"
        '
        'ativosNaoAbonados
        '
        Me.ativosNaoAbonados.AutoSizeMode = Gizmox.WebGUI.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle10.Alignment = Gizmox.WebGUI.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.FormatProvider = New System.Globalization.CultureInfo("pt-PT")
        Me.ativosNaoAbonados.DefaultCellStyle = DataGridViewCellStyle10
        Me.ativosNaoAbonados.HeaderText = "Ativos não abonados"
        Me.ativosNaoAbonados.Name = "ativosNaoAbonados"
        '
        'TabelaPessoalDocenteNaoDocente
        '
        Me.AutoScroll = True
        Me.Controls.Add(Me.dgPessoalDocenteNaoDocente)
        Me.Size = New System.Drawing.Size(1020, 245)
        Me.Text = "DashBoardDirecao"
        CType(Me.dgPessoalDocenteNaoDocente, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ToolTip1 As Gizmox.WebGUI.Forms.ToolTip
    Friend WithEvents dgPessoalDocenteNaoDocente As Gizmox.WebGUI.Forms.DataGridView
    Friend WithEvents numPessoas As Gizmox.WebGUI.Forms.DataGridViewTextBoxColumn
    Friend WithEvents quadro As Gizmox.WebGUI.Forms.DataGridViewTextBoxColumn
    Friend WithEvents qzp As Gizmox.WebGUI.Forms.DataGridViewTextBoxColumn
    Friend WithEvents contratado As Gizmox.WebGUI.Forms.DataGridViewTextBoxColumn
    Friend WithEvents aguardarAposentacao As Gizmox.WebGUI.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pessoalNoutraSituacao As Gizmox.WebGUI.Forms.DataGridViewTextBoxColumn
    Friend WithEvents totalPessoasAbonadas As Gizmox.WebGUI.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ativosNaoAbonados As Gizmox.WebGUI.Forms.DataGridViewTextBoxColumn
End Class

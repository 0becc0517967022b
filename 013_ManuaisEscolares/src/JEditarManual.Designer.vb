<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class JEditarManual
    Inherits MilaLia.Core.Web.FormBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblTitulo = New Gizmox.WebGUI.Forms.Label
        Me.txtTitulo = New Gizmox.WebGUI.Forms.TextBox
        Me.lblDisciplina = New Gizmox.WebGUI.Forms.Label
        Me.txtDisciplina = New Gizmox.WebGUI.Forms.TextBox
        Me.lblAutores = New Gizmox.WebGUI.Forms.Label
        Me.txtAutores = New Gizmox.WebGUI.Forms.TextBox
        Me.lblEditora = New Gizmox.WebGUI.Forms.Label
        Me.txtEditora = New Gizmox.WebGUI.Forms.TextBox
        Me.lblISBN = New Gizmox.WebGUI.Forms.Label
        Me.txtISBN = New Gizmox.WebGUI.Forms.TextBox
        Me.lblPreco = New Gizmox.WebGUI.Forms.Label
        Me.txtPreco = New Gizmox.WebGUI.Forms.TextBox
        Me.lblEscola = New Gizmox.WebGUI.Forms.Label
        Me.cmbEscola = New Gizmox.WebGUI.Forms.ComboBox
        Me.lblAno = New Gizmox.WebGUI.Forms.Label
        Me.cmbAno = New Gizmox.WebGUI.Forms.ComboBox
        Me.chkAtivo = New Gizmox.WebGUI.Forms.CheckBox
        Me.btGravar = New Gizmox.WebGUI.Forms.Button
        Me.SuspendLayout()
        '
        'lblTitulo
        '
        Me.lblTitulo.Location = New System.Drawing.Point(12, 15)
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.Size = New System.Drawing.Size(90, 13)
        Me.lblTitulo.Text = "Título"
        '
        'txtTitulo
        '
        Me.txtTitulo.Location = New System.Drawing.Point(108, 12)
        Me.txtTitulo.Name = "txtTitulo"
        Me.txtTitulo.Size = New System.Drawing.Size(320, 20)
        '
        'lblDisciplina
        '
        Me.lblDisciplina.Location = New System.Drawing.Point(12, 43)
        Me.lblDisciplina.Name = "lblDisciplina"
        Me.lblDisciplina.Size = New System.Drawing.Size(90, 13)
        Me.lblDisciplina.Text = "Disciplina"
        '
        'txtDisciplina
        '
        Me.txtDisciplina.Location = New System.Drawing.Point(108, 40)
        Me.txtDisciplina.Name = "txtDisciplina"
        Me.txtDisciplina.Size = New System.Drawing.Size(320, 20)
        Me.txtDisciplina.ReadOnly = True
        '
        'lblAutores
        '
        Me.lblAutores.Location = New System.Drawing.Point(12, 71)
        Me.lblAutores.Name = "lblAutores"
        Me.lblAutores.Size = New System.Drawing.Size(90, 13)
        Me.lblAutores.Text = "Autores"
        '
        'txtAutores
        '
        Me.txtAutores.Location = New System.Drawing.Point(108, 68)
        Me.txtAutores.Name = "txtAutores"
        Me.txtAutores.Size = New System.Drawing.Size(320, 20)
        Me.txtAutores.ReadOnly = True
        '
        'lblEditora
        '
        Me.lblEditora.Location = New System.Drawing.Point(12, 99)
        Me.lblEditora.Name = "lblEditora"
        Me.lblEditora.Size = New System.Drawing.Size(90, 13)
        Me.lblEditora.Text = "Editora"
        '
        'txtEditora
        '
        Me.txtEditora.Location = New System.Drawing.Point(108, 96)
        Me.txtEditora.Name = "txtEditora"
        Me.txtEditora.Size = New System.Drawing.Size(320, 20)
        Me.txtEditora.ReadOnly = True
        '
        'lblISBN
        '
        Me.lblISBN.Location = New System.Drawing.Point(12, 127)
        Me.lblISBN.Name = "lblISBN"
        Me.lblISBN.Size = New System.Drawing.Size(90, 13)
        Me.lblISBN.Text = "ISBN"
        '
        'txtISBN
        '
        Me.txtISBN.Location = New System.Drawing.Point(108, 124)
        Me.txtISBN.Name = "txtISBN"
        Me.txtISBN.Size = New System.Drawing.Size(320, 20)
        '
        'lblPreco
        '
        Me.lblPreco.Location = New System.Drawing.Point(12, 155)
        Me.lblPreco.Name = "lblPreco"
        Me.lblPreco.Size = New System.Drawing.Size(90, 13)
        Me.lblPreco.Text = "Preço"
        '
        'txtPreco
        '
        Me.txtPreco.Location = New System.Drawing.Point(108, 152)
        Me.txtPreco.Name = "txtPreco"
        Me.txtPreco.Size = New System.Drawing.Size(320, 20)
        '
        'lblEscola
        '
        Me.lblEscola.Location = New System.Drawing.Point(12, 183)
        Me.lblEscola.Name = "lblEscola"
        Me.lblEscola.Size = New System.Drawing.Size(90, 13)
        Me.lblEscola.Text = "Escola"
        '
        'cmbEscola
        '
        Me.cmbEscola.DropDownStyle = Gizmox.WebGUI.Forms.ComboBoxStyle.DropDownList
        Me.cmbEscola.Location = New System.Drawing.Point(108, 180)
        Me.cmbEscola.Name = "cmbEscola"
        Me.cmbEscola.Size = New System.Drawing.Size(320, 21)
        '
        'lblAno
        '
        Me.lblAno.Location = New System.Drawing.Point(12, 211)
        Me.lblAno.Name = "lblAno"
        Me.lblAno.Size = New System.Drawing.Size(90, 13)
        Me.lblAno.Text = "Ano"
        '
        'cmbAno
        '
        Me.cmbAno.DropDownStyle = Gizmox.WebGUI.Forms.ComboBoxStyle.DropDownList
        Me.cmbAno.Location = New System.Drawing.Point(108, 208)
        Me.cmbAno.Name = "cmbAno"
        Me.cmbAno.Size = New System.Drawing.Size(320, 21)
        '
        'chkAtivo
        '
        Me.chkAtivo.Location = New System.Drawing.Point(108, 236)
        Me.chkAtivo.Name = "chkAtivo"
        Me.chkAtivo.Size = New System.Drawing.Size(120, 20)
        Me.chkAtivo.Text = "Ativo"
        '
        'btGravar
        '
        Me.btGravar.CustomTemplate = "BtGravar_Style"
        Me.btGravar.Location = New System.Drawing.Point(353, 236)
        Me.btGravar.Name = "btGravar"
        Me.btGravar.Size = New System.Drawing.Size(75, 23)
        Me.btGravar.Text = "Gravar"
        '
        'JEditarManual
        '
        Me.Controls.Add(Me.lblTitulo)
        Me.Controls.Add(Me.txtTitulo)
        Me.Controls.Add(Me.lblDisciplina)
        Me.Controls.Add(Me.txtDisciplina)
        Me.Controls.Add(Me.lblAutores)
        Me.Controls.Add(Me.txtAutores)
        Me.Controls.Add(Me.lblEditora)
        Me.Controls.Add(Me.txtEditora)
        Me.Controls.Add(Me.lblISBN)
        Me.Controls.Add(Me.txtISBN)
        Me.Controls.Add(Me.lblPreco)
        Me.Controls.Add(Me.txtPreco)
        Me.Controls.Add(Me.lblEscola)
        Me.Controls.Add(Me.cmbEscola)
        Me.Controls.Add(Me.lblAno)
        Me.Controls.Add(Me.cmbAno)
        Me.Controls.Add(Me.chkAtivo)
        Me.Controls.Add(Me.btGravar)
        Me.FormBorderStyle = Gizmox.WebGUI.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Size = New System.Drawing.Size(444, 276)
        Me.Text = "EDITAR MANUAL"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblTitulo As Gizmox.WebGUI.Forms.Label
    Friend WithEvents txtTitulo As Gizmox.WebGUI.Forms.TextBox
    Friend WithEvents lblDisciplina As Gizmox.WebGUI.Forms.Label
    Friend WithEvents txtDisciplina As Gizmox.WebGUI.Forms.TextBox
    Friend WithEvents lblAutores As Gizmox.WebGUI.Forms.Label
    Friend WithEvents txtAutores As Gizmox.WebGUI.Forms.TextBox
    Friend WithEvents lblEditora As Gizmox.WebGUI.Forms.Label
    Friend WithEvents txtEditora As Gizmox.WebGUI.Forms.TextBox
    Friend WithEvents lblISBN As Gizmox.WebGUI.Forms.Label
    Friend WithEvents txtISBN As Gizmox.WebGUI.Forms.TextBox
    Friend WithEvents lblPreco As Gizmox.WebGUI.Forms.Label
    Friend WithEvents txtPreco As Gizmox.WebGUI.Forms.TextBox
    Friend WithEvents lblEscola As Gizmox.WebGUI.Forms.Label
    Friend WithEvents cmbEscola As Gizmox.WebGUI.Forms.ComboBox
    Friend WithEvents lblAno As Gizmox.WebGUI.Forms.Label
    Friend WithEvents cmbAno As Gizmox.WebGUI.Forms.ComboBox
    Friend WithEvents chkAtivo As Gizmox.WebGUI.Forms.CheckBox
    Friend WithEvents btGravar As Gizmox.WebGUI.Forms.Button

End Class

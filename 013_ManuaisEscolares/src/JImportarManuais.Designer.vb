<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class JImportarManuais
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New Gizmox.WebGUI.Forms.Panel()
        Me.btImportarExcel = New Gizmox.WebGUI.Forms.Button()
        Me.btImportar = New Gizmox.WebGUI.Forms.Button()
        Me.Panel2 = New Gizmox.WebGUI.Forms.Panel()
        Me.btAjuda = New Gizmox.WebGUI.Forms.Button()
        Me.btGravar = New Gizmox.WebGUI.Forms.Button()
        Me.cDisciplina = New Gizmox.WebGUI.Forms.ColumnHeader()
        Me.ColumnHeader1 = New Gizmox.WebGUI.Forms.ColumnHeader()
        Me.ColumnHeader2 = New Gizmox.WebGUI.Forms.ColumnHeader()
        Me.LV_Manuais = New Gizmox.WebGUI.Forms.ListView()
        Me.cImp = New Gizmox.WebGUI.Forms.ColumnHeader()
        Me.ColumnHeader3 = New Gizmox.WebGUI.Forms.ColumnHeader()
        Me.ColumnHeader4 = New Gizmox.WebGUI.Forms.ColumnHeader()
        Me.ColumnHeader5 = New Gizmox.WebGUI.Forms.ColumnHeader()
        Me.ColumnHeader6 = New Gizmox.WebGUI.Forms.ColumnHeader()
        Me.Panel3 = New Gizmox.WebGUI.Forms.Panel()
        Me.chkSeleccionar = New Gizmox.WebGUI.Forms.CheckBox()
        Me.rdProfissional = New Gizmox.WebGUI.Forms.RadioButton()
        Me.rdRegular = New Gizmox.WebGUI.Forms.RadioButton()
        Me.chkLstEscolas = New Gizmox.WebGUI.Forms.CheckedListBox()
        Me.ToolTip1 = New Gizmox.WebGUI.Forms.ToolTip()
        Me.OpenFileDialog1 = New Gizmox.WebGUI.Forms.OpenFileDialog()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BorderColor = New Gizmox.WebGUI.Forms.BorderColor(System.Drawing.Color.FromArgb(CType(CType(148, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(226, Byte), Integer)))
        Me.Panel1.BorderStyle = Gizmox.WebGUI.Forms.BorderStyle.Solid
        Me.Panel1.BorderWidth = New Gizmox.WebGUI.Forms.BorderWidth(2)
        Me.Panel1.Dock = Gizmox.WebGUI.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(760, 26)
        Me.Panel1.TabIndex = 1
        '
        'btImportarExcel
        '
        Me.btImportarExcel.Anchor = CType(0, Gizmox.WebGUI.Forms.AnchorStyles)
        Me.btImportarExcel.BackColor = System.Drawing.Color.White
        Me.btImportarExcel.CustomTemplate = "BtExcel_Style"
        Me.btImportarExcel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btImportarExcel.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.btImportarExcel.Location = New System.Drawing.Point(691, 0)
        Me.btImportarExcel.Name = "btImportarExcel"
        Me.btImportarExcel.Size = New System.Drawing.Size(23, 25)
        Me.btImportarExcel.TabIndex = 1
        Me.btImportarExcel.Tag = "Excel"
        Me.btImportarExcel.Text = "E"
        Me.ToolTip1.SetToolTip(Me.btImportarExcel, "Abrir Ficheiro  Excel (XLS,XLSX)")
        '
        'btImportar
        '
        Me.btImportar.Anchor = CType(0, Gizmox.WebGUI.Forms.AnchorStyles)
        Me.btImportar.BackColor = System.Drawing.Color.White
        Me.btImportar.BackgroundImageLayout = Gizmox.WebGUI.Forms.ImageLayout.Zoom
        Me.btImportar.CustomTemplate = "BtCsv_Style"
        Me.btImportar.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btImportar.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.btImportar.Location = New System.Drawing.Point(714, 0)
        Me.btImportar.Name = "btImportar"
        Me.btImportar.Size = New System.Drawing.Size(23, 25)
        Me.btImportar.TabIndex = 1
        Me.btImportar.Tag = "CSV"
        Me.btImportar.Text = "Csv"
        Me.ToolTip1.SetToolTip(Me.btImportar, "Abrir Ficheiro  Tipo CSV")
        '
        'Panel2
        '
        Me.Panel2.BorderColor = New Gizmox.WebGUI.Forms.BorderColor(System.Drawing.Color.FromArgb(CType(CType(148, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(226, Byte), Integer)))
        Me.Panel2.BorderStyle = Gizmox.WebGUI.Forms.BorderStyle.Solid
        Me.Panel2.BorderWidth = New Gizmox.WebGUI.Forms.BorderWidth(2)
        Me.Panel2.Controls.Add(Me.btImportarExcel)
        Me.Panel2.Controls.Add(Me.btAjuda)
        Me.Panel2.Controls.Add(Me.btImportar)
        Me.Panel2.Controls.Add(Me.btGravar)
        Me.Panel2.Dock = Gizmox.WebGUI.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 395)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(760, 26)
        Me.Panel2.TabIndex = 2
        '
        'btAjuda
        '
        Me.btAjuda.Anchor = CType(0, Gizmox.WebGUI.Forms.AnchorStyles)
        Me.btAjuda.BackColor = System.Drawing.Color.White
        Me.btAjuda.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btAjuda.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.btAjuda.Location = New System.Drawing.Point(0, 0)
        Me.btAjuda.Name = "btAjuda"
        Me.btAjuda.Size = New System.Drawing.Size(23, 25)
        Me.btAjuda.TabIndex = 0
        Me.btAjuda.Text = "?"
        Me.ToolTip1.SetToolTip(Me.btAjuda, "Ajuda ?")
        '
        'btGravar
        '
        Me.btGravar.Anchor = CType(0, Gizmox.WebGUI.Forms.AnchorStyles)
        Me.btGravar.BackColor = System.Drawing.Color.White
        Me.btGravar.CustomTemplate = "BtGravar_Style"
        Me.btGravar.Enabled = False
        Me.btGravar.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btGravar.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.btGravar.Location = New System.Drawing.Point(737, 0)
        Me.btGravar.Name = "btGravar"
        Me.btGravar.Size = New System.Drawing.Size(23, 25)
        Me.btGravar.TabIndex = 0
        Me.btGravar.Text = "G"
        Me.ToolTip1.SetToolTip(Me.btGravar, "Gravar")
        '
        'cDisciplina
        '
        Me.cDisciplina.Image = Nothing
        Me.cDisciplina.Text = "Disciplina"
        Me.cDisciplina.Width = 120
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Image = Nothing
        Me.ColumnHeader1.Text = "Ano"
        Me.ColumnHeader1.Width = 48
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Image = Nothing
        Me.ColumnHeader2.Text = "ISBN"
        Me.ColumnHeader2.Width = 92
        '
        'LV_Manuais
        '
        Me.LV_Manuais.AutoGenerateColumns = True
        Me.LV_Manuais.BorderColor = New Gizmox.WebGUI.Forms.BorderColor(System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer)))
        Me.LV_Manuais.Columns.AddRange(New Gizmox.WebGUI.Forms.ColumnHeader() {Me.cImp, Me.cDisciplina, Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6})
        Me.LV_Manuais.DataMember = Nothing
        Me.LV_Manuais.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LV_Manuais.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.LV_Manuais.FullRowSelect = True
        Me.LV_Manuais.ItemsPerPage = 30
        Me.LV_Manuais.Location = New System.Drawing.Point(5, 36)
        Me.LV_Manuais.Name = "LV_Manuais"
        Me.LV_Manuais.ShowItemToolTips = False
        Me.LV_Manuais.Size = New System.Drawing.Size(750, 179)
        Me.LV_Manuais.TabIndex = 3
        '
        'cImp
        '
        Me.cImp.Image = Nothing
        Me.cImp.Text = ""
        Me.cImp.TextAlign = Gizmox.WebGUI.Forms.HorizontalAlignment.Center
        Me.cImp.Type = Gizmox.WebGUI.Forms.ListViewColumnType.CheckBox
        Me.cImp.Width = 39
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Image = Nothing
        Me.ColumnHeader3.Text = " Titulo"
        Me.ColumnHeader3.Width = 127
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Image = Nothing
        Me.ColumnHeader4.Text = "Editora"
        Me.ColumnHeader4.Width = 104
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Image = Nothing
        Me.ColumnHeader5.Text = "Autores"
        Me.ColumnHeader5.Width = 118
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Image = Nothing
        Me.ColumnHeader6.Text = "Preço"
        Me.ColumnHeader6.Width = 71
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.chkSeleccionar)
        Me.Panel3.Controls.Add(Me.LV_Manuais)
        Me.Panel3.Controls.Add(Me.rdProfissional)
        Me.Panel3.Controls.Add(Me.rdRegular)
        Me.Panel3.Controls.Add(Me.chkLstEscolas)
        Me.Panel3.Dock = Gizmox.WebGUI.Forms.DockStyle.Fill
        Me.Panel3.DockPadding.All = 5
        Me.Panel3.Location = New System.Drawing.Point(0, 26)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Padding = New Gizmox.WebGUI.Forms.Padding(5)
        Me.Panel3.Size = New System.Drawing.Size(760, 369)
        Me.Panel3.TabIndex = 4
        '
        'chkSeleccionar
        '
        Me.chkSeleccionar.AutoSize = True
        Me.chkSeleccionar.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSeleccionar.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.chkSeleccionar.Location = New System.Drawing.Point(19, 41)
        Me.chkSeleccionar.Name = "chkSeleccionar"
        Me.chkSeleccionar.Size = New System.Drawing.Size(15, 14)
        Me.chkSeleccionar.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.chkSeleccionar, "Seleccionar Tudo")
        Me.chkSeleccionar.Visible = False
        '
        'rdProfissional
        '
        Me.rdProfissional.CustomTemplate = "Normal"
        Me.rdProfissional.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdProfissional.ForeColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.rdProfissional.Location = New System.Drawing.Point(381, 10)
        Me.rdProfissional.Name = "rdProfissional"
        Me.rdProfissional.Size = New System.Drawing.Size(150, 17)
        Me.rdProfissional.TabIndex = 9
        Me.rdProfissional.Text = "Ensino Profissional"
        '
        'rdRegular
        '
        Me.rdRegular.Checked = True
        Me.rdRegular.CustomTemplate = "Normal"
        Me.rdRegular.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdRegular.ForeColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.rdRegular.Location = New System.Drawing.Point(5, 10)
        Me.rdRegular.Name = "rdRegular"
        Me.rdRegular.Size = New System.Drawing.Size(350, 17)
        Me.rdRegular.TabIndex = 9
        Me.rdRegular.Text = "Ensino Regular"
        '
        'chkLstEscolas
        '
        Me.chkLstEscolas.Location = New System.Drawing.Point(5, 225)
        Me.chkLstEscolas.Name = "chkLstEscolas"
        Me.chkLstEscolas.SelectionMode = Gizmox.WebGUI.Forms.SelectionMode.MultiExtended
        Me.chkLstEscolas.Size = New System.Drawing.Size(425, 132)
        Me.chkLstEscolas.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.chkLstEscolas, "Indique as escolas onde Deseja Criar o Manual")
        Me.chkLstEscolas.Visible = False
        '
        'ToolTip1
        '
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Title = "Importar Manuais"
        '
        'JManuaisImportarV2
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(130, Byte), Integer))
        Me.BorderColor = New Gizmox.WebGUI.Forms.BorderColor(System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(44, Byte), Integer)))
        Me.BorderStyle = Gizmox.WebGUI.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.CustomTemplate = "PopUpMove"
        Me.FormBorderStyle = Gizmox.WebGUI.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Size = New System.Drawing.Size(760, 421)
        Me.Text = "Importar Manuais - Lista de Manuais a Importar - Arquivos CSV / Excel"
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As Gizmox.WebGUI.Forms.Panel
    Friend WithEvents Panel2 As Gizmox.WebGUI.Forms.Panel
    Friend WithEvents cDisciplina As Gizmox.WebGUI.Forms.ColumnHeader
    Friend WithEvents ColumnHeader1 As Gizmox.WebGUI.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As Gizmox.WebGUI.Forms.ColumnHeader
    Friend WithEvents LV_Manuais As Gizmox.WebGUI.Forms.ListView
    Friend WithEvents Panel3 As Gizmox.WebGUI.Forms.Panel
    Friend WithEvents btGravar As Gizmox.WebGUI.Forms.Button
    Friend WithEvents ColumnHeader3 As Gizmox.WebGUI.Forms.ColumnHeader
    Friend WithEvents ToolTip1 As Gizmox.WebGUI.Forms.ToolTip
    Friend WithEvents ColumnHeader4 As Gizmox.WebGUI.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As Gizmox.WebGUI.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As Gizmox.WebGUI.Forms.ColumnHeader
    Friend WithEvents cImp As Gizmox.WebGUI.Forms.ColumnHeader
    Friend WithEvents btImportar As Gizmox.WebGUI.Forms.Button
    Friend WithEvents OpenFileDialog1 As Gizmox.WebGUI.Forms.OpenFileDialog
    Friend WithEvents chkSeleccionar As Gizmox.WebGUI.Forms.CheckBox
    Friend WithEvents chkLstEscolas As Gizmox.WebGUI.Forms.CheckedListBox
    Friend WithEvents rdProfissional As Gizmox.WebGUI.Forms.RadioButton
    Friend WithEvents rdRegular As Gizmox.WebGUI.Forms.RadioButton
    Friend WithEvents btImportarExcel As Gizmox.WebGUI.Forms.Button
    Friend WithEvents btAjuda As Gizmox.WebGUI.Forms.Button
End Class

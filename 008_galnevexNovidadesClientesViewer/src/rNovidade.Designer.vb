<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rNovidade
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
        Me.PictureBox1 = New Gizmox.WebGUI.Forms.PictureBox()
        Me.Link = New Gizmox.WebGUI.Forms.LinkLabel()
        Me.txt = New Gizmox.WebGUI.Forms.TextBox()
        Me.Panel1 = New Gizmox.WebGUI.Forms.Panel()
        Me.lblTitulo = New Gizmox.WebGUI.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = Gizmox.WebGUI.Forms.Cursors.Hand
        Me.PictureBox1.Dock = Gizmox.WebGUI.Forms.DockStyle.Left
        Me.PictureBox1.Location = New System.Drawing.Point(0, 35)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(275, 252)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Link
        '
        Me.Link.ClientMode = False
        Me.Link.Dock = Gizmox.WebGUI.Forms.DockStyle.Top
        Me.Link.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Link.LinkColor = System.Drawing.Color.Blue
        Me.Link.Location = New System.Drawing.Point(275, 35)
        Me.Link.Name = "Link"
        Me.Link.Padding = New Gizmox.WebGUI.Forms.Padding(10, 0, 0, 0)
        Me.Link.Size = New System.Drawing.Size(694, 26)
        Me.Link.TabIndex = 1
        Me.Link.TabStop = True
        Me.Link.Text = "LinkLabel1"
        Me.Link.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt
        '
        Me.txt.AllowDrag = False
        Me.txt.BorderStyle = Gizmox.WebGUI.Forms.BorderStyle.None
        Me.txt.Dock = Gizmox.WebGUI.Forms.DockStyle.Fill
        Me.txt.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt.Location = New System.Drawing.Point(275, 61)
        Me.txt.Multiline = True
        Me.txt.Name = "txt"
        Me.txt.ReadOnly = True
        Me.txt.ScrollBars = Gizmox.WebGUI.Forms.ScrollBars.Vertical
        Me.txt.Size = New System.Drawing.Size(694, 226)
        Me.txt.TabIndex = 3
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LightGray
        Me.Panel1.Controls.Add(Me.lblTitulo)
        Me.Panel1.Dock = Gizmox.WebGUI.Forms.DockStyle.Top
        Me.Panel1.ForeColor = System.Drawing.Color.OrangeRed
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(969, 35)
        Me.Panel1.TabIndex = 4
        '
        'lblTitulo
        '
        Me.lblTitulo.Dock = Gizmox.WebGUI.Forms.DockStyle.Fill
        Me.lblTitulo.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitulo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(52, Byte), Integer))
        Me.lblTitulo.Location = New System.Drawing.Point(0, 0)
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.Padding = New Gizmox.WebGUI.Forms.Padding(20, 0, 0, 0)
        Me.lblTitulo.Size = New System.Drawing.Size(969, 35)
        Me.lblTitulo.TabIndex = 2
        Me.lblTitulo.Text = "Nova novidade yoloyototototototototot tototototoot"
        Me.lblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rNovidade
        '
        Me.BorderColor = New Gizmox.WebGUI.Forms.BorderColor(System.Drawing.Color.WhiteSmoke)
        Me.Controls.Add(Me.txt)
        Me.Controls.Add(Me.Link)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Size = New System.Drawing.Size(969, 287)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureBox1 As Gizmox.WebGUI.Forms.PictureBox
    Friend WithEvents Link As Gizmox.WebGUI.Forms.LinkLabel
    Friend WithEvents txt As Gizmox.WebGUI.Forms.TextBox
    Friend WithEvents Panel1 As Gizmox.WebGUI.Forms.Panel
    Friend WithEvents lblTitulo As Gizmox.WebGUI.Forms.Label
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MyYesOrNoMessageBox
    Inherits MilaLia.Core.Web.FormBase

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.BtSim = New Gizmox.WebGUI.Forms.Button
        Me.BtNao = New Gizmox.WebGUI.Forms.Button
        Me.LblMessageText = New Gizmox.WebGUI.Forms.Label
        Me.Panel1 = New Gizmox.WebGUI.Forms.Panel
        Me.Panel2 = New Gizmox.WebGUI.Forms.Panel
        Me.Panel3 = New Gizmox.WebGUI.Forms.Panel
        Me.ToolTip1 = New Gizmox.WebGUI.Forms.ToolTip
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'BtSim
        '
        Me.BtSim.Anchor = Gizmox.WebGUI.Forms.AnchorStyles.None
        Me.BtSim.BackColor = System.Drawing.Color.White
        Me.BtSim.CustomTemplate = "BtSoTexto"
        Me.BtSim.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtSim.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.BtSim.Location = New System.Drawing.Point(117, 207)
        Me.BtSim.Name = "BtSim"
        Me.BtSim.Size = New System.Drawing.Size(36, 25)
        Me.BtSim.TabIndex = 0
        Me.BtSim.Text = "Sim"
        '
        'BtNao
        '
        Me.BtNao.Anchor = Gizmox.WebGUI.Forms.AnchorStyles.None
        Me.BtNao.BackColor = System.Drawing.Color.White
        Me.BtNao.CustomTemplate = "BtSoTexto"
        Me.BtNao.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtNao.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.BtNao.Location = New System.Drawing.Point(174, 207)
        Me.BtNao.Name = "BtNao"
        Me.BtNao.Size = New System.Drawing.Size(38, 25)
        Me.BtNao.TabIndex = 0
        Me.BtNao.Text = "Não"
        '
        'LblMessageText
        '
        Me.LblMessageText.Anchor = CType((((Gizmox.WebGUI.Forms.AnchorStyles.Top Or Gizmox.WebGUI.Forms.AnchorStyles.Bottom) _
                    Or Gizmox.WebGUI.Forms.AnchorStyles.Left) _
                    Or Gizmox.WebGUI.Forms.AnchorStyles.Right), Gizmox.WebGUI.Forms.AnchorStyles)
        Me.LblMessageText.CustomTemplate = "Normal"
        Me.LblMessageText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMessageText.ForeColor = System.Drawing.Color.DimGray
        Me.LblMessageText.Location = New System.Drawing.Point(9, 38)
        Me.LblMessageText.Name = "LblMessageText"
        Me.LblMessageText.Size = New System.Drawing.Size(316, 156)
        Me.LblMessageText.TabIndex = 4
        '
        'Panel1
        '
        Me.Panel1.Anchor = Gizmox.WebGUI.Forms.AnchorStyles.None
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.Panel1.BorderColor = New Gizmox.WebGUI.Forms.BorderColor(System.Drawing.Color.FromArgb(CType(CType(148, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(226, Byte), Integer)))
        Me.Panel1.BorderStyle = Gizmox.WebGUI.Forms.BorderStyle.Dotted
        Me.Panel1.BorderWidth = New Gizmox.WebGUI.Forms.BorderWidth(2)
        Me.Panel1.CustomTemplate = "PanelPopUp"
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(100, 100)
        Me.Panel1.TabIndex = 1
        '
        'Panel2
        '
        Me.Panel2.BorderColor = New Gizmox.WebGUI.Forms.BorderColor(System.Drawing.Color.FromArgb(CType(CType(148, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(226, Byte), Integer)))
        Me.Panel2.BorderStyle = Gizmox.WebGUI.Forms.BorderStyle.Dotted
        Me.Panel2.BorderWidth = New Gizmox.WebGUI.Forms.BorderWidth(2)
        Me.Panel2.Dock = Gizmox.WebGUI.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(349, 26)
        Me.Panel2.TabIndex = 1
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(130, Byte), Integer))
        Me.Panel3.BorderColor = New Gizmox.WebGUI.Forms.BorderColor(System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(44, Byte), Integer)))
        Me.Panel3.BorderWidth = New Gizmox.WebGUI.Forms.BorderWidth(3)
        Me.Panel3.Controls.Add(Me.Panel2)
        Me.Panel3.Controls.Add(Me.BtNao)
        Me.Panel3.Controls.Add(Me.BtSim)
        Me.Panel3.Controls.Add(Me.LblMessageText)
        Me.Panel3.CustomTemplate = "PanelFundoColorido"
        Me.Panel3.Dock = Gizmox.WebGUI.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(349, 260)
        Me.Panel3.TabIndex = 5
        '
        'MyYesOrNoMessageBox
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(130, Byte), Integer))
        Me.BorderColor = New Gizmox.WebGUI.Forms.BorderColor(System.Drawing.Color.DarkGray)
        Me.BorderStyle = Gizmox.WebGUI.Forms.BorderStyle.Solid
        Me.BorderWidth = New Gizmox.WebGUI.Forms.BorderWidth(10)
        Me.Controls.Add(Me.Panel3)
        Me.CustomTemplate = "PopUpMove"
        Me.FormBorderStyle = Gizmox.WebGUI.Forms.FormBorderStyle.None
        Me.Size = New System.Drawing.Size(349, 260)
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BtSim As Gizmox.WebGUI.Forms.Button
    Friend WithEvents BtNao As Gizmox.WebGUI.Forms.Button
    Friend WithEvents LblMessageText As Gizmox.WebGUI.Forms.Label
    Friend WithEvents Panel1 As Gizmox.WebGUI.Forms.Panel
    Friend WithEvents Panel2 As Gizmox.WebGUI.Forms.Panel
    Friend WithEvents Panel3 As Gizmox.WebGUI.Forms.Panel
    Friend WithEvents ToolTip1 As Gizmox.WebGUI.Forms.ToolTip
End Class

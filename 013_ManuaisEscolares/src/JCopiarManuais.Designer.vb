<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class JCopiarManuais
    Inherits MilaLia.Core.Web.FormBase

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal [disposing] As Boolean)
        If [disposing] AndAlso (components IsNot Nothing) Then
            components.Dispose()
        End If
        MyBase.Dispose([disposing])
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblAnoLetivo = New Gizmox.WebGUI.Forms.Label()
        Me.Label11 = New Gizmox.WebGUI.Forms.Label()
        Me.ToolTip1 = New Gizmox.WebGUI.Forms.ToolTip()
        Me.rdTodosOsCurriculos = New Gizmox.WebGUI.Forms.RadioButton()
        Me.rdApenasDoCurriculo = New Gizmox.WebGUI.Forms.RadioButton()
        Me.SuspendLayout()
        '
        'lblAnoLetivo
        '
        Me.lblAnoLetivo.CustomTemplate = "Normal"
        Me.lblAnoLetivo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnoLetivo.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.lblAnoLetivo.Location = New System.Drawing.Point(9, 27)
        Me.lblAnoLetivo.Name = "lblAnoLetivo"
        Me.lblAnoLetivo.Size = New System.Drawing.Size(427, 13)
        Me.lblAnoLetivo.TabIndex = 4
        Me.lblAnoLetivo.Text = "Copiar manuais do ano letivo {0} para o ano letivo {1}"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.Label11.Location = New System.Drawing.Point(11, 256)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(39, 13)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "Stock"
        '
        'rdTodosOsCurriculos
        '
        Me.rdTodosOsCurriculos.CustomTemplate = "Normal"
        Me.rdTodosOsCurriculos.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdTodosOsCurriculos.ForeColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.rdTodosOsCurriculos.Location = New System.Drawing.Point(13, 115)
        Me.rdTodosOsCurriculos.Name = "rdTodosOsCurriculos"
        Me.rdTodosOsCurriculos.Size = New System.Drawing.Size(235, 17)
        Me.rdTodosOsCurriculos.TabIndex = 9
        Me.rdTodosOsCurriculos.Text = "Todos os currículos"
        '
        'rdApenasDoCurriculo
        '
        Me.rdApenasDoCurriculo.CustomTemplate = "Normal"
        Me.rdApenasDoCurriculo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdApenasDoCurriculo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.rdApenasDoCurriculo.Location = New System.Drawing.Point(13, 89)
        Me.rdApenasDoCurriculo.Name = "rdApenasDoCurriculo"
        Me.rdApenasDoCurriculo.Size = New System.Drawing.Size(235, 17)
        Me.rdApenasDoCurriculo.TabIndex = 9
        Me.rdApenasDoCurriculo.Text = "Apenas do currículo selecionado"
        '
        'JCopiarManuais
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(130, Byte), Integer))
        Me.BorderColor = New Gizmox.WebGUI.Forms.BorderColor(System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(44, Byte), Integer)))
        Me.BorderStyle = Gizmox.WebGUI.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.rdApenasDoCurriculo)
        Me.Controls.Add(Me.rdTodosOsCurriculos)
        Me.Controls.Add(Me.lblAnoLetivo)
        Me.CustomTemplate = "PopUpMove"
        Me.FormBorderStyle = Gizmox.WebGUI.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Size = New System.Drawing.Size(449, 201)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblAnoLetivo As Gizmox.WebGUI.Forms.Label
    Friend WithEvents Label11 As Gizmox.WebGUI.Forms.Label
    Friend WithEvents ToolTip1 As Gizmox.WebGUI.Forms.ToolTip
    Friend WithEvents rdTodosOsCurriculos As Gizmox.WebGUI.Forms.RadioButton
    Friend WithEvents rdApenasDoCurriculo As Gizmox.WebGUI.Forms.RadioButton
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PessoalDashboard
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
        Me.ctrDespesa = New Despesa()
        Me.SuspendLayout()
        '
        'ctrDespesa
        '
        Me.ctrDespesa.AutoScroll = True
        Me.ctrDespesa.AutoValidate = Gizmox.WebGUI.Forms.AutoValidate.EnablePreventFocusChange
        Me.ctrDespesa.BorderColor = New Gizmox.WebGUI.Forms.BorderColor(CType(System.Drawing.Color.Black, System.Drawing.Color))
        Me.ctrDespesa.Location = New System.Drawing.Point(0, 0)
        Me.ctrDespesa.Name = "ctrDespesa"
        Me.ctrDespesa.Size = New System.Drawing.Size(1000, 2114)
        Me.ctrDespesa.TabIndex = 0
        '
        'PessoalDashboard
        '
        Me.AutoSizeMode = Gizmox.WebGUI.Forms.AutoSizeMode.GrowAndShrink
        Me.Controls.Add(Me.ctrDespesa)
        Me.Location = New System.Drawing.Point(0, -1570)
        Me.Size = New System.Drawing.Size(1000, 2114)
        Me.Text = "DashBoardDirecao"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ctrDespesa As Despesa
End Class

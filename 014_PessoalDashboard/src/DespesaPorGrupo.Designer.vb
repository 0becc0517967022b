<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DespesaPorGrupo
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
        Me.PAGroups = New Gizmox.WebGUI.Forms.Panel
        Me.graficoCircularPorGrupo = New Gizmox.WebGUI.Forms.Hosts.AspPageBox
        Me.ToolTip1 = New Gizmox.WebGUI.Forms.ToolTip
        Me.PAGroups.SuspendLayout()
        Me.SuspendLayout()
        '
        'PAGroups
        '
        Me.PAGroups.BorderColor = New Gizmox.WebGUI.Forms.BorderColor(System.Drawing.Color.Black)
        Me.PAGroups.Controls.Add(Me.graficoCircularPorGrupo)
        Me.PAGroups.Location = New System.Drawing.Point(0, -1)
        Me.PAGroups.Name = "PAGroups"
        Me.PAGroups.Size = New System.Drawing.Size(487, 471)
        Me.PAGroups.TabIndex = 0
        '
        'graficoCircularPorGrupo
        '
        Me.graficoCircularPorGrupo.BorderColor = New Gizmox.WebGUI.Forms.BorderColor(System.Drawing.Color.White)
        Me.graficoCircularPorGrupo.Dock = Gizmox.WebGUI.Forms.DockStyle.Top
        Me.graficoCircularPorGrupo.Location = New System.Drawing.Point(0, 0)
        Me.graficoCircularPorGrupo.Name = "graficoCircularPorGrupo"
        Me.graficoCircularPorGrupo.Path = Nothing
        Me.graficoCircularPorGrupo.Size = New System.Drawing.Size(515, 471)
        Me.graficoCircularPorGrupo.TabIndex = 3
        '
        'DespesaPorGrupo
        '
        Me.BorderColor = New Gizmox.WebGUI.Forms.BorderColor(System.Drawing.Color.Black)
        Me.BorderStyle = Gizmox.WebGUI.Forms.BorderStyle.Solid
        Me.BorderWidth = New Gizmox.WebGUI.Forms.BorderWidth(0, 1, 1, 0)
        Me.Controls.Add(Me.PAGroups)
        Me.Size = New System.Drawing.Size(487, 470)
        Me.Text = "DashBoardDirecao"
        Me.PAGroups.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PAGroups As Gizmox.WebGUI.Forms.Panel
    Friend WithEvents ToolTip1 As Gizmox.WebGUI.Forms.ToolTip
    Friend WithEvents graficoCircularPorGrupo As Gizmox.WebGUI.Forms.Hosts.AspPageBox

End Class

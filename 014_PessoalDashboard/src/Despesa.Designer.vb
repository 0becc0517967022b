<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Despesa
    Inherits Gizmox.WebGUI.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Gizmox WebGUI Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Gizmox WebGUI Form Designer
    'It can be modified using the Gizmox WebGUI Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PanelPorGrupoCircular = New Gizmox.WebGUI.Forms.Panel()
        Me.PanelPorEscolaCircular = New Gizmox.WebGUI.Forms.Panel()
        Me.PanelPorGrupoBarras = New Gizmox.WebGUI.Forms.Panel()
        Me.PanelPorAlunoEPorEscolaCircular = New Gizmox.WebGUI.Forms.Panel()
        Me.PanelDespesaAnalogoEscolaSecundaria = New Gizmox.WebGUI.Forms.Panel()
        Me.cbDespesaAnalogoPorEscolaSecundaria = New Gizmox.WebGUI.Forms.ComboBox()
        Me.PanelDespesaAnalogoPorGrupoPessoalNaoDocente = New Gizmox.WebGUI.Forms.Panel()
        Me.cbPorGrupo = New Gizmox.WebGUI.Forms.ComboBox()
        Me.lAno = New Gizmox.WebGUI.Forms.Label()
        Me.cbAno = New Gizmox.WebGUI.Forms.ComboBox()
        Me.PanelTabelaPessoalDocenteNaoDocente = New Gizmox.WebGUI.Forms.Panel()
        Me.PanelTabelaRubrica = New Gizmox.WebGUI.Forms.Panel()
        Me.cbMes = New Gizmox.WebGUI.Forms.ComboBox()
        Me.lMes = New Gizmox.WebGUI.Forms.Label()
        Me.ToolTip1 = New Gizmox.WebGUI.Forms.ToolTip()
        Me.PanelDespesaAnalogoEscolaSecundaria.SuspendLayout()
        Me.PanelDespesaAnalogoPorGrupoPessoalNaoDocente.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPorGrupoCircular
        '
        Me.PanelPorGrupoCircular.BorderColor = New Gizmox.WebGUI.Forms.BorderColor(System.Drawing.Color.Black)
        Me.PanelPorGrupoCircular.BorderStyle = Gizmox.WebGUI.Forms.BorderStyle.Dotted
        Me.PanelPorGrupoCircular.BorderWidth = New Gizmox.WebGUI.Forms.BorderWidth(1, 0, 0, 0)
        Me.PanelPorGrupoCircular.Location = New System.Drawing.Point(510, 191)
        Me.PanelPorGrupoCircular.Name = "PanelPorGrupoCircular"
        Me.PanelPorGrupoCircular.Size = New System.Drawing.Size(510, 470)
        Me.PanelPorGrupoCircular.TabIndex = 1
        '
        'PanelPorEscolaCircular
        '
        Me.PanelPorEscolaCircular.BorderColor = New Gizmox.WebGUI.Forms.BorderColor(System.Drawing.Color.Black)
        Me.PanelPorEscolaCircular.BorderStyle = Gizmox.WebGUI.Forms.BorderStyle.Dotted
        Me.PanelPorEscolaCircular.BorderWidth = New Gizmox.WebGUI.Forms.BorderWidth(1, 0, 1, 0)
        Me.PanelPorEscolaCircular.Location = New System.Drawing.Point(510, 661)
        Me.PanelPorEscolaCircular.Name = "PanelPorEscolaCircular"
        Me.PanelPorEscolaCircular.Size = New System.Drawing.Size(510, 470)
        Me.PanelPorEscolaCircular.TabIndex = 3
        '
        'PanelPorGrupoBarras
        '
        Me.PanelPorGrupoBarras.BorderColor = New Gizmox.WebGUI.Forms.BorderColor(System.Drawing.Color.Black)
        Me.PanelPorGrupoBarras.BorderStyle = Gizmox.WebGUI.Forms.BorderStyle.Dotted
        Me.PanelPorGrupoBarras.BorderWidth = New Gizmox.WebGUI.Forms.BorderWidth(1, 0, 0, 0)
        Me.PanelPorGrupoBarras.Location = New System.Drawing.Point(510, 1132)
        Me.PanelPorGrupoBarras.Name = "PanelPorGrupoBarras"
        Me.PanelPorGrupoBarras.Size = New System.Drawing.Size(509, 470)
        Me.PanelPorGrupoBarras.TabIndex = 3
        '
        'PanelPorAlunoEPorEscolaCircular
        '
        Me.PanelPorAlunoEPorEscolaCircular.BorderColor = New Gizmox.WebGUI.Forms.BorderColor(System.Drawing.Color.Black)
        Me.PanelPorAlunoEPorEscolaCircular.BorderStyle = Gizmox.WebGUI.Forms.BorderStyle.Dotted
        Me.PanelPorAlunoEPorEscolaCircular.BorderWidth = New Gizmox.WebGUI.Forms.BorderWidth(0, 1, 0, 0)
        Me.PanelPorAlunoEPorEscolaCircular.Location = New System.Drawing.Point(0, 1131)
        Me.PanelPorAlunoEPorEscolaCircular.Name = "PanelPorAlunoEPorEscolaCircular"
        Me.PanelPorAlunoEPorEscolaCircular.Size = New System.Drawing.Size(510, 470)
        Me.PanelPorAlunoEPorEscolaCircular.TabIndex = 3
        '
        'PanelDespesaAnalogoEscolaSecundaria
        '
        Me.PanelDespesaAnalogoEscolaSecundaria.BorderColor = New Gizmox.WebGUI.Forms.BorderColor(System.Drawing.Color.Black)
        Me.PanelDespesaAnalogoEscolaSecundaria.BorderStyle = Gizmox.WebGUI.Forms.BorderStyle.Dotted
        Me.PanelDespesaAnalogoEscolaSecundaria.BorderWidth = New Gizmox.WebGUI.Forms.BorderWidth(0, 1, 0, 1)
        Me.PanelDespesaAnalogoEscolaSecundaria.Controls.Add(Me.cbDespesaAnalogoPorEscolaSecundaria)
        Me.PanelDespesaAnalogoEscolaSecundaria.Location = New System.Drawing.Point(0, 1602)
        Me.PanelDespesaAnalogoEscolaSecundaria.Name = "PanelDespesaAnalogoEscolaSecundaria"
        Me.PanelDespesaAnalogoEscolaSecundaria.Size = New System.Drawing.Size(510, 470)
        Me.PanelDespesaAnalogoEscolaSecundaria.TabIndex = 3
        '
        'cbDespesaAnalogoPorEscolaSecundaria
        '
        Me.cbDespesaAnalogoPorEscolaSecundaria.AllowDrag = False
        Me.cbDespesaAnalogoPorEscolaSecundaria.DropDownStyle = Gizmox.WebGUI.Forms.ComboBoxStyle.DropDownList
        Me.cbDespesaAnalogoPorEscolaSecundaria.FormattingEnabled = True
        Me.cbDespesaAnalogoPorEscolaSecundaria.Location = New System.Drawing.Point(10, 3)
        Me.cbDespesaAnalogoPorEscolaSecundaria.Name = "cbDespesaAnalogoPorEscolaSecundaria"
        Me.cbDespesaAnalogoPorEscolaSecundaria.Size = New System.Drawing.Size(484, 21)
        Me.cbDespesaAnalogoPorEscolaSecundaria.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.cbDespesaAnalogoPorEscolaSecundaria, "Despesa análoga por escola")
        '
        'PanelDespesaAnalogoPorGrupoPessoalNaoDocente
        '
        Me.PanelDespesaAnalogoPorGrupoPessoalNaoDocente.BorderColor = New Gizmox.WebGUI.Forms.BorderColor(System.Drawing.Color.Black)
        Me.PanelDespesaAnalogoPorGrupoPessoalNaoDocente.BorderStyle = Gizmox.WebGUI.Forms.BorderStyle.Dotted
        Me.PanelDespesaAnalogoPorGrupoPessoalNaoDocente.BorderWidth = New Gizmox.WebGUI.Forms.BorderWidth(1, 0, 0, 1)
        Me.PanelDespesaAnalogoPorGrupoPessoalNaoDocente.Controls.Add(Me.cbPorGrupo)
        Me.PanelDespesaAnalogoPorGrupoPessoalNaoDocente.Location = New System.Drawing.Point(510, 1602)
        Me.PanelDespesaAnalogoPorGrupoPessoalNaoDocente.Name = "PanelDespesaAnalogoPorGrupoPessoalNaoDocente"
        Me.PanelDespesaAnalogoPorGrupoPessoalNaoDocente.Size = New System.Drawing.Size(509, 470)
        Me.PanelDespesaAnalogoPorGrupoPessoalNaoDocente.TabIndex = 3
        '
        'cbPorGrupo
        '
        Me.cbPorGrupo.AllowDrag = False
        Me.cbPorGrupo.DropDownStyle = Gizmox.WebGUI.Forms.ComboBoxStyle.DropDownList
        Me.cbPorGrupo.FormattingEnabled = True
        Me.cbPorGrupo.Location = New System.Drawing.Point(3, 3)
        Me.cbPorGrupo.Name = "cbPorGrupo"
        Me.cbPorGrupo.Size = New System.Drawing.Size(480, 21)
        Me.cbPorGrupo.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.cbPorGrupo, "Despesa análoga por grupo")
        '
        'lAno
        '
        Me.lAno.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lAno.Location = New System.Drawing.Point(0, 12)
        Me.lAno.Name = "lAno"
        Me.lAno.Size = New System.Drawing.Size(47, 24)
        Me.lAno.TabIndex = 4
        Me.lAno.Text = "ANO"
        Me.lAno.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbAno
        '
        Me.cbAno.AllowDrag = False
        Me.cbAno.DropDownStyle = Gizmox.WebGUI.Forms.ComboBoxStyle.DropDownList
        Me.cbAno.FormattingEnabled = True
        Me.cbAno.Location = New System.Drawing.Point(47, 14)
        Me.cbAno.Name = "cbAno"
        Me.cbAno.Size = New System.Drawing.Size(81, 21)
        Me.cbAno.TabIndex = 5
        '
        'PanelTabelaPessoalDocenteNaoDocente
        '
        Me.PanelTabelaPessoalDocenteNaoDocente.BorderColor = New Gizmox.WebGUI.Forms.BorderColor(System.Drawing.Color.Transparent)
        Me.PanelTabelaPessoalDocenteNaoDocente.BorderStyle = Gizmox.WebGUI.Forms.BorderStyle.Dotted
        Me.PanelTabelaPessoalDocenteNaoDocente.Location = New System.Drawing.Point(0, 57)
        Me.PanelTabelaPessoalDocenteNaoDocente.Name = "PanelTabelaPessoalDocenteNaoDocente"
        Me.PanelTabelaPessoalDocenteNaoDocente.Size = New System.Drawing.Size(1020, 109)
        Me.PanelTabelaPessoalDocenteNaoDocente.TabIndex = 3
        '
        'PanelTabelaRubrica
        '
        Me.PanelTabelaRubrica.BorderColor = New Gizmox.WebGUI.Forms.BorderColor(System.Drawing.Color.Black)
        Me.PanelTabelaRubrica.BorderWidth = New Gizmox.WebGUI.Forms.BorderWidth(0, 1, 0, 0)
        Me.PanelTabelaRubrica.Location = New System.Drawing.Point(0, 191)
        Me.PanelTabelaRubrica.Name = "PanelTabelaRubrica"
        Me.PanelTabelaRubrica.Size = New System.Drawing.Size(510, 940)
        Me.PanelTabelaRubrica.TabIndex = 6
        '
        'cbMes
        '
        Me.cbMes.AllowDrag = False
        Me.cbMes.DropDownStyle = Gizmox.WebGUI.Forms.ComboBoxStyle.DropDownList
        Me.cbMes.FormattingEnabled = True
        Me.cbMes.Location = New System.Drawing.Point(188, 15)
        Me.cbMes.MaxDropDownItems = 13
        Me.cbMes.Name = "cbMes"
        Me.cbMes.Size = New System.Drawing.Size(156, 21)
        Me.cbMes.TabIndex = 5
        '
        'lMes
        '
        Me.lMes.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lMes.Location = New System.Drawing.Point(142, 13)
        Me.lMes.Name = "lMes"
        Me.lMes.Size = New System.Drawing.Size(47, 24)
        Me.lMes.TabIndex = 4
        Me.lMes.Text = "MÊS"
        Me.lMes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Despesa
        '
        Me.BorderColor = New Gizmox.WebGUI.Forms.BorderColor(System.Drawing.Color.Black)
        Me.Controls.Add(Me.lMes)
        Me.Controls.Add(Me.cbMes)
        Me.Controls.Add(Me.PanelPorEscolaCircular)
        Me.Controls.Add(Me.PanelTabelaRubrica)
        Me.Controls.Add(Me.PanelTabelaPessoalDocenteNaoDocente)
        Me.Controls.Add(Me.cbAno)
        Me.Controls.Add(Me.lAno)
        Me.Controls.Add(Me.PanelDespesaAnalogoPorGrupoPessoalNaoDocente)
        Me.Controls.Add(Me.PanelPorAlunoEPorEscolaCircular)
        Me.Controls.Add(Me.PanelDespesaAnalogoEscolaSecundaria)
        Me.Controls.Add(Me.PanelPorGrupoBarras)
        Me.Controls.Add(Me.PanelPorGrupoCircular)
        Me.Location = New System.Drawing.Point(0, -1288)
        Me.Size = New System.Drawing.Size(1023, 2115)
        Me.PanelDespesaAnalogoEscolaSecundaria.ResumeLayout(False)
        Me.PanelDespesaAnalogoPorGrupoPessoalNaoDocente.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelPorGrupoCircular As Gizmox.WebGUI.Forms.Panel
    Friend WithEvents PanelPorEscolaCircular As Gizmox.WebGUI.Forms.Panel
    Friend WithEvents PanelPorGrupoBarras As Gizmox.WebGUI.Forms.Panel
    Friend WithEvents PanelPorAlunoEPorEscolaCircular As Gizmox.WebGUI.Forms.Panel
    Friend WithEvents PanelDespesaAnalogoEscolaSecundaria As Gizmox.WebGUI.Forms.Panel
    Friend WithEvents PanelDespesaAnalogoPorGrupoPessoalNaoDocente As Gizmox.WebGUI.Forms.Panel
    Friend WithEvents lAno As Gizmox.WebGUI.Forms.Label
    Friend WithEvents cbAno As Gizmox.WebGUI.Forms.ComboBox
    Friend WithEvents PanelTabelaPessoalDocenteNaoDocente As Gizmox.WebGUI.Forms.Panel
    Friend WithEvents PanelTabelaRubrica As Gizmox.WebGUI.Forms.Panel
    Friend WithEvents cbMes As Gizmox.WebGUI.Forms.ComboBox
    Friend WithEvents lMes As Gizmox.WebGUI.Forms.Label
    Friend WithEvents cbDespesaAnalogoPorEscolaSecundaria As Gizmox.WebGUI.Forms.ComboBox
    Friend WithEvents cbPorGrupo As Gizmox.WebGUI.Forms.ComboBox
    Friend WithEvents ToolTip1 As Gizmox.WebGUI.Forms.ToolTip

End Class

' Plain layout: no designer part of this report holds InitializeComponent, so each declared
' control is created here, named, placed in its section and, where its name shows a data field,
' bound to it.
Namespace Relatorios.Alunos.EB064
Partial Class FormulaeDT
    Private Sub InitializeComponent()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Name = "FormulaeDT"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
End Namespace

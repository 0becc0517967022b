' Partial Telerik report that takes an S003.Formula as its data source and offers a shared text
' helper.
Namespace Relatorios.Alunos
Partial Class S003_Sub_FinalPAT
    Inherits Telerik.Reporting.Report

    Friend Sub New()
        ' This call is required by the report designer.
        InitializeComponent()

    End Sub

    Friend Sub SetToReport(item As S003.Formula)
        ' The report's bound fields read their values from this one object.
        Me.DataSource = item
    End Sub

    Shared Function ReplaceIfZero(source As String) As String
        ' Passes "--" to Utils.ReplaceIfZero as the replacement text.
        Return Utils.ReplaceIfZero(source, "--")
    End Function

End Class
End Namespace

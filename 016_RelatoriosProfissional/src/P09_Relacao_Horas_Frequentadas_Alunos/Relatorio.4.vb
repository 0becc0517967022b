' Extends the nested partial class NomeDisciplina of the Telerik report Relatorio with six string
' properties, Disc25 through Disc30, each starting as Nothing.
Namespace P09_Relacao_Horas_Frequentadas_Alunos
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

#Region " Nome Disciplina "
    Partial Public Class NomeDisciplina
        Public Property Disc25 As String
        Public Property Disc26 As String
        Public Property Disc27 As String
        Public Property Disc28 As String
        Public Property Disc29 As String
        Public Property Disc30 As String
    End Class
#End Region

End Class
End Namespace

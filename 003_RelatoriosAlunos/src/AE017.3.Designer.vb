Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Namespace Relatorios.Alunos
Partial Public Class AE017
    Inherits Telerik.Reporting.Report

#Region "Classe - Formulário"

    Partial Public Class Formula
        Public Property OitavoAno As Boolean

        Public Property QuartoAno As Boolean

        Public Property OpoCidAno As Boolean
        Public Property CodigoPostal4 As String
        Public Property CodigoPostal3 As String
        Public Property Vocacional As Boolean
        Public Property MostraAnoTurma As Boolean
        Public Property ApenasDadosAlunoEE As Boolean

        Public Property SuprimeAEC As Boolean
        Public Property Instrumento As String
        Public Property Disciplinas As List(Of Disciplina)

        Public Class Disciplina

            Public Property PK_Disciplina As Integer
            Public Property Disciplina As String
            Public Property Grau As Integer

        End Class
    End Class

#End Region

End Class
End Namespace

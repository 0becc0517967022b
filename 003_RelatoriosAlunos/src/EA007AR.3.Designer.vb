Namespace Relatorios.Alunos
Partial Class EA007AR
    Inherits Telerik.Reporting.Report

    Public Class Formula
        Public Property Id As String = "EA007AR"
        Public Property Comentario As String = ""
        Public Property BoletimNoTitulo As Boolean = True
        Public Property AlunoNEE As Boolean
        Public Property NIFEE As String
        Public Property TituloObservacoes As String = "Deve juntar a este impresso:"
        Public Property AnoAnterior As String
        Public Property TurmaAnterior As String
        Public Property AnoLectivoCorrente As String
        Public Property AnoLectivoSeguinte As String
        Public Property EmailAluno As String
        Public Property EmailEE As String
        Public Property LocalidadeAluno As String
        Public Property LocalidadeEE As String
        Public Property LocalidadeEERM As String
        Public Property NomeAluno As String
        Public Property NomeEE As String
        Public Property NomeEERM As String
        Public Property NumProcesso As String
        Public Property ResidenciaAluno As String
        Public Property ResidenciaEE As String
        Public Property ResidenciaEERM As String
        Public Property TelefoneAluno As String
        Public Property TelefoneEE As String
        Public Property TelefoneEERM As String
        Public Property TelemovelAluno As String
        Public Property TelemovelEE As String
        Public Property TextoRodape As String
        Public Property Foto As Byte()
        Public Property DistritoNaturalidade As String
        Public Property ConcelhoNaturalidade As String
        Public Property FreguesiaNaturalidade As String
        Public Property ApenasDadosAlunoEE As Boolean
        Public Property instrumento As String
        Public Property escolaRegular As String
        Public Property TurmaRegular As String
        Public Property AnoRegular As String
        Public Property Disciplinas As New List(Of Disciplina)

        Public Class Disciplina
            Property PK_Disciplina As Integer
            Property Disciplina As String
            Property Grau As Integer
        End Class
    End Class
End Class
End Namespace

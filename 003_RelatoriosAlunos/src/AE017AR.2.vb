' Holds, as settable properties, the data for the AE017AR report: the nested Formula class carries
' student, guardian and year text fields, several flags, a photo and a list of Disciplina entries.
' No methods are defined, so every value is whatever the caller assigns or the initialiser gives.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports Telerik.Reporting.Processing

Namespace Relatorios.Alunos
    Partial Public Class AE017AR
        Inherits Telerik.Reporting.Report

        Public Class Formula

            ''' <summary>
            ''' Each entry pairs an integer key and a name with an integer Grau; entries are
            ''' gathered in the Disciplinas list.
            ''' </summary>
            Public Class Disciplina
                Public Property PK_Disciplina As Integer
                Public Property Disciplina As String
                Public Property Grau As Integer
            End Class

            ''' <summary>
            ''' Defaults to the enclosing report class name, so a new instance carries that
            ''' identifier unless it is reassigned.
            ''' </summary>
            Public Property Id As String = "AE017AR"
            Public Property AnoAnterior As String
            Public Property AnoLectivo As String
            Public Property AnoLectivoSeguinte As String
            Public Property AnoSeguinte As String
            ''' <summary>
            ''' Starts True, as does MudarDeEscola; every other Boolean property here starts False.
            ''' </summary>
            Public Property BoletimNoTitulo As Boolean = True
            ''' <summary>
            ''' Starts as an empty string, unlike the other uninitialised String properties, which
            ''' stay Nothing until set.
            ''' </summary>
            Public Property Comentario As String = ""
            Public Property DataNascimento As String      'FICHA INDIVIDUAL
            Public Property DataValidade As String
            Public Property Email As String
            Public Property LocalidadeAluno As String
            Public Property MoradaEE As String
            Public Property MudarDeEscola As Boolean = True
            Public Property Naturalidade As String        'FICHA INDIVIDUAL
            Public Property NEE As Boolean                'FICHA INDIVIDUAL
            Public Property NIF As String
            Public Property NISS As String
            Public Property NomeAluno As String
            Public Property NomeEE As String
            Public Property NomeMae As String             'FICHA INDIVIDUAL
            Public Property NomePai As String             'FICHA INDIVIDUAL
            Public Property NumBI As String
            Public Property NumProcesso As String
            Public Property Parentesco As String          'FICHA INDIVIDUAL
            Public Property ResidenciaAluno As String
            Public Property TelefoneAluno As String
            Public Property TelefoneEE As String
            Public Property Observacoes As String
            ''' <summary>
            ''' Default heading text that each instance can overwrite.
            ''' </summary>
            Public Property TituloObservacoes As String = "Deve juntar a este impresso:"
            ''' <summary>
            ''' Stays Nothing until a photo is assigned, so code reading it must allow for a missing
            ''' array.
            ''' </summary>
            Public Property Foto As Byte()
            Public Property TurmaAnterior As String
            Public Property CodigoPostal4 As String
            Public Property CodigoPostal3 As String
            Public Property Vocacional As Boolean         'FICHA INDIVIDUAL
            Public Property MostraAnoTurma As Boolean     'FICHA INDIVIDUAL
            Public Property ApenasDadosAlunoEE As Boolean 'FICHA INDIVIDUAL
            Public Property Instrumento As String         'FICHA INDIVIDUAL
            Public Property escolaRegular As String
            Public Property TurmaRegular As String
            Public Property AnoRegular As String

            ''' <summary>
            ''' Created with each instance, so Add works at once; an empty list here is not Nothing.
            ''' </summary>
            Public Property Disciplinas As New List(Of Disciplina)

        End Class

    End Class
End Namespace

' Holds read-write data for one student record as plain properties: identity, family, residence,
' course and grades as text, a photo, and display flags. It has no logic of its own, so any
' formatting or validation belongs to the code that fills or reads it.
Imports MilaLia.Core.Model
Imports MilaLia.Reporting

Namespace Relatorios.Alunos.EB165
    Public Class Formula

        Public Property CargoDireccao As String
        Public Property ConcelhoNaturalidade As String
        Public Property ConcelhoResidencia As String
        ''' <summary>
        ''' Dates are kept as already-formatted strings, so nothing here parses or checks their
        ''' format.
        ''' </summary>
        Public Property DataConclusaoCusro As String
        Public Property DataDiploma As String
        Public Property DataNascimento As String
        Public Property FreguesiaNaturalidade As String
        ''' <summary>
        ''' Only the first of the four detail flags starts True.
        ''' </summary>
        Public Property Mostra_Detalhes_Notas_1 As Boolean = True
        Public Property Mostra_Detalhes_Notas_2 As Boolean = False
        Public Property Mostra_Detalhes_Notas_3 As Boolean = False
        Public Property Mostra_Detalhes_Notas_4 As Boolean = False
        Public Property NomeAluno As String
        Public Property NomeMae As String
        Public Property NomePai As String
        Public Property NotaComponenteCurricular As String
        Public Property NotaFinalCurso As String
        ''' <summary>
        ''' Has no initializer, so it starts False.
        ''' </summary>
        Public Property Mostra_NotaFinalCurso As Boolean
        Public Property NumeroIdentificacao As String
        Public Property NumProcesso As String
        Public Property ResidenciaAluno As String
        Public Property TelefoneAluno As String
        Public Property TipoIdentificacao As String
        Public Property NomeCurso As String
        Public Property NivelDoCurso As String
        ''' <summary>
        ''' Stays Nothing until assigned.
        ''' </summary>
        Public Property foto As Byte()
        Public Property Legenda As String = ""
        ''' <summary>
        ''' Unset dates show the blank "__/__/____" text rather than Nothing.
        ''' </summary>
        Public Property transferidoEm As String = "__/__/____"
        Public Property transferidoPara As String = ""
        Public Property dataMatricula As String = "__/__/____"

    End Class
End Namespace

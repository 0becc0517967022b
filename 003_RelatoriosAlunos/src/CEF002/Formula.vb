' Plain property containers for report data. Construtor holds the school name and two images, and
' Formula inherits them and adds the student, course and signer fields, so one Formula object
' carries everything.
Imports System.Drawing

Namespace Relatorios.Alunos.CEF002

    Public Class Construtor
        Public Property NomeEscola As String
        Public Property ImagemMEC As Drawing.Image
        Public Property ImagemRodape As Drawing.Image
    End Class

    Public Class Formula
        Inherits Construtor

        Public Sub New()
            ' New instances start with this flag False until a caller sets it.
            ECertificadoEscolar = False
        End Sub


        Public Property Titular_Orgao_Admin As String
        Public Property Cargo_Titular As String
        Public Property NomeAluno As String
        Public Property Doc_Aluno As String
        Public Property Num_Doc_Aluno As String
        Public Property Ano_Conclusao As String

        Public Property Curso As String
        Public Property TipoPercurso As String
        Public Property ClassificacaoFinal As String
        Public Property Percurso As String
        Public Property ECertificadoEscolar As Boolean
        ''' <summary>
        ''' The date is stored as text, so its format is whatever the caller supplies.
        ''' </summary>
        Public Property DataDiploma As String
        Public Property Localidade As String
        Public Property CargoDireccao As String
        Public Property SaidaProfissional As String
        Public Property Nivel As String

    End Class

End Namespace

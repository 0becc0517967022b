' Binds one Formula object to the report and to its tbAluno and tbEE items, so all three read the
' same property values. It gives the SubDisciplinaFrequenciaFacultativa1 subreport its own default
' formula. When ApenasDadosAlunoEE is set, it passes two groups of sections and
' groupHeaderSection4 to Utils.SetWhiteSpaceA4.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core

Namespace Relatorios.Alunos
Partial Public Class AE007
    Inherits Telerik.Reporting.Report


    Public Sub SetFormula(form As Formula)

        Me.tbAluno.DataSource = form
        Me.tbEE.DataSource = form
        Me.DataSource = form

        ' The subreport gets a fresh SubEducacaoMoralReligiosa.Formula, not values from form, so
        ' nothing in form reaches it here.
        SubDisciplinaFrequenciaFacultativa1.SetFormula(New SubEducacaoMoralReligiosa.Formula)

        ' Only a True ApenasDadosAlunoEE leads to a call. When it is False, the report keeps the
        ' layout it already has.
        If Not form.ApenasDadosAlunoEE Then
        Else
            Utils.SetWhiteSpaceA4(Me, {pageHeaderSection1, groupHeaderSection, groupHeaderSection1, groupHeaderSection3, groupFooterSection1, pageFooterSection1}, {groupHeaderSection2, detail, groupFooterSection4, groupFooterSection3, groupFooterSection2}, groupHeaderSection4)
        End If

    End Sub


    ''' <summary>
    ''' Properties without an initializer start as Nothing, False or 0. Id, Comentario,
    ''' BoletimNoTitulo, TituloObservacoes, MudarDeEscola and SuprimeMoral have preset values that
    ''' callers may override.
    ''' </summary>
    Public Class Formula
        Property Id As String = "EB007"
        Property Comentario As String = "O aluno será automaticamente inscrito no ano de escolaridade determinado pela avaliação final do 3º período"
        Property BoletimNoTitulo As Boolean = True

        Property AlunoNEE As Boolean
        Property NIFEE As String
        Property TituloObservacoes As String = "Deve juntar a este impresso:"
        Property AnoAnterior As String
        Property TurmaAnterior As String
        Property MudarDeEscola As Boolean = True

        ''' <summary>
        ''' Instances of this class are the items held in the Disciplinas list.
        ''' </summary>
        Public Class Disciplina
            Property PK_Disciplina As Integer
            Property Disciplina As String

            Property Grau As Integer
        End Class

        Property AnoLectivoCorrente As String
        Property AnoLectivoSeguinte As String

        Property EmailAluno As String
        Property EmailEE As String
        Property PreEscolar As Boolean

        Property LocalidadeAluno As String
        Property LocalidadeEE As String
        Property LocalidadeEERM As String
        Property MudarEscola1 As String
        Property MudarEscola2 As String
        Property MudarEscola3 As String
        Property MudarEscola4 As String
        Property MudarEscola5 As String
        Property NomeAluno As String
        Property NomeEE As String
        Property NomeEERM As String
        Property NumProcesso As String
        Property ResidenciaAluno As String
        Property ResidenciaEE As String
        Property ResidenciaEERM As String
        Property TelefoneAluno As String
        Property TelefoneEE As String
        Property TelefoneEERM As String
        Property TelemovelAluno As String
        Property TelemovelEE As String

        Property TextoRodape As String

        Property Foto As Byte()

        Property DistritoNaturalidade As String
        Property ConcelhoNaturalidade As String
        Property FreguesiaNaturalidade As String

        Property SuprimeMoral As Boolean = True
        Property PriAno As Boolean
        Property SegAno As Boolean
        Property TerAno As Boolean

        Property ApenasDadosAlunoEE As Boolean
        ''' <summary>
        ''' Disciplinas starts as an empty list rather than Nothing, so callers can add items
        ''' without creating the list first.
        ''' </summary>
        Property Disciplinas As New List(Of Disciplina)
        Property instrumento As String
    End Class

End Class
End Namespace

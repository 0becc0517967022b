Option Strict Off

Imports MilaLia.Core.Extensions

Namespace Relatorios.Alunos.S23a
''' <summary>
''' Holds every value one student's report needs, all as strings, and derives a few layout choices
''' from them. The student, parent and course fields sit beside nine parallel year blocks, Ano1 to
''' Ano9. The Disciplinas list holds one row per subject, and each row repeats the same nine year
''' prefixes for its own values. The read-only flags look only at whether the Ano4_Ano, Ano5_Ano,
''' Ano6_Ano and Ano7_Ano values are filled. NomeCursoCompleto turns NomeCurso and Portaria into an
''' HTML heading. The caller fills every value, and nothing in this class checks, converts or
''' cross-checks them.
''' </summary>
Public Class Formula

    ''' <summary>
    ''' The Aluno_ values are stored as given, so the caller must format dates and contacts before
    ''' assigning them.
    ''' </summary>
    Public Property Aluno_Nome As String
    Public Property Aluno_Processo As String
    Public Property Aluno_CC As String
    Public Property Aluno_NaturFreguesia As String
    Public Property Aluno_NaturConcelho As String
    Public Property Aluno_DataNascimento As String
    Public Property Aluno_PaiNome As String
    Public Property Aluno_PaiContacto As String
    Public Property Aluno_MaeNome As String
    Public Property Aluno_MaeContacto As String
    Public Property EE_Nome As String
    Public Property EE_Tlf As String
    Public Property EE_Tlmvl As String
    Public Property EE_Residencia As String
    Public Property EE_Localidade As String
    Public Property NomeCurso As String
    Public Property Portaria As String
    Public Property Observacoes_OcorrenciasDiversas As String
    Public Property PassadoDiploma_data As String
    Public Property PassadoDiploma_livro As String
    Public Property PassadoDiploma_folhas As String
    Public Property Transferencia_Escola As String
    Public Property Transferencia_Data As String
    Public Property Conclusao_mcd As String
    Public Property Conclusao_pat As String
    Public Property Conclusao_cfc As String
    Public Property Conclusao_acesso As String
    ''' <summary>
    ''' Each AnoN_ group of five values describes one year slot. Slots can be left empty, and the
    ''' flags below treat an empty AnoN_Ano as a slot that is not used.
    ''' </summary>
    Public Property Ano1_Ano As String
    Public Property Ano1_AnoLetivo As String
    Public Property Ano1_Turma As String
    Public Property Ano1_Curso As String
    Public Property Ano1_SituacaoFinalAluno As String
    Public Property Ano2_Ano As String
    Public Property Ano2_AnoLetivo As String
    Public Property Ano2_Turma As String
    Public Property Ano2_Curso As String
    Public Property Ano2_SituacaoFinalAluno As String
    Public Property Ano3_Ano As String
    Public Property Ano3_AnoLetivo As String
    Public Property Ano3_Turma As String
    Public Property Ano3_Curso As String
    Public Property Ano3_SituacaoFinalAluno As String
    Public Property Ano4_Ano As String
    Public Property Ano4_AnoLetivo As String
    Public Property Ano4_Turma As String
    Public Property Ano4_Curso As String
    Public Property Ano4_SituacaoFinalAluno As String
    Public Property Ano5_Ano As String
    Public Property Ano5_AnoLetivo As String
    Public Property Ano5_Turma As String
    Public Property Ano5_Curso As String
    Public Property Ano5_SituacaoFinalAluno As String
    Public Property Ano6_Ano As String
    Public Property Ano6_AnoLetivo As String
    Public Property Ano6_Turma As String
    Public Property Ano6_Curso As String
    Public Property Ano6_SituacaoFinalAluno As String
    Public Property Ano7_Ano As String
    Public Property Ano7_AnoLetivo As String
    Public Property Ano7_Turma As String
    Public Property Ano7_Curso As String
    Public Property Ano7_SituacaoFinalAluno As String
    Public Property Ano8_Ano As String
    Public Property Ano8_AnoLetivo As String
    Public Property Ano8_Turma As String
    Public Property Ano8_Curso As String
    Public Property Ano8_SituacaoFinalAluno As String
    Public Property Ano9_Ano As String
    Public Property Ano9_AnoLetivo As String
    Public Property Ano9_Turma As String
    Public Property Ano9_Curso As String
    Public Property Ano9_SituacaoFinalAluno As String

    ''' <summary>
    ''' The list is created with the object, so callers can Add rows straight away without checking
    ''' for Nothing, and a report with no subjects has an empty list.
    ''' </summary>
    Public Property Disciplinas As New List(Of Disciplina)

    ''' <summary>
    ''' Holds one subject row. For each year slot it keeps eight strings: three p columns, faltas,
    ''' cif, two f columns and cfd. The prefixes are the same Ano1 to Ano9 names used by the
    ''' parent's year blocks.
    ''' </summary>
    Public Class Disciplina
        Public Property Disciplina As String
        Public Property Componente As String
        Public Property Ano1_1p As String
        Public Property Ano1_2p As String
        Public Property Ano1_3p As String
        Public Property Ano1_faltas As String
        Public Property Ano1_cif As String
        Public Property Ano1_1f As String
        Public Property Ano1_2f As String
        Public Property Ano1_cfd As String
        Public Property Ano2_1p As String
        Public Property Ano2_2p As String
        Public Property Ano2_3p As String
        Public Property Ano2_faltas As String
        Public Property Ano2_cif As String
        Public Property Ano2_1f As String
        Public Property Ano2_2f As String
        Public Property Ano2_cfd As String
        Public Property Ano3_1p As String
        Public Property Ano3_2p As String
        Public Property Ano3_3p As String
        Public Property Ano3_faltas As String
        Public Property Ano3_cif As String
        Public Property Ano3_1f As String
        Public Property Ano3_2f As String
        Public Property Ano3_cfd As String
        Public Property Ano4_1p As String
        Public Property Ano4_2p As String
        Public Property Ano4_3p As String
        Public Property Ano4_faltas As String
        Public Property Ano4_cif As String
        Public Property Ano4_1f As String
        Public Property Ano4_2f As String
        Public Property Ano4_cfd As String
        Public Property Ano5_1p As String
        Public Property Ano5_2p As String
        Public Property Ano5_3p As String
        Public Property Ano5_faltas As String
        Public Property Ano5_cif As String
        Public Property Ano5_1f As String
        Public Property Ano5_2f As String
        Public Property Ano5_cfd As String
        Public Property Ano6_1p As String
        Public Property Ano6_2p As String
        Public Property Ano6_3p As String
        Public Property Ano6_faltas As String
        Public Property Ano6_cif As String
        Public Property Ano6_1f As String
        Public Property Ano6_2f As String
        Public Property Ano6_cfd As String
        Public Property Ano7_1p As String
        Public Property Ano7_2p As String
        Public Property Ano7_3p As String
        Public Property Ano7_faltas As String
        Public Property Ano7_cif As String
        Public Property Ano7_1f As String
        Public Property Ano7_2f As String
        Public Property Ano7_cfd As String
        Public Property Ano8_1p As String
        Public Property Ano8_2p As String
        Public Property Ano8_3p As String
        Public Property Ano8_faltas As String
        Public Property Ano8_cif As String
        Public Property Ano8_1f As String
        Public Property Ano8_2f As String
        Public Property Ano8_cfd As String
        Public Property Ano9_1p As String
        Public Property Ano9_2p As String
        Public Property Ano9_3p As String
        Public Property Ano9_faltas As String
        Public Property Ano9_cif As String
        Public Property Ano9_1f As String
        Public Property Ano9_2f As String
        Public Property Ano9_cfd As String
    End Class

    ''' <summary>
    ''' Looks only at the fourth slot and ignores slots 1 to 3. For example, Ano4_Ano = "10" gives
    ''' True. If Ano4_Ano is empty and Ano5_Ano is filled, the result is False.
    ''' </summary>
    Public ReadOnly Property aMaisDe3Disciplinas As Boolean
        Get
            Return Not Ano4_Ano.NullOrEmpty()
        End Get
    End Property

    ''' <summary>
    ''' Depends only on Ano7_Ano, so it can be True even when slots 4 to 6 are empty.
    ''' </summary>
    Public ReadOnly Property aMaisDe6Disciplinas As Boolean
        Get
            Return Not Ano7_Ano.NullOrEmpty()
        End Get
    End Property

    ''' <summary>
    ''' Is True when the sixth slot is empty and the fourth or fifth slot is filled. For example,
    ''' Ano4="10", Ano5="" and Ano6="" gives True, while Ano6="12" gives False, and all three empty
    ''' gives False. And does not short-circuit here, so both sides are always evaluated, but each
    ''' side only reads properties.
    ''' </summary>
    Public ReadOnly Property aMenosDe6Disciplinas As Boolean
        Get
            Return (Ano6_Ano.NullOrEmpty() And (Not Ano4_Ano.NullOrEmpty() OrElse Not Ano5_Ano.NullOrEmpty()))
        End Get
    End Property

    ''' <summary>
    ''' Is the opposite of aMenosDe6Disciplinas for the sixth slot, so at most one of the two is
    ''' True. Both are False when slots 4, 5 and 6 are all empty.
    ''' </summary>
    Public ReadOnly Property Tem6Disciplinas As Boolean
        Get
            Return Not Ano6_Ano.NullOrEmpty()
        End Get
    End Property

    ''' <summary>
    ''' When NomeCurso has no text, returns a fixed underscore line to be filled in by hand.
    ''' Otherwise it builds two spans: the course name, then Portaria in parentheses at 75% size.
    ''' For example, NomeCurso "X" with Portaria "Y" gives &lt;span&gt;X&lt;/span&gt;&lt;span
    ''' style='font-size:75%;'&gt;&amp;nbsp;(Y)&lt;/span&gt;.
    ''' </summary>
    Public ReadOnly Property NomeCursoCompleto As String
        Get
            If String.IsNullOrEmpty(NomeCurso) Then
                Return "Curso:_______________________________________________________________________________________________"
            Else
                Return "<span>{0}</span><span style='font-size:75%;'>&nbsp;({1})</span>".FormatWith(NomeCurso, Portaria)
            End If
        End Get
    End Property

    ''' <summary>
    ''' The values with a numeric suffix are split by school-year column: CE, CI, Entidade,
    ''' AnoLetivo and Horas have only 11 and 12.
    ''' </summary>
    Public Property AnoLetivo11 As String
    Public Property AnoLetivo12 As String
    Public Property Entidade11 As String
    Public Property Entidade12 As String
    ''' <summary>
    ''' Each numeric value has a matching Extenso string that the caller must set separately.
    ''' Nothing here derives one from the other, so the two can differ.
    ''' </summary>
    Public Property CE11 As String
    Public Property CE11Extenso As String
    Public Property CE12 As String
    Public Property CE12Extenso As String
    Public Property CI11 As String
    Public Property CI11Extenso As String
    Public Property CI12 As String
    Public Property CI12Extenso As String
    Public Property FCT11 As String
    Public Property FCT11Extenso As String
    Public Property FCT12 As String
    Public Property FCT12Extenso As String
    Public Property FCTFinal As String
    Public Property FCTFinalExtenso As String
    Public Property Horas11 As String
    Public Property Horas12 As String
    ''' <summary>
    ''' Unlike the properties above, the FCT hour and final-classification values also have a 10
    ''' column.
    ''' </summary>
    Public Property FCTNumHoras10 As String
    Public Property FCTNumHoras11 As String
    Public Property FCTNumHoras12 As String
    Public Property FCTClassFinal10 As String
    Public Property FCTClassFinal11 As String
    Public Property FCTClassFinal12 As String
    ''' <summary>
    ''' FCTCFD and FCTFinal are set on their own. They are not computed from the per-year FCT
    ''' values.
    ''' </summary>
    Public Property FCTCFD As String

End Class
End Namespace

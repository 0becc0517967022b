' Holds, as plain strings, the data printed in a student report footer: observations, a
' certificate date, several registration fields, a list of transfers between establishments and
' one assessment row per subject. Formula owns both lists and creates them empty on construction.
' Each nested Avaliacao row spreads up to four school years across parallel groups of properties.
Namespace Relatorios.Alunos.EB186_footer1


Public Class Formula
#Region "Constructors"

 ''' <summary>
 ''' Creates both lists empty so a new instance can be filled with Add straight away; every string
 ''' property stays Nothing until set.
 ''' </summary>
 Public Sub New()

    ' The item type comes from the sibling EB186 namespace, so this footer reuses that transfer
    ' shape instead of defining its own.
    Me.TransferenciasEntreEstabelecimento = New List(Of Relatorios.Alunos.EB186.Transferencia)()
    Me.Avaliacoes = New List(Of Formula.Avaliacao)()
End Sub


#End Region

    Public Property Observacoes As String


    Public Property Certificado_Data As String


    Public Property k As String


    Public Property h As String


    Public Property Livro As String


    Public Property Folhas As String


    Public Property Termo As String


    ''' <summary>
    ''' The setter is public, so a caller can replace the list, even with Nothing; readers should
    ''' not assume it is still the list made in the constructor.
    ''' </summary>
    Public Property TransferenciasEntreEstabelecimento As List(Of Relatorios.Alunos.EB186.Transferencia)


    Public Property Avaliacoes As List(Of Formula.Avaliacao)


    ''' <summary>
    ''' One row per Disciplina, with groups prefixed AnoLetivo1 to AnoLetivo4, each holding the same
    ''' twelve fields; a year with no data simply stays Nothing.
    ''' </summary>
    Public Class Avaliacao


        Public Property Disciplina As String


        Public Property AnoLetivo1_AnoLetivo As String


        Public Property AnoLetivo1_Ano As String


        Public Property AnoLetivo1_Turma As String


        Public Property AnoLetivo1_Numero As String


        ''' <summary>
        ''' Grades and absences are stored as strings too, so formatting and any numeric meaning are
        ''' left to whoever fills or prints the row.
        ''' </summary>
        Public Property AnoLetivo1_1p As String


        Public Property AnoLetivo1_2p As String


        Public Property AnoLetivo1_3p As String


        Public Property AnoLetivo1_cp As String


        Public Property AnoLetivo1_cf As String


        Public Property AnoLetivo1_faltas_ft As String


        Public Property AnoLetivo1_faltas_fi As String


        Public Property AnoLetivo1_situacaoFinal As String


        Public Property AnoLetivo2_AnoLetivo As String


        Public Property AnoLetivo2_Ano As String


        Public Property AnoLetivo2_Turma As String


        Public Property AnoLetivo2_Numero As String


        Public Property AnoLetivo2_1p As String


        Public Property AnoLetivo2_2p As String


        Public Property AnoLetivo2_3p As String


        Public Property AnoLetivo2_cp As String


        Public Property AnoLetivo2_cf As String


        Public Property AnoLetivo2_faltas_ft As String


        Public Property AnoLetivo2_faltas_fi As String


        Public Property AnoLetivo2_situacaoFinal As String


        Public Property AnoLetivo3_AnoLetivo As String


        Public Property AnoLetivo3_Ano As String


        Public Property AnoLetivo3_Turma As String


        Public Property AnoLetivo3_Numero As String


        Public Property AnoLetivo3_1p As String


        Public Property AnoLetivo3_2p As String


        Public Property AnoLetivo3_3p As String


        Public Property AnoLetivo3_cp As String


        Public Property AnoLetivo3_cf As String


        Public Property AnoLetivo3_faltas_ft As String


        Public Property AnoLetivo3_faltas_fi As String


        Public Property AnoLetivo3_situacaoFinal As String


        ''' <summary>
        ''' To add a field, add it to all four year groups with the same suffix so the blocks stay
        ''' parallel.
        ''' </summary>
        Public Property AnoLetivo4_AnoLetivo As String


        Public Property AnoLetivo4_Ano As String


        Public Property AnoLetivo4_Turma As String


        Public Property AnoLetivo4_Numero As String


        Public Property AnoLetivo4_1p As String


        Public Property AnoLetivo4_2p As String


        Public Property AnoLetivo4_3p As String


        Public Property AnoLetivo4_cp As String


        Public Property AnoLetivo4_cf As String


        Public Property AnoLetivo4_faltas_ft As String


        Public Property AnoLetivo4_faltas_fi As String


        Public Property AnoLetivo4_situacaoFinal As String
    End Class
End Class
End Namespace

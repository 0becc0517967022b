' Holds the values bound to the EB216 report: header strings, a list of DadosTurma rows with 31
' day cells each, and the schedule rows passed on to SubEB216_Horario. The counts are computed
' upward. Each DadosTurma.Total counts its non-blank cells on every read, and Formula.Total adds
' up those row counts. Neither value is stored, so both always follow the current contents.
' TotalHoras exists on both levels as a plain string that is carried here, not computed.
Imports Relatorios.Alunos.EB216

Namespace Relatorios.Alunos.EB216
Public Class Formula

    ''' <summary>
    ''' Defaults to "EB216" but has a setter, so a caller can overwrite it.
    ''' </summary>
    Public Property IDRelatorio As String = "EB216"
    Public Property Mes As String
    Public Property NomeProfessor As String
    Public Property NomeAbrvProfessor As String
    Public Property OrgaoGestao As String
    Public Property NomeOrgaoGestao As String
    Public Property Disciplina As String
    ''' <summary>
    ''' Starts as an empty list, so Total can be read before any rows are added.
    ''' </summary>
    Public Property Dados As New List(Of DadosTurma)
    ''' <summary>
    ''' Passed unchanged to SubEB216_Horario.SetToReport by RelatorioEB216.SetToReport.
    ''' </summary>
    Public Property Horario As New List(Of SubEB216_Horario.DadosHorario)
    Public Property Tabelas As New List(Of String)

    Public ReadOnly Property Total() As Integer
        Get

            ' Sum over an empty sequence would also give 0, so this check only short-circuits the
            ' work.
            If Not Dados.Any Then
                Return 0
            End If

            ' Recomputed on each read, for example rows with totals 20 and 18 give 38.
            Return Dados.Sum(Function(x) x.Total)

        End Get
    End Property
    Public Property TotalHoras As String

    ''' <summary>
    ''' One row per class. Only whether a day cell is blank matters to Total, not what the cell
    ''' contains.
    ''' </summary>
    Public Class DadosTurma

        Public Property Turma As String
        Public Property Dia1 As String
        Public Property Dia2 As String
        Public Property Dia3 As String
        Public Property Dia4 As String
        Public Property Dia5 As String
        Public Property Dia6 As String
        Public Property Dia7 As String
        Public Property Dia8 As String
        Public Property Dia9 As String
        Public Property Dia10 As String
        Public Property Dia11 As String
        Public Property Dia12 As String
        Public Property Dia13 As String
        Public Property Dia14 As String
        Public Property Dia15 As String
        Public Property Dia16 As String
        Public Property Dia17 As String
        Public Property Dia18 As String
        Public Property Dia19 As String
        Public Property Dia20 As String
        Public Property Dia21 As String
        Public Property Dia22 As String
        Public Property Dia23 As String
        Public Property Dia24 As String
        Public Property Dia25 As String
        Public Property Dia26 As String
        Public Property Dia27 As String
        Public Property Dia28 As String
        Public Property Dia29 As String
        Public Property Dia30 As String
        Public Property Dia31 As String

        ''' <summary>
        ''' Any non-blank mark counts. For example, Dia1="P", Dia2=" ", Dia3="X" with the rest
        ''' Nothing gives 2, because whitespace-only and Nothing cells are skipped.
        ''' </summary>
        Public ReadOnly Property Total() As Integer
            Get
                'CALCULA TOTAL DE DIAS PRESENTES
                Dim Tot As Int32 = 0
                If Not String.IsNullOrWhiteSpace(Me.Dia1) Then Tot += 1
                If Not String.IsNullOrWhiteSpace(Me.Dia2) Then Tot += 1
                If Not String.IsNullOrWhiteSpace(Me.Dia3) Then Tot += 1
                If Not String.IsNullOrWhiteSpace(Me.Dia4) Then Tot += 1
                If Not String.IsNullOrWhiteSpace(Me.Dia5) Then Tot += 1
                If Not String.IsNullOrWhiteSpace(Me.Dia6) Then Tot += 1
                If Not String.IsNullOrWhiteSpace(Me.Dia7) Then Tot += 1
                If Not String.IsNullOrWhiteSpace(Me.Dia8) Then Tot += 1
                If Not String.IsNullOrWhiteSpace(Me.Dia9) Then Tot += 1
                If Not String.IsNullOrWhiteSpace(Me.Dia10) Then Tot += 1
                If Not String.IsNullOrWhiteSpace(Me.Dia11) Then Tot += 1
                If Not String.IsNullOrWhiteSpace(Me.Dia12) Then Tot += 1
                If Not String.IsNullOrWhiteSpace(Me.Dia13) Then Tot += 1
                If Not String.IsNullOrWhiteSpace(Me.Dia14) Then Tot += 1
                If Not String.IsNullOrWhiteSpace(Me.Dia15) Then Tot += 1
                If Not String.IsNullOrWhiteSpace(Me.Dia16) Then Tot += 1
                If Not String.IsNullOrWhiteSpace(Me.Dia17) Then Tot += 1
                If Not String.IsNullOrWhiteSpace(Me.Dia18) Then Tot += 1
                If Not String.IsNullOrWhiteSpace(Me.Dia19) Then Tot += 1
                If Not String.IsNullOrWhiteSpace(Me.Dia20) Then Tot += 1
                If Not String.IsNullOrWhiteSpace(Me.Dia21) Then Tot += 1
                If Not String.IsNullOrWhiteSpace(Me.Dia22) Then Tot += 1
                If Not String.IsNullOrWhiteSpace(Me.Dia23) Then Tot += 1
                If Not String.IsNullOrWhiteSpace(Me.Dia24) Then Tot += 1
                If Not String.IsNullOrWhiteSpace(Me.Dia25) Then Tot += 1
                If Not String.IsNullOrWhiteSpace(Me.Dia26) Then Tot += 1
                If Not String.IsNullOrWhiteSpace(Me.Dia27) Then Tot += 1
                If Not String.IsNullOrWhiteSpace(Me.Dia28) Then Tot += 1
                If Not String.IsNullOrWhiteSpace(Me.Dia29) Then Tot += 1
                If Not String.IsNullOrWhiteSpace(Me.Dia30) Then Tot += 1
                If Not String.IsNullOrWhiteSpace(Me.Dia31) Then Tot += 1
                Return Tot
            End Get
        End Property

        ''' <summary>
        ''' Not derived from the day cells, so the caller must fill it.
        ''' </summary>
        Public Property TotalHoras As String

    End Class

End Class
End Namespace

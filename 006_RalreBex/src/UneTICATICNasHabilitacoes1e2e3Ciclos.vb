Public Class UneTICATICNasHabilitacoes1e2e3Ciclos

    Public ReadOnly Property TaskID As String
        Get
            Return "23FF3F9F-5537-403A-8866-95D6D39F7D6D"
        End Get
    End Property

    Public Sub Run()
        'Juntar TIC com TIC (já que todas as outras disciplinas já deviam estar associadas às correctas (culmine) no sistema)
        Dim UniaoDisciplinasAssociadasNasHabilitacoes2e3Ciclos As New UniaoDisciplinasNasHabilitacoes
        ' Same arguments as the Físico-Química merge apart from the two code and name pairs;
        ' TaskID passes this job's own id.
        UniaoDisciplinasAssociadasNasHabilitacoes2e3Ciclos.Run(220, "Tecnologias da Informação e da Comunicação", 71, "Tecnologias de Informação e Comunicação", TaskID, False, False, True, 2012, 0)
    End Sub
End Class

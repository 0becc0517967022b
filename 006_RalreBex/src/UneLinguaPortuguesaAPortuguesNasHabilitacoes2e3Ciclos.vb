Public Class UneLinguaPortuguesaAPortuguesNasHabilitacoes2e3Ciclos

    Public ReadOnly Property TaskID As String
        Get
            Return "3CA3A39B-6A94-48F2-9715-CFE3C6D432F4"
        End Get
    End Property

    Public Sub Run()
        'Juntar Português com Língua Portuguesa (já que todas as outras disciplinas já deviam estar associadas às correctas (culmine) no sistema)
        Dim UniaoDisciplinasAssociadasNasHabilitacoes2e3Ciclos As New UniaoDisciplinasNasHabilitacoes
        ' Unlike the other two merges, the first two flags are True here; the trailing 2012, 0 are
        ' shared by all three.
        UniaoDisciplinasAssociadasNasHabilitacoes2e3Ciclos.Run(4, "Língua Portuguesa", 168, "Português", TaskID, True, True, True, 2012, 0)
    End Sub

End Class

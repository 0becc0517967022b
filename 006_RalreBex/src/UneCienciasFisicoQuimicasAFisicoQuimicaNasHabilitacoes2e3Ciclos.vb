Public Class UneCienciasFisicoQuimicasAFisicoQuimicaNasHabilitacoes2e3Ciclos

    Public ReadOnly Property TaskID As String
        Get
            Return "43F79DE7-6C1B-4B43-BAE5-B27A0F27AC2B"
        End Get
    End Property

    Public Sub Run()
        'Juntar Física/Química com Ciências Físico Químicas (já que todas as outras disciplinas já deviam estar associadas às correctas (culmine) no sistema)
        Dim UniaoDisciplinasAssociadasNasHabilitacoes2e3Ciclos As New UniaoDisciplinasNasHabilitacoes
        ' The flags here are False, False, True; the Português merge passes True, True, True, so
        ' the flags are chosen per subject pair.
        UniaoDisciplinasAssociadasNasHabilitacoes2e3Ciclos.Run(421, "Ciências Físico-Químicas", 32, "Físico-Química", TaskID, False, False, True, 2012, 0)
    End Sub
End Class

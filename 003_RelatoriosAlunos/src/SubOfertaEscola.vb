' Builds its components when constructed; SetFormula later copies a caller's string into
' txtOferta.
Namespace Relatorios.Alunos
Partial Class SubOfertaEscola

    Friend Sub New()
        InitializeComponent()
    End Sub

    Friend Sub SetFormula(ByVal ofertaEscola As String)
        txtOferta.Value = ofertaEscola
    End Sub
End Class
End Namespace

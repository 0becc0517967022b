' Holds independent Boolean reasons for the transport service: under 3 km, under 4 km, night
' course, Lisbon/Porto urban areas, or other. Nothing stops several being true at once, and
' TextoOutro holds free text.
Namespace Relatorios.Alunos.EB151
    Public Class MotivosAmbitoServicoTransporteEscolar

        Public Property ResideMenos3KmEstabelecimentoEnsino As Boolean
        Public Property ResideMenos4KmEstabelecimentoEnsino As Boolean
        Public Property FrequentaCursoNoturno As Boolean
        Public Property ResideAreasServidasTransportesUrbanosSuburbanosRegioesLisboaPorto As Boolean
        Public Property Outro As Boolean
        Public Property TextoOutro As String
    End Class
End Namespace

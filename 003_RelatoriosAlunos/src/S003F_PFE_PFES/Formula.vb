' Holds everything one report needs in plain objects: header text for the document, a list of
' per-student rows and a list of statistics rows. A caller fills the header properties and both
' lists, then hands the object to the report. The student rows and the statistics rows both use
' the same nine numbered slots, so a slot number means the same column in both lists. All values
' are strings, so any number arrives already formatted as text.
Imports MilaLia.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos.S003F_PFE_PFES

    Public Class Formula

#Region "Propriedades"

        ''' <summary>
        ''' Identificação do relatório
        ''' </summary>
        Public Property IDRelatorio As String = "SEC003F_PFE_PFES"

        Public Property Legenda As String

        Public Property DTNome As String

        Public Property Secretario As String

        Public Property OrgaoGestao As String

        ''' <summary>
        ''' Starts as an empty list, so a new instance has zero rows instead of Nothing. Holds one
        ''' entry per student, in the order they will be listed.
        ''' </summary>
        Public Property ListaDados As New List(Of Dados)

        ''' <summary>
        ''' Starts empty like ListaDados. Holds one entry per level, each giving that level's value
        ''' for all nine slots.
        ''' </summary>
        Public Property ListaEstatistica As New List(Of Estatistica)

        Public Property NomeCurso As String

        Public Property Ano As String

        ''' <summary>
        ''' Kept apart from Ano. Both are free text that nothing here checks or parses.
        ''' </summary>
        Public Property AnoLetivo As String

        Public Property Escola As String

        Public Property Turma As String
        Public Property Periodo As String

        ''' <summary>
        ''' Left unset, this is False.
        ''' </summary>
        Public Property ComSombreado As Boolean

#End Region


        ''' <summary>
        ''' Counted from ListaDados on every read, so it follows rows added or removed after it was
        ''' first read. It needs ListaDados to stay a list and not be set to Nothing.
        ''' </summary>
        Public ReadOnly Property NumeroAlunos() As Integer
            Get
                Return ListaDados.Count()
            End Get
        End Property

#Region "Container"

        ''' <summary>
        ''' One student's row. The suffix 1 to 9 on TipoFormacao, Disc and the five-field groups
        ''' below picks the slot, so slot 3 is TipoFormacao3, Disc3 and FJ3 to AV3. Showing more
        ''' than nine slots would need new properties here and in Estatistica.
        ''' </summary>
        Public Class Dados

            Public Property Nome As String

            Public Property NMatricula As String

            Public Property Averbamentos As String

            Public Property NProcesso As String

            Public Property TipoFormacao1 As String

            Public Property TipoFormacao2 As String

            Public Property TipoFormacao3 As String

            Public Property TipoFormacao4 As String

            Public Property TipoFormacao5 As String

            Public Property TipoFormacao6 As String

            Public Property TipoFormacao7 As String

            Public Property TipoFormacao8 As String

            Public Property TipoFormacao9 As String

            Public Property Disc1 As String

            Public Property Disc2 As String

            Public Property Disc3 As String

            Public Property Disc4 As String

            Public Property Disc5 As String

            Public Property Disc6 As String

            Public Property Disc7 As String

            Public Property Disc8 As String

            Public Property Disc9 As String

            ''' <summary>
            ''' First of nine groups of five fields. Each group's number matches DiscN above, for
            ''' example CF2 belongs with Disc2.
            ''' </summary>
            Public Property FJ1 As String

            Public Property FI1 As String

            Public Property CF1 As String

            Public Property CIF1 As String

            Public Property AV1 As String

            Public Property FJ2 As String

            Public Property FI2 As String

            Public Property CF2 As String

            Public Property CIF2 As String

            Public Property AV2 As String

            Public Property FJ3 As String

            Public Property FI3 As String

            Public Property CF3 As String

            Public Property CIF3 As String

            Public Property AV3 As String

            Public Property FJ4 As String

            Public Property FI4 As String

            Public Property CF4 As String

            Public Property CIF4 As String

            Public Property AV4 As String

            Public Property FJ5 As String

            Public Property FI5 As String

            Public Property CF5 As String

            Public Property CIF5 As String

            Public Property AV5 As String

            Public Property FJ6 As String

            Public Property FI6 As String

            Public Property CF6 As String

            Public Property CIF6 As String

            Public Property AV6 As String

            Public Property FJ7 As String

            Public Property FI7 As String

            Public Property CF7 As String

            Public Property CIF7 As String

            Public Property AV7 As String

            Public Property FJ8 As String

            Public Property FI8 As String

            Public Property CF8 As String

            Public Property CIF8 As String

            Public Property AV8 As String

            Public Property FJ9 As String

            Public Property FI9 As String

            Public Property CF9 As String

            Public Property CIF9 As String

            Public Property AV9 As String

        End Class

        ''' <summary>
        ''' One statistics row. Nivel labels the row, and Nivel_DiscN gives its value for slot N in
        ''' the student rows.
        ''' </summary>
        Public Class Estatistica

            Public Property Nivel As String

            Public Property Nivel_Disc1 As String

            Public Property Nivel_Disc2 As String

            Public Property Nivel_Disc3 As String

            Public Property Nivel_Disc4 As String

            Public Property Nivel_Disc5 As String

            Public Property Nivel_Disc6 As String

            Public Property Nivel_Disc7 As String

            Public Property Nivel_Disc8 As String

            Public Property Nivel_Disc9 As String


        End Class


#End Region

    End Class

End Namespace

' Holds the data for one report: a list of per-student rows and a list of statistics rows, both
' built on Disciplina, which gives them the same nine numbered column slots. Callers fill
' ListaDados and ListaEstatistica, and the two read-only properties derive values from those lists
' on every read rather than storing them. The numeric suffix 1 to 9 links fields across all three
' nested classes, so Disc3, TipoFormacao3, the FJ3 to AV3 group and NivelDisc3 all describe the
' same slot.
Namespace Relatorios.Alunos.S003EX_PF_PFE_PFS_PFES
    Public Class Formula
        Inherits Construtor

        ''' <summary>
        ''' Base for both row types, so Dados and Estatistica expose identical Disc and TipoFormacao
        ''' slots; field n of each pair belongs to slot n, and nothing here enforces that a slot is
        ''' filled.
        ''' </summary>
        Public Class Disciplina
            Public Property Disc1 As String
            Public Property Disc2 As String
            Public Property Disc3 As String
            Public Property Disc4 As String
            Public Property Disc5 As String
            Public Property Disc6 As String
            Public Property Disc7 As String
            Public Property Disc8 As String
            Public Property Disc9 As String

            Public Property TipoFormacao1 As String
            Public Property TipoFormacao2 As String
            Public Property TipoFormacao3 As String
            Public Property TipoFormacao4 As String
            Public Property TipoFormacao5 As String
            Public Property TipoFormacao6 As String
            Public Property TipoFormacao7 As String
            Public Property TipoFormacao8 As String
            Public Property TipoFormacao9 As String
        End Class

        ''' <summary>
        ''' One entry per student row, and NumeroAlunos counts these entries; Num_Processo is the
        ''' only non-string field, so an unset value reads as 0 rather than Nothing.
        ''' </summary>
        Public Class Dados
            Inherits Disciplina
            Public Property Nome As String
            Public Property Num_Matricula As String
            Public Property Averbamentos As String
            Public Property Num_Processo As Integer

            ''' <summary>
            ''' Slot 1 group of seven string values; groups 2 to 9 repeat the same seven names with
            ''' their own suffix, matching the inherited Disc and TipoFormacao of that number.
            ''' </summary>
            Public Property FJ1 As String
            Public Property FI1 As String
            Public Property CF1 As String
            Public Property CIF1 As String
            Public Property EX1 As String
            Public Property NF1 As String
            Public Property AV1 As String

            Public Property FJ2 As String
            Public Property FI2 As String
            Public Property CF2 As String
            Public Property CIF2 As String
            Public Property EX2 As String
            Public Property NF2 As String
            Public Property AV2 As String

            Public Property FJ3 As String
            Public Property FI3 As String
            Public Property CF3 As String
            Public Property CIF3 As String
            Public Property EX3 As String
            Public Property NF3 As String
            Public Property AV3 As String

            Public Property FJ4 As String
            Public Property FI4 As String
            Public Property CF4 As String
            Public Property CIF4 As String
            Public Property EX4 As String
            Public Property NF4 As String
            Public Property AV4 As String

            Public Property FJ5 As String
            Public Property FI5 As String
            Public Property CF5 As String
            Public Property CIF5 As String
            Public Property EX5 As String
            Public Property NF5 As String
            Public Property AV5 As String

            Public Property FJ6 As String
            Public Property FI6 As String
            Public Property CF6 As String
            Public Property CIF6 As String
            Public Property EX6 As String
            Public Property NF6 As String
            Public Property AV6 As String

            Public Property FJ7 As String
            Public Property FI7 As String
            Public Property CF7 As String
            Public Property CIF7 As String
            Public Property EX7 As String
            Public Property NF7 As String
            Public Property AV7 As String

            Public Property FJ8 As String
            Public Property FI8 As String
            Public Property CF8 As String
            Public Property CIF8 As String
            Public Property EX8 As String
            Public Property NF8 As String
            Public Property AV8 As String

            Public Property FJ9 As String
            Public Property FI9 As String
            Public Property CF9 As String
            Public Property CIF9 As String
            Public Property EX9 As String
            Public Property NF9 As String
            Public Property AV9 As String
        End Class

        ''' <summary>
        ''' Uses the same nine inherited slots as Dados, so NivelDisc n sits beside Disc n and lines
        ''' up with the student columns of that slot.
        ''' </summary>
        Public Class Estatistica
            Inherits Disciplina
            ''' <summary>
            ''' Single value for the whole row, separate from the per-slot NivelDisc fields.
            ''' </summary>
            Public Property Niveis As String

            Public Property NivelDisc1 As String
            Public Property NivelDisc2 As String
            Public Property NivelDisc3 As String
            Public Property NivelDisc4 As String
            Public Property NivelDisc5 As String
            Public Property NivelDisc6 As String
            Public Property NivelDisc7 As String
            Public Property NivelDisc8 As String
            Public Property NivelDisc9 As String
        End Class

        ''' <summary>
        ''' Both lists start empty rather than Nothing, so the two read-only properties below work
        ''' on a new instance; because the setters are public, assigning Nothing here would make
        ''' those reads throw.
        ''' </summary>
        Public Property ListaDados As New List(Of Dados)
        Public Property ListaEstatistica As New List(Of Estatistica)

        ''' <summary>
        ''' Recounted on every read, e.g. three Dados added gives 3 and an empty list gives 0.
        ''' </summary>
        Public ReadOnly Property NumeroAlunos As Integer
            Get
                Return ListaDados.Count
            End Get
        End Property

        ''' <summary>
        ''' Any() returns True as soon as one row exists, whatever its fields hold, and False for an
        ''' empty list.
        ''' </summary>
        Public ReadOnly Property MostraEstatistica As Boolean
            Get
                Return ListaEstatistica.Any()
            End Get
        End Property

    End Class
End Namespace

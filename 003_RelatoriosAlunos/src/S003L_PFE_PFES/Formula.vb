' Holds every value a student report needs, all as plain settable properties: a fixed report
' identifier, header texts, filter parameters and two lists of rows. Rows of the nested Dados
' class go into ListaDados, one per student entry. Rows of Estatistica go into ListaEstatistica.
' NumeroAlunos is derived from ListaDados, and no code here fills or checks anything, so the
' caller must set the parameters and fill the lists before the object is used.
Namespace Relatorios.Alunos.S003L_PFE_PFES

Public Class Formula
    ''' <summary>
    ''' The identifier defaults to a fixed string but stays writable, so a caller can overwrite it.
    ''' </summary>
    Public Property IDRelatorio As String = "SEC003b_PFE_PFES"
    Public Property Legenda As String
    Public Property DTNome As String
    Public Property Secretario As String
    Public Property OrgaoGestao As String

    ''' <summary>
    ''' Both lists are created with the object, so rows can be added at once, and they are not
    ''' Nothing unless a caller assigns Nothing.
    ''' </summary>
    Public Property ListaDados As New List(Of Dados)
    Public Property ListaEstatistica As New List(Of Estatistica)

#Region "Parametros"

    Public Property NomeCurso As String
    Public Property Ano As String
    Public Property AnoLetivo As String
    Public Property Escola As String
    Public Property Turma As String
    Public Property Periodo As String
    ''' <summary>
    ''' This is the only parameter that is not a string, and it defaults to False.
    ''' </summary>
    Public Property ComSombreado As Boolean
#End Region

    ''' <summary>
    ''' The count is read on each access, not stored, so it follows adds and removals. For example,
    ''' three added rows give 3 and an empty list gives 0. If ListaDados was set to Nothing, the
    ''' read throws NullReferenceException.
    ''' </summary>
    ReadOnly Property NumeroAlunos As Integer
        Get
            Return ListaDados.Count
        End Get
    End Property

    ''' <summary>
    ''' Each row uses eight numbered slots, and properties with the same trailing number belong
    ''' together. For example, slot 3 is TipoFormacao3, Disc3, FJ3, FI3, CF3 and AL3. Every value is
    ''' a string, so no numeric type or range is enforced.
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

        Public Property Disc1 As String
        Public Property Disc2 As String
        Public Property Disc3 As String
        Public Property Disc4 As String
        Public Property Disc5 As String
        Public Property Disc6 As String
        Public Property Disc7 As String
        Public Property Disc8 As String

        Public Property FJ1 As String
        Public Property FI1 As String
        Public Property CF1 As String
        Public Property AL1 As String

        Public Property FJ2 As String
        Public Property FI2 As String
        Public Property CF2 As String
        Public Property AL2 As String

        Public Property FJ3 As String
        Public Property FI3 As String
        Public Property CF3 As String
        Public Property AL3 As String

        Public Property FJ4 As String
        Public Property FI4 As String
        Public Property CF4 As String
        Public Property AL4 As String

        Public Property FJ5 As String
        Public Property FI5 As String
        Public Property CF5 As String
        Public Property AL5 As String

        Public Property FJ6 As String
        Public Property FI6 As String
        Public Property CF6 As String
        Public Property AL6 As String

        Public Property FJ7 As String
        Public Property FI7 As String
        Public Property CF7 As String
        Public Property AL7 As String

        Public Property FJ8 As String
        Public Property FI8 As String
        Public Property CF8 As String
        Public Property AL8 As String

    End Class

    ''' <summary>
    ''' Each row pairs one Nivel with eight DiscN and eight Nivel_DiscN values, numbered 1 to 8 like
    ''' the slots in Dados.
    ''' </summary>
    Public Class Estatistica
        Public Property Nivel As String

        Public Property Disc1 As String
        Public Property Disc2 As String
        Public Property Disc3 As String
        Public Property Disc4 As String
        Public Property Disc5 As String
        Public Property Disc6 As String
        Public Property Disc7 As String
        Public Property Disc8 As String

        Public Property Nivel_Disc1 As String
        Public Property Nivel_Disc2 As String
        Public Property Nivel_Disc3 As String
        Public Property Nivel_Disc4 As String
        Public Property Nivel_Disc5 As String
        Public Property Nivel_Disc6 As String
        Public Property Nivel_Disc7 As String
        Public Property Nivel_Disc8 As String
    End Class


End Class

End Namespace

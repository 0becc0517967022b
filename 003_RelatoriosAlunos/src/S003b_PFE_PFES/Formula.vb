' Holds the data for one report as plain properties: header text such as school, class, year and
' period, a list of Dados rows and a list of Estatistica rows. Apart from counting the rows in
' ListaDados, the class has no logic, so callers fill the properties and lists and a consumer
' reads them back.
Namespace Relatorios.Alunos.S003b_PFE_PFES
    Public Class Formula

        ''' <summary>
        ''' One row of ListaDados. It has identifying text plus ten numbered slots. Slot n pairs
        ''' TipoFormacaon and Discn with the FJn, FIn and CFn values. All values are strings, so no
        ''' format or range is enforced here.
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
            Public Property TipoFormacao10 As String
            ''' <summary>
            ''' Slots are fixed at ten. A row that needs fewer leaves the unused slots at Nothing,
            ''' and a row that needs more has no place for the extra entries.
            ''' </summary>
            Public Property Disc1 As String
            Public Property Disc2 As String
            Public Property Disc3 As String
            Public Property Disc4 As String
            Public Property Disc5 As String
            Public Property Disc6 As String
            Public Property Disc7 As String
            Public Property Disc8 As String
            Public Property Disc9 As String
            Public Property Disc10 As String
            ''' <summary>
            ''' The FJ, FI and CF properties repeat in groups of three for slots 1 to 10. The digit
            ''' ties each group to the Disc property with the same number.
            ''' </summary>
            Public Property FJ1 As String
            Public Property FI1 As String
            Public Property CF1 As String
            Public Property FJ2 As String
            Public Property FI2 As String
            Public Property CF2 As String
            Public Property FJ3 As String
            Public Property FI3 As String
            Public Property CF3 As String
            Public Property FJ4 As String
            Public Property FI4 As String
            Public Property CF4 As String
            Public Property FJ5 As String
            Public Property FI5 As String
            Public Property CF5 As String
            Public Property FJ6 As String
            Public Property FI6 As String
            Public Property CF6 As String
            Public Property FJ7 As String
            Public Property FI7 As String
            Public Property CF7 As String
            Public Property FJ8 As String
            Public Property FI8 As String
            Public Property CF8 As String
            Public Property FJ9 As String
            Public Property FI9 As String
            Public Property CF9 As String
            Public Property FJ10 As String
            Public Property FI10 As String
            Public Property CF10 As String
        End Class

        ''' <summary>
        ''' One row of ListaEstatistica. It has a Nivel value plus ten Disc and Nivel_Disc pairs,
        ''' numbered the same way as the slots in Dados.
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
            Public Property Disc9 As String
            Public Property Disc10 As String

            ''' <summary>
            ''' Nivel_Discn belongs with Discn above, matched by its digit.
            ''' </summary>
            Public Property Nivel_Disc1 As String
            Public Property Nivel_Disc2 As String
            Public Property Nivel_Disc3 As String
            Public Property Nivel_Disc4 As String
            Public Property Nivel_Disc5 As String
            Public Property Nivel_Disc6 As String
            Public Property Nivel_Disc7 As String
            Public Property Nivel_Disc8 As String
            Public Property Nivel_Disc9 As String
            Public Property Nivel_Disc10 As String
        End Class

        ''' <summary>
        ''' This default is set when the object is created, but the public setter can overwrite it.
        ''' </summary>
        Public Property IDRelatorio As String = "SEC003b_PFE_PFES"
        Public Property Legenda As String
        Public Property DTNome As String
        Public Property Secretario As String
        Public Property OrgaoGestao As String
        ''' <summary>
        ''' It starts as an empty list, so NumeroAlunos is 0 until rows are added. If the list is
        ''' replaced through the setter, the new list is the one that gets counted.
        ''' </summary>
        Public Property ListaDados As New List(Of Dados)
        Public Property ListaEstatistica As New List(Of Estatistica)
        Public Property NomeCurso As String
        Public Property Ano As String
        Public Property AnoLetivo As String
        Public Property Escola As String
        Public Property Turma As String
        Public Property Periodo As String
        ''' <summary>
        ''' Nothing in this class reads this flag; it is only carried along with the data.
        ''' </summary>
        Public Property ComSombreado As Boolean

        ''' <summary>
        ''' This value is worked out each time it is read, from ListaDados.Count. For example, after
        ''' three Add calls it returns 3.
        ''' </summary>
        Public ReadOnly Property NumeroAlunos As Integer
            Get
                Return ListaDados.Count
            End Get
        End Property

    End Class
End Namespace

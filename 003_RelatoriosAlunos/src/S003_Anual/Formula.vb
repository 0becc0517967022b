' Holds the data for one annual report: header values for the whole report, plus one Dados row per
' student in ListaDados. The class only stores values; nothing here computes, validates or formats
' them, so whoever builds the report must fill every property. NumeroAlunos is the only derived
' value, read straight from the list.
Namespace Relatorios.Alunos.S003_Anual
Public Class Formula

    Public Property Alienas As String
    Public Property DTNome As String
    Public Property Secretario As String
    Public Property OrgaoGestao As String
    ''' <summary>
    ''' Starts as an empty list, so a new instance can be counted at once; NumeroAlunos reads this
    ''' list directly, so it must not be set to Nothing.
    ''' </summary>
    Public Property ListaDados As New List(Of Dados)
    Public Property NomeCurso As String
    Public Property Ano As String
    Public Property AnoLetivo As String
    Public Property Escola As String
    Public Property Turma As String
    ''' <summary>
    ''' Worked out again on every read, with no stored value, so it always matches the list: after
    ''' three Dados are added it returns 3, and with no rows it returns 0.
    ''' </summary>
    Public ReadOnly Property NumeroAlunos As Integer
        Get
            Return ListaDados.Count
        End Get
    End Property

    ''' <summary>
    ''' One row of the report, with nine numbered slots; each DiscN property has a group of six
    ''' DiscN_ properties that share the same N.
    ''' </summary>
    Public Class Dados
        Public Property Nome As String
        Public Property NMatricula As String
        Public Property Averbamentos As String
        Public Property NProcesso As String

        ''' <summary>
        ''' Each DiscN names its slot; the DiscN_ properties with the same N hold the values for
        ''' that slot.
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

        ''' <summary>
        ''' Every group repeats Nota1 to Nota4, then CIF and CF; CIF and CF are not derived from the
        ''' Nota values here, so callers must set all six.
        ''' </summary>
        Public Property Disc1_Nota1 As String
        Public Property Disc1_Nota2 As String
        Public Property Disc1_Nota3 As String
        Public Property Disc1_Nota4 As String
        Public Property Disc1_CIF As String
        Public Property Disc1_CF As String

        Public Property Disc2_Nota1 As String
        Public Property Disc2_Nota2 As String
        Public Property Disc2_Nota3 As String
        Public Property Disc2_Nota4 As String
        Public Property Disc2_CIF As String
        Public Property Disc2_CF As String

        Public Property Disc3_Nota1 As String
        Public Property Disc3_Nota2 As String
        Public Property Disc3_Nota3 As String
        Public Property Disc3_Nota4 As String
        Public Property Disc3_CIF As String
        Public Property Disc3_CF As String

        Public Property Disc4_Nota1 As String
        Public Property Disc4_Nota2 As String
        Public Property Disc4_Nota3 As String
        Public Property Disc4_Nota4 As String
        Public Property Disc4_CIF As String
        Public Property Disc4_CF As String

        Public Property Disc5_Nota1 As String
        Public Property Disc5_Nota2 As String
        Public Property Disc5_Nota3 As String
        Public Property Disc5_Nota4 As String
        Public Property Disc5_CIF As String
        Public Property Disc5_CF As String

        Public Property Disc6_Nota1 As String
        Public Property Disc6_Nota2 As String
        Public Property Disc6_Nota3 As String
        Public Property Disc6_Nota4 As String
        Public Property Disc6_CIF As String
        Public Property Disc6_CF As String

        Public Property Disc7_Nota1 As String
        Public Property Disc7_Nota2 As String
        Public Property Disc7_Nota3 As String
        Public Property Disc7_Nota4 As String
        Public Property Disc7_CIF As String
        Public Property Disc7_CF As String

        Public Property Disc8_Nota1 As String
        Public Property Disc8_Nota2 As String
        Public Property Disc8_Nota3 As String
        Public Property Disc8_Nota4 As String
        Public Property Disc8_CIF As String
        Public Property Disc8_CF As String

        ''' <summary>
        ''' Adding a tenth slot means adding a Disc10 property and all six of its Disc10_
        ''' properties.
        ''' </summary>
        Public Property Disc9_Nota1 As String
        Public Property Disc9_Nota2 As String
        Public Property Disc9_Nota3 As String
        Public Property Disc9_Nota4 As String
        Public Property Disc9_CIF As String
        Public Property Disc9_CF As String
    End Class

End Class
End Namespace

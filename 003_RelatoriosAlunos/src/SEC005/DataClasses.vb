' Two plain data holders with no behaviour: Construtor carries a student's report details, nearly
' all as text, and Formula carries three text values; neither class references the other.
Namespace Relatorios.Alunos.SEC005

    Public Class Construtor

        Public Property CargoDireccao As String
        Public Property CargoServicosAdmin As String
        Public Property Concelho As String
        Public Property Curso As String
        Public Property DataConclusao As String
        Public Property Freguesia As String
        Public Property Naturalidade As String
        ''' <summary>
        ''' Defaults to False, so a new instance counts as not foreign until a caller sets it.
        ''' </summary>
        Public Property Estrangeiro As Boolean = False
        Public Property DatConclusao As String
        Public Property DataDiploma As String
        Public Property MediaAcesso As String
        Public Property MediaConclusao As String
        Public Property NomeAluno As String
        Public Property NomePai As String

        Public Property NomeMae As String
        Public Property NumProcessAluno As String
        Public Property Distrito As String
        ''' <summary>
        ''' Starts as "SEC005", matching the namespace, but callers can overwrite it.
        ''' </summary>
        Public Property IDRelatorio As String = "SEC005"

    End Class
    Public Class Formula

        Public Property CF As String
        Public Property Formacao As String
        Public Property Disciplina As String
    End Class

End Namespace

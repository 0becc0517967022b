Imports InovarDal.DALIDENT

''' <summary>
''' The school grades (NomeAnoEscolar) by id and by name.
''' </summary>
Public Class AnosEscolares

    Private Function Ler() As DataTable
        Return InovarDal.DALIDENT.DB.Select(NomeAnoEscolar.Columns.Pk_NomeAnoEscolar, NomeAnoEscolar.Columns.Designacao).
            From(NomeAnoEscolar.Schema).OrderAsc(NomeAnoEscolar.Columns.Pk_NomeAnoEscolar).ExecuteDataSet().Tables(0)
    End Function

    ''' <summary>
    ''' Grade id to its name, e.g. 7 to "7".
    ''' </summary>
    Public Function DaDicionarioAnosEscolares() As Dictionary(Of Integer, String)
        Return Ler().ToDictionary(NomeAnoEscolar.Columns.Pk_NomeAnoEscolar, NomeAnoEscolar.Columns.Designacao)
    End Function

    ''' <summary>
    ''' Grade name to its id, as imported files write the grade; a repeated name keeps its first id.
    ''' </summary>
    Public Function DaDicionarioAnosEscolaresIds() As Dictionary(Of String, Integer)
        Dim dic As New Dictionary(Of String, Integer)
        For Each r As DataRow In Ler().Rows
            Dim nome As String = r.Try(NomeAnoEscolar.Columns.Designacao)
            If Not dic.ContainsKey(nome) Then dic.Add(nome, r.Try(NomeAnoEscolar.Columns.Pk_NomeAnoEscolar, 0))
        Next
        Return dic
    End Function

End Class

''' <summary>
''' The schools of the school group (Escola).
''' </summary>
Public Class Escolas

    ''' <summary>
    ''' School id to name, ordered by name when asked, else by id.
    ''' </summary>
    Public Function DaDicIdNomeEscolaAgrupamento(ByVal ordenadoPorNome As Boolean) As Dictionary(Of Integer, String)
        Dim q = GalmelioDal.DALIDENT.DB.Select(GalmelioDal.DALIDENT.Escola.Columns.Pk_Escola, GalmelioDal.DALIDENT.Escola.Columns.Nome).
            From(GalmelioDal.DALIDENT.Escola.Schema).
            OrderAsc(If(ordenadoPorNome, GalmelioDal.DALIDENT.Escola.Columns.Nome, GalmelioDal.DALIDENT.Escola.Columns.Pk_Escola))
        Return q.ExecuteDataSet().Tables(0).ToDictionary(GalmelioDal.DALIDENT.Escola.Columns.Pk_Escola, GalmelioDal.DALIDENT.Escola.Columns.Nome)
    End Function

End Class

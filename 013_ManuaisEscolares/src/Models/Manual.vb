Namespace Models
''' <summary>
''' A school textbook (ManualEscolar) as offered in one school year for one school
''' (ManualEscolarAnoLetivo). The 9-argument form holds the textbook alone.
''' </summary>
Public Class Manual

    Public Property IDManual As Integer
    Public Property Titulo As String
    Public Property Editora As String
    Public Property ISBN As String
    Public Property Autores As String
    Public Property Codigo As String
    Public Property PrecoReferencia As Double
    Public Property Disciplina As String
    Public Property Fk_AnoEscolarRef As Integer
    Public Property IDEscola As Integer
    Public Property AnoLetivo As Integer
    Public Property UnidadesIniciais As Integer
    Public Property Disponivel As Boolean
    Public Property ID_ManualEscolarAnoLetivo As Integer
    Public Property Profissional As Boolean
    Public Property Recorrente As Boolean
    Public Property Fk_AnoEscolar As Integer
    Public Property Preco As Double
    Public Property Ativo As Boolean

    ''' <summary>
    ''' Grade name as shown (e.g. "7"); set by the queries that join it and by the import.
    ''' </summary>
    Public Property DescAno As String = ""
    ''' <summary>
    ''' The price as read from an imported file, shown as it was written.
    ''' </summary>
    Public Property PrecoStr As String = ""
    Public Property TemCamposInvalidos As Boolean

    Public Sub New(IDManual As Integer, Titulo As String, Editora As String, ISBN As String, Autores As String, Codigo As String,
                   PrecoReferencia As Double, Disciplina As String, Fk_AnoEscolarRef As Integer)
        Me.IDManual = IDManual
        Me.Titulo = Titulo
        Me.Editora = Editora
        Me.ISBN = ISBN
        Me.Autores = Autores
        Me.Codigo = Codigo
        Me.PrecoReferencia = PrecoReferencia
        Me.Disciplina = Disciplina
        Me.Fk_AnoEscolarRef = Fk_AnoEscolarRef
    End Sub

    Public Sub New(IDManual As Integer, Titulo As String, Editora As String, ISBN As String, Autores As String, Codigo As String,
                   PrecoReferencia As Double, Disciplina As String, Fk_AnoEscolarRef As Integer, IDEscola As Integer,
                   AnoLetivo As Integer, UnidadesIniciais As Integer, Disponivel As Boolean, ID_ManualEscolarAnoLetivo As Integer,
                   Profissional As Boolean, Recorrente As Boolean, Fk_AnoEscolar As Integer, Preco As Double, Ativo As Boolean)
        Me.New(IDManual, Titulo, Editora, ISBN, Autores, Codigo, PrecoReferencia, Disciplina, Fk_AnoEscolarRef)
        Me.IDEscola = IDEscola
        Me.AnoLetivo = AnoLetivo
        Me.UnidadesIniciais = UnidadesIniciais
        Me.Disponivel = Disponivel
        Me.ID_ManualEscolarAnoLetivo = ID_ManualEscolarAnoLetivo
        Me.Profissional = Profissional
        Me.Recorrente = Recorrente
        Me.Fk_AnoEscolar = Fk_AnoEscolar
        Me.Preco = Preco
        Me.Ativo = Ativo
    End Sub

End Class
End Namespace

' Holds the inputs for one EB156 report: text copied into its text boxes, and flags that
' Relatorio's constructor uses to hide sections and place the funding logo.
Namespace Relatorios.Alunos.EB156
Public Class Construtor
    ''' <summary>
    ''' Defaults to the report code, which Relatorio shows in txtIDRelatorio.
    ''' </summary>
    Public Property IDRelatorio As String = "EB156"
    Public Property Ano As String
    Public Property AnoLetivo As String
    Public Property Periodo As String
    Public Property Turma As String
    Public Property ApreciacaoGlobal As String
    Public Property MedidasApoio As String
    Public Property DiretoraTurma As String
    Public Property MostraTransita As Boolean
    Public Property MostraAvaliacaoGlobal As Boolean
    Public Property Transita As String
    Public Property Observacoes As String
    Public Property CursoEcoFinanciado As Boolean
    Public Property ComDominiosParametros As Boolean
End Class
End Namespace

' Lists a class's subjects and teachers: the constructor writes header text from a Construtor
' object, then AddSource binds Formula rows as the data source, first converting a DataTable to a
' typed Formula list.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Partial Public Class P07_Professores_Turma

#Region " Construtor "
    Public Sub New(ByVal dados As Construtor)
        ' Inicializa componentes
        Me.InitializeComponent()

        Utils.SetDadosComuns(Me)

        ' Joins course name and period with a dash, so "Math" and "1-3" give "Math - 1-3".
        txtNomeCursoANoInicioFim.Value = "{0} - {1}".FormatWith(dados.NomeCurso, dados.AnoInicioFim)
        txtAnoLetivo.Value = "Ano letivo " & dados.AnoLetivo
        txtDiretorCurso.Value = dados.DiretorCurso
        txtDiretorTurma.Value = dados.DiretorTurma
        txtNomeMod.Value = dados.NomeMod
        txtNomeTurma.Value = dados.NomeTurma
    End Sub

    Public Class Construtor
        Public Property NomeMod As String
        Public Property NomeCurso As String
        Public Property AnoInicioFim As String
        Public Property AnoLetivo As String
        Public Property NomeTurma As String
        Public Property DiretorCurso As String
        Public Property DiretorTurma As String
    End Class
#End Region

#Region " AddSource "
    Public Sub AddSource(ByVal items As IEnumerable(Of Formula))
        Me.DataSource = items
    End Sub

    Public Sub AddSource(ByVal source As DataTable)
        ' ToTypedList maps the table rows to Formula objects, then the IEnumerable overload binds
        ' them.
        Me.AddSource(source.ToTypedList(Of Formula)())
    End Sub
#End Region

    ''' <summary>
    ''' Turns the value "-1" into an empty string for display; any other value, including Nothing,
    ''' is returned unchanged.
    ''' </summary>
    Public Shared Function VerificaValorTurno(ByVal str As String) As String
        If str = "-1" Then Return ""
        Return str
    End Function

    Public Class Formula
        Public Property Disciplina As String
        Public Property Turno As String
        Public Property Professor As String
        Public Property Inicio As Date
        Public Property Termo As Date
    End Class

End Class

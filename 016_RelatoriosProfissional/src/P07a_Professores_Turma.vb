' Partial report class that fills its header text fields from a Construtor at construction and
' binds its detail rows to Formula items. The constructor must run first, since
' InitializeComponent creates the fields the header values go into. AddSource then supplies the
' rows, either as typed objects or as a DataTable.
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Partial Public Class P07a_Professores_Turma

    'Criação da formula (Nome Tabela)
    Public Class Formula
        Public Property Disciplina As String
        Public Property Turno As String
        Public Property Professor As String
        Public Property Inicio As DateTime
        Public Property Termo As DateTime
        Public Property Email As String
        Public Property Contactos As String
    End Class

    Public Class Construtor
        Public Property NomeMod As String
        Public Property NomeCurso As String
        Public Property AnoInicioFim As String
        Public Property AnoLetivo As String
        Public Property NomeTurma As String
        Public Property DiretorCurso As String
        Public Property DiretorTurma As String
    End Class

    Sub New(ByVal dados As Construtor)
        MyBase.New()

        ' This call is required by the designer.
        InitializeComponent()

        'Dados do Cabeçalho
        Utils.SetDadosComuns(Me)

        ' Course name and start/end years are joined with " - ", so "X" and "2020-2023" give "X -
        ' 2020-2023".
        txtNomeCursoANoInicioFim.Value = "{0} - {1}".FormatWith(dados.NomeCurso, dados.AnoInicioFim)
        txtAnoLetivo.Value = dados.AnoLetivo
        txtDiretorCurso.Value = dados.DiretorCurso
        txtDiretorTurma.Value = dados.DiretorTurma
        txtNomeMod.Value = dados.NomeMod
        txtNomeTurma.Value = dados.NomeTurma

    End Sub

    Public Sub AddSource(items As IEnumerable(Of Formula))
        Me.DataSource = items
    End Sub

    Public Sub AddSource(source As DataTable)
        ' The table is converted to a list of Formula objects and handed to the IEnumerable
        ' overload, so both overloads bind the same way.
        AddSource(source.ToTypedList(Of Formula)())
    End Sub

    ''' <summary>
    ''' "-1" becomes an empty string; any other value, including Nothing, is returned unchanged.
    ''' </summary>
    Public Shared Function VerificaValorTurno(str As String) As String
        If str = "-1" Then
            Return ""
        Else
            Return str
        End If
    End Function
End Class

' Builds a report whose header text comes from a Construtor passed to the constructor, while row
' data arrives separately through SetToReport as a Formula holding a list of Dados.
Namespace Relatorios.Alunos
Partial Public Class EB098
  Sub New(ByVal preencheConstrutor As Construtor)
    InitializeComponent()
    SetDadosComuns(Me)

    ' Header fields are filled only after InitializeComponent, and their values are copied
    ' straight from the Construtor.
    Me.txtDataDeXaY.Value = preencheConstrutor.DataDeXaY
    Me.txtIDRelatorio.Value = preencheConstrutor.IDRelatorio
    Me.txtProfessor.Value = preencheConstrutor.Professor
    End Sub

    Public Class Construtor
    ''' <summary>
    ''' Defaults to "EB098" unless the caller sets another value before passing the Construtor in.
    ''' </summary>
    Public Property IDRelatorio As String = "EB098"
    Public Property DataDeXaY As String
    Public Property Professor As String
    End Class


    Sub SetToReport(ByVal item As Formula)
        ' The whole Formula object becomes the data source, not its ListaDados list.
        Me.DataSource = item
    End Sub

    Public Class Formula
    Public Property ListaDados As New List(Of Dados)

    Public Class Dados
        Public Property Turma As String
        Public Property Dia As String
        Public Property Tempo As String
        Public Property DiaSemana As String
        Public Property Disciplina As String
        Public Property LinhaVermelha As Boolean
        End Class
    End Class

End Class
End Namespace

' Sets up a report that lists Formula rows: the constructor initializes the components and the
' report ID, then SetToReport binds the rows.
Namespace Relatorios.Alunos
Partial Public Class EB116

    Public Class Formula
        Public Property Data As String
        Public Property Professor As String
        Public Property Turma As String
        Public Property Cargo As String
        Public Property Tempo As String
    End Class

    Public Sub New(Optional ByVal IDRelatorio As String = "EB116")

        ' Required for telerik Reporting designer support
        Me.InitializeComponent()
        ' This must run after InitializeComponent, because txtIDRelatorio exists only once the
        ' designer code has created it.
        Me.txtIDRelatorio.Value = IDRelatorio

        ' Add any initialization after the InitializeComponent() call.
        Utils.SetDadosComuns(Me)


    End Sub

    Public Sub SetToReport(ByVal item As List(Of Formula))
        Me.DataSource = item
    End Sub

End Class
End Namespace

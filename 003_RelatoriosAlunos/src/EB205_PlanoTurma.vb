' Builds a Telerik report whose constructor writes bold-labelled school year, class name and class
' director into cover text boxes from a Construtor, while SetToReport binds a Formula object as
' data.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Reporting
Namespace Relatorios.Alunos
Partial Public Class EB205_PlanoTurma : Inherits Telerik.Reporting.Report


    Public Sub New(ByVal dados As Construtor)


        ' Must run first so the text boxes exist before values are assigned.
        Me.InitializeComponent()

        Call Utils.SetDadosComuns(Me)

        ' A Nothing property concatenates as an empty string, leaving only the bold label.
        Me.txtAnoLetivoCapa.Value = "<b>Ano letivo: </b>" & dados.AnoLetivo
        Me.txtNomeDaTurma.Value = "<b>Turma: </b>" & dados.NomeDaTurma
        Me.txtDiretorTurma.Value = "<b>Diretor(a) de turma: </b>" & dados.DiretorTurma

    End Sub

    Public Sub SetToReport(item As Formula)
        DataSource = item
    End Sub

    Public Class Construtor
        Property AnoLetivo As String
        Property NomeDaTurma As String
        Property DiretorTurma As String
        Property NomeDaEscola As String
    End Class

    Public Class Formula
        Property isEnsinoBasico As Boolean
    End Class

End Class
End Namespace

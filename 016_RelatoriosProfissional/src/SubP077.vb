' Feeds a partial report class with rows of Formula plus director and role text, accepting either
' typed rows or a DataTable that is converted and passed to the typed overload.
Imports MilaLia.Core.Extensions.Data

Partial Public Class SubP077

    Public Class Formula

        Public Property Disciplina As String
        Public Property Professor As String

    End Class

    Public Sub AddSource(item As IEnumerable(Of SubP077.Formula), diretor_turma As String, diretor_curso As String, P077a As Boolean, Cargo As String, NomeCargo As String)
        ' Visibility is only ever set to False here, so a True flag leaves the fields as they
        ' already were; values are still assigned below either way.
        If Not P077a Then
            txtCargo.Visible = False
            txtNomeCargo.Visible = False
        End If
        txtCargo.Value = Cargo
        txtNomeCargo.Value = NomeCargo

        txtDiretorCurso.Value = diretor_curso
        txtDiretorTurma.Value = diretor_turma

        Me.DataSource = item
    End Sub

    Public Sub AddSource(source As DataTable, diretor_turma As String, diretor_curso As String, P077a As Boolean, Cargo As String, NomeCargo As String)
        ' Converting first means both overloads share one assignment path.
        Dim items = source.ToTypedList(Of Formula)()
        AddSource(items, diretor_turma, diretor_curso, P077a, Cargo, NomeCargo)
    End Sub

End Class

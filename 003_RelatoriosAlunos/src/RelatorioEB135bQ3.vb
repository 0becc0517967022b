' Binds one Formula object, holding a list of rows from RelatorioEB135b plus twelve Global and
' fourteen Turma text values, as this partial report's data source.
Namespace Relatorios.Alunos
Partial Public Class RelatorioEB135bQ3
    ''' <summary>
    ''' InitializeComponent lives in the other part of this partial class and runs before anything
    ''' else is set.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub SetToReport(ByVal formula As Formula)

        ' The whole Formula object becomes the DataSource, so report bindings reach lista and the
        ' Global and Turma fields through it; calling again replaces the earlier source.
        Me.DataSource = formula

    End Sub

    Public Class Formula

        ''' <summary>
        ''' Reuses the row type nested in RelatorioEB135b.Formula, so changes there affect this
        ''' report; it is Nothing until a caller assigns it.
        ''' </summary>
        Public Property lista As List(Of RelatorioEB135b.Formula.DistribAvaliacoespDisciplinaTurma)

        'Global------------------------
        Public Property Global1 As String

        Public Property Global2 As String

        Public Property Global3 As String

        Public Property Global4 As String

        Public Property Global5 As String

        Public Property Global6 As String

        Public Property Global7 As String

        Public Property Global8 As String

        Public Property Global9 As String

        Public Property Global10 As String

        Public Property Global11 As String

        Public Property Global12 As String

        'Turmas-------------------------
        Public Property Turma1 As String

        Public Property Turma2 As String

        Public Property Turma3 As String

        Public Property Turma4 As String

        Public Property Turma5 As String

        Public Property Turma6 As String

        Public Property Turma7 As String

        Public Property Turma8 As String

        Public Property Turma9 As String

        Public Property Turma10 As String

        Public Property Turma11 As String

        Public Property Turma12 As String

        Public Property Turma13 As String

        Public Property Turma14 As String

    End Class

End Class
End Namespace

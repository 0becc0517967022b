' Builds a Telerik report of class-to-director pairs for one school year. The constructor sets
' common fields and the module name and starts an empty Formula holding the year. Callers append
' rows through the AddSource overloads, then call SetToReport to bind the accumulated Formula as
' the data source.
Imports MilaLia.Core.Extensions.Data

Public Partial Class P106
    Inherits Telerik.Reporting.Report
#Region "Construtor"

    Public Sub New(ByVal dados As Construtor)
        InitializeComponent()
        Call Utils.SetDadosComuns(Me)
        Me.txtNomeMod.Value = dados.NomeMod
        ' Only AnoLetivo is carried into the Formula; NomeMod goes to the text box alone.
        Me.Fonte = New Formula With {.AnoLetivo = dados.AnoLetivo}
    End Sub

#End Region

#Region "個別プロパティ"

    Private Fonte As Formula

    Public Overloads Sub AddSource(ByVal item As Formula.RelacaoDiretorCurso)
        Me.Fonte.RelacoesDiretoresCurso.Add(item)
    End Sub

    Public Overloads Sub AddSource(ByVal items As IEnumerable(Of Formula.RelacaoDiretorCurso))
        Me.Fonte.RelacoesDiretoresCurso.AddRange(items)
    End Sub

    Public Overloads Sub AddSource(ByVal source As System.Data.DataTable)
        ' The DataTable is converted to typed rows and passed to the IEnumerable overload, so it
        ' appends rather than replaces.
        Me.AddSource(source.ToTypedList(Of Formula.RelacaoDiretorCurso))
    End Sub

#End Region

#Region "ToReport"

    Public Sub SetToReport()
        Me.DataSource = Me.Fonte
    End Sub

#End Region

#Region "REPORT FORMULA"

    ''' <summary>
    ''' Fórmula do relatório
    ''' </summary>
    Public Class Formula
        Inherits Construtor

#Region "Construtor"

        Public Sub New()
            MyBase.New
            ' The list is created here so AddSource can append without a null check.
            Me.RelacoesDiretoresCurso = New List(Of RelacaoDiretorCurso)
        End Sub

#End Region

        Property RelacoesDiretoresCurso As List(Of RelacaoDiretorCurso)

        Public Class RelacaoDiretorCurso
            Property Turma As String
            Property DiretorTurma As String
        End Class

    End Class

#End Region

#Region "REPORT CONSTRUTOR"
    Public Class Construtor
        Property NomeMod As String
        Property AnoLetivo As String
    End Class
#End Region

End Class

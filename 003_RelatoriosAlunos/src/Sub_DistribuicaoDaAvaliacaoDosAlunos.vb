' Defines the data that a student-assessment distribution subreport shows, and binds one Dados
' instance to it.
Namespace Relatorios.Alunos
Partial Public Class Sub_DistribuicaoDaAvaliacaoDosAlunos
    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub SetToSubReport(item As Dados)
        ' MyClass uses this class's own DataSource even if a subclass overrides it, and the whole
        ' Dados object becomes the source.
        MyClass.DataSource = item
    End Sub

#Region "Classes Internas"
    Public Class Dados
        Public Property Distribuicoes As List(Of DistribuicaoAvaliacaoAlunos)
        Public Property Globais As DadosGlobais
    End Class

    Public Class DadosGlobais
        ''' <summary>
        ''' Text fields default to "--", so any value left unset prints that placeholder.
        ''' </summary>
        Public Property Global_TotalTurma As String = "--"
        Public Property Global_TotalAno As String = "--"
        Public Property Global_MediaTurma As String = "--"
        Public Property Global_MediaAno As String = "--"
        Public Property Global_Desvio As String = "--"
    End Class

    Public Class DistribuicaoAvaliacaoAlunos
        Public Property Habilitacao As String = "--"
        ''' <summary>
        ''' Unlike the text fields, the counts default to zero.
        ''' </summary>
        Public Property TotalTurma As Integer
        Public Property TotalAno As Integer
        Public Property MediaTurma As String = "--"
        Public Property MediaAno As String = "--"
        Public Property Desvio As String = "--"
    End Class
#End Region

End Class
End Namespace

' Holds the values a report is filled from: student, school and closing-role fields, two display
' flags, and a list of Dados rows, each holding one module's designation, classification and date.
Imports System.ComponentModel

Namespace Relatorios.Alunos.EB159
Public Class Formula
    ''' <summary>
    ''' Both flags start as True, so callers must set them to False to turn them off.
    ''' </summary>
    Sub New()
        MostraRubrica = True
        Transita = True
    End Sub

    Public Property NomeAluno As String
    Public Property CargoDireccao As String
    Public Property CargoDireccaFinalPAT As String
    Public Property CargoDireccaFinalCurso As String
    Public Property CargoDireccaFinalFCT As String
    Public Property DataFCT As String
    Public Property DataPAT As String
    Public Property IdentifFCT As String
    Public Property IdentifPAT As String
    Public Property MostraRubrica As Boolean
    Public Property Escola As String
    Public Property RelatorioExcel As Boolean
    Public Property Transita As Boolean

    Public Property Disciplina As String
    Public Property NumProcesso As String
    Public Property ClassificacaoFinal As String
    Public Property NumTermo As String
    Public Property Legenda As String



    ''' <summary>
    ''' Starts as an empty list, so ContadorModulo gives 0 and rows can be added before anything is
    ''' assigned.
    ''' </summary>
    Public Property ListaDados As New List(Of Dados)


    Public ReadOnly Property ContadorModulo As Integer
        Get
            ' Counts distinct designations, not rows: rows for modules A, A and B give 2.
            Return (From Dados In ListaDados Select Dados.DesignacaoModulo).Distinct().Count
        End Get
    End Property

    Public Class Dados
        Public Property DesignacaoModulo As String
        Public Property Classificacao As String
        Public Property Data As String
    End Class

End Class
End Namespace

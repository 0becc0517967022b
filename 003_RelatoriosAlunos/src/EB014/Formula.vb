' Extends Construtor with a list of Avaliacao rows, absence totals and two read-only flags that
' decide whether the Transferencia and Transita values should be shown.
Namespace Relatorios.Alunos.EB014
Public Class Formula
    Inherits Construtor

    Public Property Avaliacoes As New List(Of Avaliacao)

    Public ReadOnly Property MostraTransferencia As Boolean
        Get
            ' "--" contains no Like wildcards, so this is an exact match: "--" or "  " gives
            ' False, while any other text, such as "X", gives True.
            Return Not (String.IsNullOrWhiteSpace(Me.Transferencia) OrElse Me.Transferencia Like "--")
        End Get
    End Property

    Public ReadOnly Property MostraTransita As Boolean
        Get
            Return Not (String.IsNullOrWhiteSpace(Me.Transita) OrElse Me.Transita Like "--")
        End Get
    End Property


    Public Property TotalFaltas As Integer
    Public Property Injustificadas As Integer


    ''' <summary>
    ''' Each entry in Avaliacoes is one Avaliacao row, with its grades kept as strings while FJ and
    ''' FI are integers.
    ''' </summary>
    Public Class Avaliacao


        Public Property Disciplinas As String
        Public Property Nota_PrimeiroPeriodo As String
        Public Property Nota_SegundoPeriodo As String
        Public Property Nota_TerceiroPeriodo As String
        Public Property Ex As String
        Public Property CI As String
        Public Property FJ As Integer
        Public Property FI As Integer

    End Class
End Class
End Namespace
